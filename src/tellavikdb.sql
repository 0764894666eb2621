-- Database di TellaVik: le tabelle del tellavikdbDataSet (SQLite, al posto del file Access).
CREATE TABLE configura (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Descrizione TEXT, PartitaIva TEXT, apiKey TEXT,
    Password TEXT, services TEXT, percorso TEXT, numero INTEGER, prefisso TEXT, note TEXT,
    scadenza DATETIME, licenza TEXT, referente TEXT, contatto TEXT, tempo INTEGER,
    Stampante TEXT, TipoStampnate TEXT, Colonne INTEGER, Caratteri TEXT, Descrizione2 TEXT,
    Indirizzo TEXT, cap TEXT, Localita TEXT, Provincia TEXT, Cortesia TEXT, Cortesia1 TEXT,
    Numeratore INTEGER);
CREATE TABLE CodiciIva (
    Codice TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT, Iva TEXT, ValoreIva REAL);
CREATE TABLE CodiceErrore (
    Codice DOUBLE, Descrizione TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT, note TEXT);
-- The date boxes of FrmVediInvii take no NULL under Mono: a date not yet set is 01/12/1900,
-- the placeholder that the program itself writes.
CREATE TABLE scontrino (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, descrizione TEXT,
    data DATETIME DEFAULT '1900-12-01 00:00:00', ora DATETIME DEFAULT '1900-12-01 00:00:00',
    progressivo TEXT, numero INTEGER, idinvio TEXT, righescontrino TEXT, righeinvio TEXT,
    risposta TEXT, errore INTEGER, datainvio DATETIME DEFAULT '1900-12-01 00:00:00', totale TEXT,
    annullato BOOLEAN, progressivoann TEXT, dataann DATETIME DEFAULT '1900-12-01 00:00:00',
    note TEXT, IDScontrino INTEGER);
CREATE TABLE RigheScontrino (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Descrizione TEXT, IDScontrino INTEGER,
    NScontrino INTEGER, iva TEXT, Prezzo DOUBLE, Importo REAL, Quantita REAL, IvaRiga REAL);
CREATE TABLE TestaScontrino (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Progressivo TEXT, IDScontrino INTEGER,
    NScontrino INTEGER, SubTotale REAL, Totale REAL, DiCuiIva REAL, Contante REAL, Resto REAL,
    Lotteria TEXT, Data DATETIME, NonRiscosso REAL, messaggi TEXT, Elettronico REAL);
INSERT INTO CodiciIva (Codice, Iva, ValoreIva) VALUES ('1R', '22', 22);
INSERT INTO CodiciIva (Codice, Iva, ValoreIva) VALUES ('2R', '10', 10);
INSERT INTO CodiciIva (Codice, Iva, ValoreIva) VALUES ('3R', '5', 5);
INSERT INTO CodiciIva (Codice, Iva, ValoreIva) VALUES ('4R', '4', 4);
