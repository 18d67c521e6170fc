-- Sample data for the reports: a practice, two patients and rows for every report table.
-- Run after schema.sql on the data database with the system database attached as "sys";
-- @dir is the data folder (the bar charts go to @dir/Reports/temp).
INSERT INTO sys.Ordination (Ordinationsdaten, Telefon, SN)
VALUES ('Praxis Dr. Maria Berger' || char(13, 10) || 'Hauptstraße 1' || char(13, 10) || '1010 Wien', '+43 1 234 56 78', 4711);
INSERT INTO Systeminfo (DB) VALUES (233);

INSERT INTO Patienten (PatientID, Geschlecht, Titel, Vorname, Name, TitelNach, AndereAdresse, Strasse, PLZ, Ort)
VALUES (1, 'M', 'Dr.', 'Hans', 'Muster', 'MSc', NULL, 'Gartenweg 5', '4020', 'Linz'),
       (2, 'W', NULL, 'Anna', 'Beispiel', NULL, NULL, 'Altweg 1', '5020', 'Salzburg');

INSERT INTO ReportTherapieverlauf (Datum, Energiestatus, Therapie)
VALUES ('2026-09-01', 35, 'Erstbehandlung'), ('2026-09-15', 48, 'Sitzung 2'), ('2026-10-01', 57, 'Sitzung 3'),
       ('2026-10-20', 66, 'Sitzung 4'), ('2026-11-10', 74, 'Kontrolle');

INSERT INTO ReportGTPrioritaeten (Bezeichnung, Wert, PrioID, Chart)
VALUES ('Leber', 82, 1, @dir || '/Reports/temp/prio1.png'),
       ('Niere', 64, 2, @dir || '/Reports/temp/prio2.png'),
       ('Lymphsystem', 45, 3, @dir || '/Reports/temp/prio3.png'),
       ('Darm', 27, 4, @dir || '/Reports/temp/prio4.png');

INSERT INTO ReportVektorinterpretation (Ebene, Vektor, Interpretation)
VALUES ('1', 'A', 'Physische Ebene ausgeglichen'), ('2', 'B', 'Energetische Ebene leicht erhöht'),
       ('3', 'C', 'Mentale Ebene vermindert'), ('GV', 'GV', 'Gesamtvektor im Normbereich');
