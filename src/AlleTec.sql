-- The program's database, created empty beside the program when its file is missing.
-- A project is one row of tblRecords; its furnishings, goods and materials are rows of tblDettaglio.
-- Numbers are DOUBLE, Access's Double, so that the readers give them back as Double.
CREATE TABLE tblRecords (
  idRecord INTEGER PRIMARY KEY AUTOINCREMENT,
  NomeProgetto TEXT,
  DataProgetto TEXT,
  Professionista TEXT,
  Citta TEXT,
  Anagrafica TEXT,
  TipoCalcolo INTEGER DEFAULT 0,
  DensCarInc DOUBLE DEFAULT 0,
  CarIncSpecif DOUBLE DEFAULT 0,
  Frattile DOUBLE DEFAULT 0,
  Area DOUBLE DEFAULT 0,
  TotAttivita DOUBLE DEFAULT 0,
  FattDim DOUBLE DEFAULT 0,
  FattUtilizzo DOUBLE DEFAULT 0,
  FattProt1 DOUBLE DEFAULT 1,
  FattProt2 DOUBLE DEFAULT 1,
  FattProt3 DOUBLE DEFAULT 1,
  FattProt4 DOUBLE DEFAULT 1,
  FattProt5 DOUBLE DEFAULT 1,
  FattProt6 DOUBLE DEFAULT 1,
  FattProt7 DOUBLE DEFAULT 1,
  FattProt8 DOUBLE DEFAULT 1,
  FattProt9 DOUBLE DEFAULT 1,
  FattProt10 DOUBLE DEFAULT 1,
  FattLigneo DOUBLE DEFAULT 0,
  SuperficieLegno DOUBLE DEFAULT 0,
  DensCarIncLegno DOUBLE DEFAULT 0,
  SpessoreLegnoCarb DOUBLE DEFAULT 0,
  SuperficieLegnoProtetto DOUBLE DEFAULT 0,
  TipologiaAttivita TEXT DEFAULT '',
  Superficie TEXT DEFAULT '',
  PresenzaLegno TEXT DEFAULT '',
  StrutturaProtetta TEXT DEFAULT '',
  Classe TEXT DEFAULT '',
  ClasseRischio2 TEXT DEFAULT '',
  DescrClasseRischio2 TEXT DEFAULT ''
);
CREATE TABLE tblDettaglio (
  idDettaglio INTEGER PRIMARY KEY AUTOINCREMENT,
  idRecord INTEGER REFERENCES tblRecords(idRecord),
  Arredo TEXT,
  ValorePerPezzo DOUBLE,
  QtaArredo DOUBLE,
  MaterialeInDeposito TEXT,
  ValorePerM3 DOUBLE,
  QtaMerce DOUBLE,
  Imballo DOUBLE,
  Materiale TEXT,
  ValorePerKg DOUBLE,
  FattorePsi DOUBLE,
  FattoreM DOUBLE,
  QtaMat DOUBLE
);
CREATE TRIGGER tblRecords_delete AFTER DELETE ON tblRecords BEGIN
  DELETE FROM tblDettaglio WHERE idRecord = OLD.idRecord;
