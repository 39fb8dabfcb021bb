' Stand-in for the library OleDb, which can't be had here (see README).
