' Stand-in for the library PRInfraStr, which can't be had here (see README).
