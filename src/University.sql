-- The database University, for SQLite: sqlite3 University.db < src/University.sql
CREATE TABLE Student (
    StudId INTEGER PRIMARY KEY,
    Name TEXT,
    Family TEXT,
    Father TEXT,
    Reshteh TEXT,
    Moadel REAL
);

CREATE TABLE Ostad (
    OstadId INTEGER PRIMARY KEY,
    OstadName TEXT,
    OstadFamily TEXT,
    Tel TEXT
);

CREATE TABLE Dars (
    DarsID INTEGER PRIMARY KEY,
    DarsName TEXT,
    Type TEXT,
    Vahed INTEGER
);

CREATE TABLE Barnameh (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Dars INTEGER,
    Ostad INTEGER,
    QuizDate TEXT,
    Zarfiyat INTEGER
);
