' Stand-in for the library PRD1LibC, which can't be had here (see README).
