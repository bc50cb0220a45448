-- Schema of MyDatabase.sdf (the empty database the program ships with).
-- Build: python3 -c "import sqlite3; sqlite3.connect('MyDatabase.sdf').executescript(open('MyDatabase.sql', encoding='utf-8').read())"
CREATE TABLE [überstunden] (
    [lfNr]        INTEGER PRIMARY KEY,
    [Kw]          NVARCHAR(100),
    [Monat]       NVARCHAR(100),
    [Datum]       DATETIME,
    [Wochentag]   NVARCHAR(100),
    [Überstunden] NVARCHAR(100),
    [Notizen]     NVARCHAR(1000),
    [Arbeitzeit]  NVARCHAR(200),
    [Zahl1]       BIGINT,
    [Zahl3]       BIGINT,
    [Zahl4]       NVARCHAR(100),
    [Zahl2]       NVARCHAR(100)
);