END;
-- Frattile80, the 80% fractile factor of an activity's load, is 1 for an activity added without one.
CREATE TABLE tblAttivita (idAttivita INTEGER PRIMARY KEY AUTOINCREMENT, Attivita TEXT, ValoreNomCarInc DOUBLE, Frattile80 DOUBLE DEFAULT 1, Descrizione TEXT);
CREATE TABLE tblArredo (idArredo INTEGER PRIMARY KEY AUTOINCREMENT, Arredo TEXT, ValorePerPezzo DOUBLE);
CREATE TABLE tblMateriale (IdMateriale INTEGER PRIMARY KEY AUTOINCREMENT, Materiale TEXT, CaricoIncSpecif DOUBLE);
CREATE TABLE tblMaterialeInDeposito (idMaterialeInDeposito INTEGER PRIMARY KEY AUTOINCREMENT, MaterialeInDeposito TEXT, ValorePerM3 DOUBLE);
CREATE TABLE tblProfessionisti (idProfessionista INTEGER PRIMARY KEY AUTOINCREMENT, NomeProfessionista TEXT);
CREATE TABLE tblCitta (idCitta INTEGER PRIMARY KEY AUTOINCREMENT, Citta TEXT);
CREATE TABLE tblRagioneSociale (idRagioneSociale INTEGER PRIMARY KEY AUTOINCREMENT, RagioneSociale TEXT);
CREATE TABLE Products (ProductID INTEGER PRIMARY KEY AUTOINCREMENT, ProductName TEXT, QuantityPerUnit TEXT, UnitPrice DOUBLE);
-- A project with each of its detail rows (or once, with empty detail fields, when it has none).
CREATE VIEW qryRecordsDettaglio AS SELECT
  r.idRecord AS "tblRecords.idRecord",
  r.idRecord AS "tblRecordsDettaglio.idRecord",
  d.idDettaglio AS "tblRecordsDettaglio.idDettaglio",
  d.idDettaglio AS "tblDettaglio.idDettaglio",
  r.NomeProgetto,
  r.DataProgetto,
  r.Professionista,
  r.Citta,
  r.Anagrafica,
  r.TipoCalcolo,
  r.DensCarInc,
  r.CarIncSpecif,
  r.Frattile,
  r.Area,
  r.TotAttivita,
  r.FattDim,
  r.FattUtilizzo,
  r.FattProt1,
  r.FattProt2,
  r.FattProt3,
  r.FattProt4,
  r.FattProt5,
  r.FattProt6,
  r.FattProt7,
  r.FattProt8,
  r.FattProt9,
  r.FattProt10,
  r.FattLigneo,
  r.SuperficieLegno,
  r.DensCarIncLegno,
  r.SpessoreLegnoCarb,
  r.SuperficieLegnoProtetto,
  r.TipologiaAttivita,
  r.Superficie,
  r.PresenzaLegno,
  r.StrutturaProtetta,
  r.Classe,
  r.ClasseRischio2,
  r.DescrClasseRischio2,
  d.Arredo,
  d.ValorePerPezzo,
  d.QtaArredo,
  d.MaterialeInDeposito,
  d.ValorePerM3,
  d.QtaMerce,
  d.Imballo,
  d.Materiale,
  d.ValorePerKg,
  d.FattorePsi,
  d.FattoreM,
  d.QtaMat
FROM tblRecords r LEFT JOIN tblDettaglio d ON d.idRecord = r.idRecord;
-- Values given for the project go to its record; a furnishing, goods or material adds a detail row.
CREATE TRIGGER qryRecordsDettaglio_insert INSTEAD OF INSERT ON qryRecordsDettaglio BEGIN
  UPDATE tblRecords SET DensCarInc = coalesce(NEW.DensCarInc, DensCarInc), CarIncSpecif = coalesce(NEW.CarIncSpecif, CarIncSpecif), Frattile = coalesce(NEW.Frattile, Frattile), Area = coalesce(NEW.Area, Area), TotAttivita = coalesce(NEW.TotAttivita, TotAttivita), FattDim = coalesce(NEW.FattDim, FattDim), FattUtilizzo = coalesce(NEW.FattUtilizzo, FattUtilizzo), FattProt1 = coalesce(NEW.FattProt1, FattProt1), FattProt2 = coalesce(NEW.FattProt2, FattProt2), FattProt3 = coalesce(NEW.FattProt3, FattProt3), FattProt4 = coalesce(NEW.FattProt4, FattProt4), FattProt5 = coalesce(NEW.FattProt5, FattProt5), FattProt6 = coalesce(NEW.FattProt6, FattProt6), FattProt7 = coalesce(NEW.FattProt7, FattProt7), FattProt8 = coalesce(NEW.FattProt8, FattProt8), FattProt9 = coalesce(NEW.FattProt9, FattProt9), FattProt10 = coalesce(NEW.FattProt10, FattProt10), FattLigneo = coalesce(NEW.FattLigneo, FattLigneo), SuperficieLegno = coalesce(NEW.SuperficieLegno, SuperficieLegno), DensCarIncLegno = coalesce(NEW.DensCarIncLegno, DensCarIncLegno), SpessoreLegnoCarb = coalesce(NEW.SpessoreLegnoCarb, SpessoreLegnoCarb), SuperficieLegnoProtetto = coalesce(NEW.SuperficieLegnoProtetto, SuperficieLegnoProtetto), TipologiaAttivita = coalesce(NEW.TipologiaAttivita, TipologiaAttivita), Superficie = coalesce(NEW.Superficie, Superficie), PresenzaLegno = coalesce(NEW.PresenzaLegno, PresenzaLegno), StrutturaProtetta = coalesce(NEW.StrutturaProtetta, StrutturaProtetta), Classe = coalesce(NEW.Classe, Classe), ClasseRischio2 = coalesce(NEW.ClasseRischio2, ClasseRischio2), DescrClasseRischio2 = coalesce(NEW.DescrClasseRischio2, DescrClasseRischio2)
  WHERE idRecord = NEW."tblRecordsDettaglio.idRecord";
  INSERT INTO tblDettaglio (idRecord, Arredo, ValorePerPezzo, QtaArredo, MaterialeInDeposito, ValorePerM3, QtaMerce, Imballo, Materiale, ValorePerKg, FattorePsi, FattoreM, QtaMat)
  SELECT NEW."tblRecordsDettaglio.idRecord", NEW.Arredo, NEW.ValorePerPezzo, NEW.QtaArredo, NEW.MaterialeInDeposito, NEW.ValorePerM3, NEW.QtaMerce, NEW.Imballo, NEW.Materiale, NEW.ValorePerKg, NEW.FattorePsi, NEW.FattoreM, NEW.QtaMat
  WHERE coalesce(NEW.Arredo, NEW.MaterialeInDeposito, NEW.Materiale) IS NOT NULL;
