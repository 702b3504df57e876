-- The bundled database (My.Resources.SlipChecks): the tables and views of SlipChecksDataSet.
-- Dates and amounts are TEXT, kept as the program writes them (short dates, decimal comma).
CREATE TABLE TblBanc (idbanc INTEGER PRIMARY KEY AUTOINCREMENT, libbanc VARCHAR(50), logo_banc BLOB);
CREATE TABLE TblAgency (idagc INTEGER PRIMARY KEY AUTOINCREMENT, lib_agc VARCHAR(100), idbanc INTEGER, adr_agc VARCHAR(100), cod_devise VARCHAR(20), rib VARCHAR(30));
CREATE TABLE TblSociete (cod_soc VARCHAR(5) PRIMARY KEY, Lib_Soc VARCHAR(255), Adr_Soc VARCHAR(100), Tin VARCHAR(50), Tel_Soc VARCHAR(50), Fax_Soc VARCHAR(50), Mail_Soc VARCHAR(50), Resp_Soc VARCHAR(50), ville_soc VARCHAR(50), Logo BLOB);
CREATE TABLE TblUser (IDUser INTEGER PRIMARY KEY AUTOINCREMENT, User_Login VARCHAR(255), Pass VARCHAR(255), Ty_pe VARCHAR(255));
CREATE TABLE TblCheck (idcheck INTEGER PRIMARY KEY AUTOINCREMENT, idbanc INTEGER, localite VARCHAR(50), codagc VARCHAR(50), numcheck VARCHAR(100), transcheck VARCHAR(100), mntcheck TEXT, datecheck TEXT, numbord INTEGER DEFAULT 0, iduser INTEGER, cod_soc VARCHAR(5));
CREATE TABLE TblBordereau (numbord INTEGER PRIMARY KEY, dateremise TEXT, totalbord TEXT, nbrcheck INTEGER, idbanc INTEGER, idagc INTEGER, cod_soc VARCHAR(5));
CREATE TABLE TblLogo (Logo BLOB);
CREATE VIEW V_Agency AS
  SELECT a.idagc, a.lib_agc, a.idbanc, b.libbanc, b.logo_banc, a.adr_agc, a.cod_devise, a.rib
  FROM TblAgency a LEFT JOIN TblBanc b ON b.idbanc = a.idbanc;
CREATE VIEW V_Bordereau AS
  SELECT o.numbord, o.dateremise, o.totalbord, o.nbrcheck, o.idbanc, b.libbanc, b.logo_banc, o.idagc, a.lib_agc, a.adr_agc, a.cod_devise, a.rib, o.cod_soc, s.Lib_Soc
  FROM TblBordereau o LEFT JOIN TblBanc b ON b.idbanc = o.idbanc LEFT JOIN TblAgency a ON a.idagc = o.idagc LEFT JOIN TblSociete s ON s.cod_soc = o.cod_soc;
CREATE VIEW QueryCheck AS
  SELECT c.idcheck, c.idbanc, b.libbanc, b.logo_banc, c.localite, c.codagc, c.numcheck, c.transcheck, c.mntcheck, c.datecheck, c.numbord, c.iduser, u.User_Login, c.cod_soc, s.Lib_Soc
  FROM TblCheck c LEFT JOIN TblBanc b ON b.idbanc = c.idbanc LEFT JOIN TblUser u ON u.IDUser = c.iduser LEFT JOIN TblSociete s ON s.cod_soc = c.cod_soc;
INSERT INTO TblUser (User_Login, Pass, Ty_pe) VALUES ('admin', 'admin', 'Administrateur');
INSERT INTO TblSociete (cod_soc, Lib_Soc) VALUES ('S01', 'Ma Société');
