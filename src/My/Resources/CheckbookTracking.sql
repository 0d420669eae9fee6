-- Base de données par défaut (SQLite) : source de My/Resources/CheckbookTracking.db.
-- Reconstruire : sqlite3 CheckbookTracking.db < CheckbookTracking.sql
PRAGMA foreign_keys = ON;

CREATE TABLE TblSociete (cod_soc TEXT(5) PRIMARY KEY NOT NULL, Lib_Soc TEXT, Adr_Soc TEXT, Tin TEXT,
  Tel_Soc TEXT, Fax_Soc TEXT, Mail_Soc TEXT, Resp_Soc TEXT, Logo BLOB);
CREATE TABLE TblBanc (idbanc INTEGER PRIMARY KEY AUTOINCREMENT, libbanc TEXT, logo_banc BLOB);
CREATE TABLE TblCheckbook (idcheckbook INTEGER PRIMARY KEY AUTOINCREMENT, libcheckbook TEXT, idbanc INTEGER,
  datecheckbook TEXT, nbrcheck TEXT, firstcheck TEXT, lastcheck TEXT, cloture TEXT, cod_soc TEXT);
CREATE TABLE TblCheck (idcheckbook INTEGER NOT NULL REFERENCES TblCheckbook(idcheckbook) ON DELETE CASCADE,
  numcheck TEXT NOT NULL, libbanc TEXT, statut TEXT, beneficiaire TEXT, mntcheck NUMERIC, datecheck TEXT,
  echdate TEXT, cod_soc TEXT, scomment TEXT, PRIMARY KEY (idcheckbook, numcheck));
CREATE TABLE TblStatut (idstatut INTEGER PRIMARY KEY AUTOINCREMENT, libstatut TEXT);
CREATE TABLE TblUser (IDUser INTEGER PRIMARY KEY AUTOINCREMENT, User_Login TEXT, Pass TEXT, Ty_pe TEXT);
CREATE TABLE TblLogo (Logo BLOB);

CREATE VIEW V_CHECKBOOK AS
  SELECT k.idcheckbook, k.libcheckbook, k.idbanc, b.libbanc, k.datecheckbook, k.nbrcheck, k.firstcheck,
         k.lastcheck, k.cloture, k.cod_soc, s.Lib_Soc
  FROM TblCheckbook k LEFT JOIN TblBanc b ON b.idbanc = k.idbanc LEFT JOIN TblSociete s ON s.cod_soc = k.cod_soc;
CREATE VIEW V_CHECKBOOK_LIB AS
  SELECT idcheckbook, libcheckbook || ' - ' || libbanc AS SLIB, cod_soc, libbanc, Year(datecheckbook) AS ANNEE
  FROM V_CHECKBOOK;
CREATE VIEW QueryCheck AS
  SELECT v.libcheckbook, c.numcheck, c.libbanc, c.statut, c.beneficiaire, c.mntcheck, c.datecheck, c.echdate,
         c.idcheckbook, v.libbanc AS libbanc_checkbook, v.datecheckbook, v.nbrcheck, v.firstcheck, v.lastcheck,
         v.cloture, c.cod_soc, v.Lib_Soc, c.scomment
  FROM TblCheck c INNER JOIN V_CHECKBOOK v ON v.idcheckbook = c.idcheckbook;
CREATE VIEW Lib_Benif AS
  SELECT DISTINCT beneficiaire, cod_soc FROM TblCheck WHERE beneficiaire IS NOT NULL;

INSERT INTO TblStatut (libstatut) VALUES ('Vierge'), ('Encaissé'), ('Instance'), ('Annulé'), ('Impayé'),
  ('Caution'), ('Préavis');
INSERT INTO TblSociete (cod_soc, Lib_Soc) VALUES ('S0001', 'Ma Société');
INSERT INTO TblUser (User_Login, Pass, Ty_pe) VALUES ('admin', 'admin', 'Administrateur');