END;
CREATE TRIGGER qryRecordsDettaglio_update INSTEAD OF UPDATE ON qryRecordsDettaglio BEGIN
  UPDATE tblRecords SET NomeProgetto = NEW.NomeProgetto, DataProgetto = NEW.DataProgetto, Professionista = NEW.Professionista, Citta = NEW.Citta, Anagrafica = NEW.Anagrafica, TipoCalcolo = NEW.TipoCalcolo, DensCarInc = NEW.DensCarInc, CarIncSpecif = NEW.CarIncSpecif, Frattile = NEW.Frattile, Area = NEW.Area, TotAttivita = NEW.TotAttivita, FattDim = NEW.FattDim, FattUtilizzo = NEW.FattUtilizzo, FattProt1 = NEW.FattProt1, FattProt2 = NEW.FattProt2, FattProt3 = NEW.FattProt3, FattProt4 = NEW.FattProt4, FattProt5 = NEW.FattProt5, FattProt6 = NEW.FattProt6, FattProt7 = NEW.FattProt7, FattProt8 = NEW.FattProt8, FattProt9 = NEW.FattProt9, FattProt10 = NEW.FattProt10, FattLigneo = NEW.FattLigneo, SuperficieLegno = NEW.SuperficieLegno, DensCarIncLegno = NEW.DensCarIncLegno, SpessoreLegnoCarb = NEW.SpessoreLegnoCarb, SuperficieLegnoProtetto = NEW.SuperficieLegnoProtetto, TipologiaAttivita = NEW.TipologiaAttivita, Superficie = NEW.Superficie, PresenzaLegno = NEW.PresenzaLegno, StrutturaProtetta = NEW.StrutturaProtetta, Classe = NEW.Classe, ClasseRischio2 = NEW.ClasseRischio2, DescrClasseRischio2 = NEW.DescrClasseRischio2
  WHERE idRecord = OLD."tblRecords.idRecord";
  UPDATE tblDettaglio SET Arredo = NEW.Arredo, ValorePerPezzo = NEW.ValorePerPezzo, QtaArredo = NEW.QtaArredo, MaterialeInDeposito = NEW.MaterialeInDeposito, ValorePerM3 = NEW.ValorePerM3, QtaMerce = NEW.QtaMerce, Imballo = NEW.Imballo, Materiale = NEW.Materiale, ValorePerKg = NEW.ValorePerKg, FattorePsi = NEW.FattorePsi, FattoreM = NEW.FattoreM, QtaMat = NEW.QtaMat
  WHERE idDettaglio = OLD."tblDettaglio.idDettaglio";
END;
-- The materials of each project.
CREATE VIEW qryRecordsDettaglio2 AS SELECT
  d.idDettaglio AS "tblRecordsDettaglio.idDettaglio", d.idRecord AS "tblRecords.idRecord",
  d.Materiale, d.QtaMat, d.FattoreM, d.FattorePsi, d.ValorePerKg
FROM tblDettaglio d WHERE d.Materiale IS NOT NULL;
