-- Reports.accdb: the list of printable forms, here a SQLite file standing in for the Access one
-- (the OleDb stand-in in stubs/OleDb opens it); the build runs this script into a new file beside
-- the program. Yes/No columns hold -1/0 and, as in Access, are never Null (an empty one is No).

CREATE TABLE Reports_Mast (
    Sr_No INTEGER PRIMARY KEY AUTOINCREMENT,
    yojna TEXT(255),
    Set_Type TEXT(255),
    ReportTitle TEXT(255),
    RDLC_Name TEXT(255),
    On_Off YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Effect1 TEXT(255),
    EffectOn_Off1 YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Effect2 TEXT(255),
    EffectOn_Off2 YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Effect3 TEXT(255),
    EffectOn_Off3 YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);
