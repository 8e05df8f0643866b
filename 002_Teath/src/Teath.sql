-- Teath's database. Dates are TEXT holding CStr(date) in the thread culture, the form that
-- frmTeathMain_Load compares BakDatee with.
CREATE TABLE Personal (ID INTEGER PRIMARY KEY AUTOINCREMENT, FName TEXT, FaName TEXT, Famlly TEXT,
    Idintifier TEXT, Age TEXT, Sex TEXT, PhNum TEXT, MoNum TEXT, Email TEXT);
CREATE TABLE Medecin (ID INTEGER PRIMARY KEY AUTOINCREMENT, HelthSte TEXT, Desa TEXT, DesInfo TEXT,
    STeath TEXT, DTeath TEXT, RelVAL NUMERIC);
CREATE TABLE Visit (ID INTEGER PRIMARY KEY AUTOINCREMENT, ComDatee TEXT, BakDatee TEXT, mpay INTEGER,
    Paied INTEGER, Still INTEGER, Des TEXT, RelVAL NUMERIC);
CREATE TABLE Login (UserName TEXT, PassWord TEXT);
INSERT INTO Login (UserName, PassWord) VALUES ('admin', 'admin');
-- One row per patient: the newest treatment and the newest visit.
CREATE VIEW search AS
SELECT p.ID, p.FName, p.FaName, p.Famlly, p.Idintifier, p.Age, p.Sex, v.ComDatee, v.BakDatee,
    m.STeath AS StaTeath, m.DTeath AS DayTeath, v.Paied, v.Still, v.Des, v.mpay, p.PhNum, p.MoNum, p.Email
FROM Personal p
LEFT JOIN Medecin m ON m.ID = (SELECT max(ID) FROM Medecin WHERE RelVAL = p.ID)
LEFT JOIN Visit v ON v.ID = (SELECT max(ID) FROM Visit WHERE RelVAL = p.ID);
