CREATE TABLE TAB_Users (
    USAN INTEGER PRIMARY KEY,
    First_Name TEXT,
    Last_Name TEXT,
    Login TEXT,
    Pass TEXT
);

CREATE TABLE Tab_Notes_Header (
    NSAN INTEGER PRIMARY KEY,
    Notes TEXT,
    Date_Of_Notes TEXT,
    Type_Of_Notes TEXT,
    Date_Close_Of_Notes TEXT,
    pass TEXT,
    login TEXT,
    USAN INTEGER
);
