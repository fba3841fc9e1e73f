-- A stand-in for the Abaco database (Abaco.mdb in the folder of the registry value
-- AbaAziendale/Costanti/CartellaProgramma), as SQLite for the ADODB stand-in: only the tables and
-- columns CU2016 reads (frmImportAziendaAbaco, frmModello.ImportQuadroH_Da_Abaco), with a few rows.
-- sqlite3 Abaco.mdb ".read AbacoProva.sql"
-- Types as in Dati2016.sql: CURRENCY Decimal, DATETIME DateTime (text yyyy-MM-dd HH:mm:ss).

-- MovRA: withholding movements of the Abaco companies (CODICEAZ)
CREATE TABLE [MovRA] (
    [CODICEAZ] TEXT COLLATE NOCASE,
    [CodiceAna] TEXT COLLATE NOCASE,
    [TipoTributo] TEXT COLLATE NOCASE,
    [DataOperazione] DATETIME,
    [AzioneSuRitenuta] TEXT COLLATE NOCASE,
    [TotaleCorrisposto] CURRENCY,
    [SommaNonSoggetta] CURRENCY,
    [QuotaProvvigioni] CURRENCY,
    [SommaNonSoggettaConv] CURRENCY,
    [SpeseAnticipate] CURRENCY,
    [Imponibile] CURRENCY,
    [ImportoRitenuta] CURRENCY,
    [RitenutaSospesa] CURRENCY
);

-- Anagrafiche: every payee
CREATE TABLE [Anagrafiche] (
    [CodiceAna] TEXT COLLATE NOCASE,
    [CodiceFiscale] TEXT COLLATE NOCASE,
    [RagioneSociale] TEXT COLLATE NOCASE,
    [Nome] TEXT COLLATE NOCASE,
    [Comune] TEXT COLLATE NOCASE,
    [Provincia] TEXT COLLATE NOCASE
);

-- AnaPerFis: the payees who are natural persons
CREATE TABLE [AnaPerFis] (
    [CodiceAna] TEXT COLLATE NOCASE,
    [CodiceFiscale] TEXT COLLATE NOCASE,
    [Cognome] TEXT COLLATE NOCASE,
    [Nome] TEXT COLLATE NOCASE,
    [Sesso] TEXT COLLATE NOCASE,
    [DataNascita] DATETIME,
    [ComuneNascita] TEXT COLLATE NOCASE,
    [ProvinciaNascita] TEXT COLLATE NOCASE,
    [Comune] TEXT COLLATE NOCASE,
    [Provincia] TEXT COLLATE NOCASE
);

-- Company A01: payee P1 (a person, reason A) paid twice in 2015, once in 2014 and one movement
-- that is not a withholding ('V'); payee P2 (a company, reason M) once. Company A02: P1 once.
INSERT INTO [MovRA] VALUES
    ('A01', 'P1', 'A', '2015-03-10 00:00:00', 'R', 1000, 0, 0, 0, 50, 950, 190, 0),
    ('A01', 'P1', 'A', '2015-12-31 00:00:00', 'R', 500, 80, 20, 0, 0, 400, 80, 0),
    ('A01', 'P1', 'A', '2014-12-31 00:00:00', 'R', 700, 0, 0, 0, 0, 700, 140, 0),
    ('A01', 'P1', 'A', '2015-06-15 00:00:00', 'V', 300, 0, 0, 0, 0, 300, 60, 0),
    ('A01', 'P2', 'M', '2015-01-01 00:00:00', 'R', 2000, 0, 0, 200, 0, 1800, 360, 0),
    ('A02', 'P1', 'A', '2015-04-01 00:00:00', 'R', 100, 0, 0, 0, 0, 100, 20, 0);

INSERT INTO [Anagrafiche] VALUES
    ('P1', 'BNCLRA75B45F205V', 'BIANCHI LAURA', NULL, 'TORINO', 'TO'),
    ('P2', '01234567897', 'VERDI SRL', NULL, 'MILANO', NULL);

INSERT INTO [AnaPerFis] VALUES
    ('P1', 'BNCLRA75B45F205V', 'BIANCHI', 'LAURA', 'F', '1975-02-05 00:00:00', 'MILANO', 'MI', 'TORINO', 'TO');
