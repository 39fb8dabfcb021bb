' Stand-in for the library PRD1LibNET, which can't be had here (see README).
