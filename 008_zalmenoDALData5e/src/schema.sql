-- Schema of the two 5e databases. SQLite stands in for the Access files.
-- Run it against the data database with the system database attached as "sys":
--   sqlite3 daten5e.db "ATTACH DATABASE 'system5e.db' AS sys" ".read schema.sql"

-- System database: the practice and the reference data.
CREATE TABLE sys.Ordination (
    Ordinationsdaten TEXT,
    Telefon TEXT,
    SN INTEGER
);
CREATE TABLE sys.Prioritaetsklassen (
    PrioID INTEGER PRIMARY KEY,
    Klasse TEXT NOT NULL
);
INSERT INTO sys.Prioritaetsklassen (PrioID, Klasse) VALUES (1, 'EFA'), (2, 'EFA+B'), (3, 'LYMP'), (4, 'ASQ');

-- Data database: its version, the patients, and the report tables that the host fills before it prints.
CREATE TABLE Systeminfo (
    DB INTEGER NOT NULL
);
CREATE TABLE Patienten (
    PatientID INTEGER PRIMARY KEY,
    Geschlecht TEXT,
    Titel TEXT,
    Vorname TEXT,
    Name TEXT,
    TitelNach TEXT,
    AndereAdresse INTEGER,
    Strasse TEXT,
    PLZ TEXT,
    Ort TEXT
);
CREATE TABLE ReportTherapieverlauf (
    Nr INTEGER PRIMARY KEY,
    Datum TEXT NOT NULL,
    Energiestatus INTEGER,
    Therapie TEXT
);
CREATE TABLE ReportGTPrioritaeten (
    Nr INTEGER PRIMARY KEY,
    Bezeichnung TEXT,
    Wert INTEGER,
    PrioID INTEGER,
    Chart TEXT
);
CREATE TABLE ReportVektorinterpretation (
    Nr INTEGER PRIMARY KEY,
    Ebene TEXT,
    Vektor TEXT,
    Interpretation TEXT
);
