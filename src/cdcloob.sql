CREATE TABLE TBLperson (pcode INTEGER PRIMARY KEY, pname TEXT, pfam TEXT, ptel TEXT, paddress TEXT);
CREATE TABLE TBLfilme (fcode INTEGER PRIMARY KEY, fname TEXT, fdir TEXT, factor TEXT, fcount INTEGER);
CREATE TABLE TBLseller (scode INTEGER PRIMARY KEY, sname TEXT, sfam TEXT);
CREATE TABLE TblGrov (gcode INTEGER PRIMARY KEY, gname TEXT);
CREATE TABLE TblProcess (id INTEGER PRIMARY KEY AUTOINCREMENT, fcode INTEGER, fname TEXT, pcode INTEGER, pname TEXT,
    scode INTEGER, sname TEXT, fcount INTEGER, pay TEXT, gcode INTEGER, gname TEXT, rasid BOOLEAN, datego TEXT, daterasiv TEXT);
