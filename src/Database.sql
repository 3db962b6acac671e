-- Database.mdb as the program reads it. Off Windows the build makes it an SQLite file from this script
-- (sqlite3), beside the program and never over one already there.
-- TypeBell: the timetable last chosen (Posisi) and the automatic day option (AutoDay, "Yes" or "No").
CREATE TABLE TypeBell (Posisi TEXT, AutoDay TEXT);
INSERT INTO TypeBell VALUES ('Senin', 'No');
-- Each timetable of MetroComboBox1 has one row in three tables: [<name>] holds the bell times j1 to j17
-- (HH:MM:SS, empty until set), [Label <name>] the captions l1 to l17, [Nada <name>] the WAV paths j1 to j17.
CREATE TABLE [Senin] (j1 TEXT, j2 TEXT, j3 TEXT, j4 TEXT, j5 TEXT, j6 TEXT, j7 TEXT, j8 TEXT, j9 TEXT, j10 TEXT, j11 TEXT, j12 TEXT, j13 TEXT, j14 TEXT, j15 TEXT, j16 TEXT, j17 TEXT);
INSERT INTO [Senin] VALUES ('', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '');
CREATE TABLE [Label Senin] (l1 TEXT, l2 TEXT, l3 TEXT, l4 TEXT, l5 TEXT, l6 TEXT, l7 TEXT, l8 TEXT, l9 TEXT, l10 TEXT, l11 TEXT, l12 TEXT, l13 TEXT, l14 TEXT, l15 TEXT, l16 TEXT, l17 TEXT);
INSERT INTO [Label Senin] VALUES ('Jam 1', 'Jam 2', 'Jam 3', 'Jam 4', 'Jam 5', 'Jam 6', 'Jam 7', 'Jam 8', 'Jam 9', 'Jam 10', 'Jam 11', 'Jam 12', 'Jam 13', 'Jam 14', 'Jam 15', 'Jam 16', 'Jam 17');
CREATE TABLE [Nada Senin] (j1 TEXT, j2 TEXT, j3 TEXT, j4 TEXT, j5 TEXT, j6 TEXT, j7 TEXT, j8 TEXT, j9 TEXT, j10 TEXT, j11 TEXT, j12 TEXT, j13 TEXT, j14 TEXT, j15 TEXT, j16 TEXT, j17 TEXT);
INSERT INTO [Nada Senin] DEFAULT VALUES;
CREATE TABLE [Selasa s/d Kamis] AS SELECT * FROM [Senin];
CREATE TABLE [Label Selasa s/d Kamis] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Selasa s/d Kamis] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Jumat] AS SELECT * FROM [Senin];
CREATE TABLE [Label Jumat] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Jumat] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Sabtu] AS SELECT * FROM [Senin];
CREATE TABLE [Label Sabtu] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Sabtu] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Minggu] AS SELECT * FROM [Senin];
CREATE TABLE [Label Minggu] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Minggu] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Matrikulasi] AS SELECT * FROM [Senin];
CREATE TABLE [Label Matrikulasi] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Matrikulasi] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Romadhon Senin] AS SELECT * FROM [Senin];
CREATE TABLE [Label Romadhon Senin] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Romadhon Senin] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Romadhon Selasa s/d Kamis] AS SELECT * FROM [Senin];
CREATE TABLE [Label Romadhon Selasa s/d Kamis] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Romadhon Selasa s/d Kamis] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Romadhon Jumat] AS SELECT * FROM [Senin];
CREATE TABLE [Label Romadhon Jumat] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Romadhon Jumat] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Romadhon Sabtu] AS SELECT * FROM [Senin];
CREATE TABLE [Label Romadhon Sabtu] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Romadhon Sabtu] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Romadhon Minggu] AS SELECT * FROM [Senin];
CREATE TABLE [Label Romadhon Minggu] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Romadhon Minggu] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Ujian Sekolah] AS SELECT * FROM [Senin];
CREATE TABLE [Label Ujian Sekolah] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Ujian Sekolah] AS SELECT * FROM [Nada Senin];
CREATE TABLE [Ujian Nasional] AS SELECT * FROM [Senin];
CREATE TABLE [Label Ujian Nasional] AS SELECT * FROM [Label Senin];
CREATE TABLE [Nada Ujian Nasional] AS SELECT * FROM [Nada Senin];
