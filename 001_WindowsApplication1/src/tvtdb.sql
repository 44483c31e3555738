-- Schema der Datenbank tvtdb (Tabellen von tvtdbDataSet), Version 0.91
CREATE TABLE [dbo].[Firma] (
    [Name] text NOT NULL,
    [Strasse] text NULL,
    [PLZ] text NULL,
    [Ort] text NULL,
    [Telefon] text NULL,
    [Fax] text NULL,
    [Bemerkung] text NULL,
    [Logo] image NULL,
    [ID] int NOT NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [dbo].[ID] (
    [ID] int NOT NULL,
    [Version] real NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [dbo].[Kunde] (
    [Kundennummer] text NOT NULL,
    [Name] text NULL,
    [Strasse] text NULL,
    [PLZ] text NULL,
    [Ort] text NULL,
    [Telefon] text NULL,
    [Fax] text NULL,
    [Kontaktperson] text NULL,
    [ID] int NOT NULL,
    [Info] text NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [dbo].[Prüfer] (
    [Name] text NULL,
    [Bemerkung] text NULL,
    [ID] int NOT NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [dbo].[Prüfung] (
    [Prüfdatum] datetime NULL,
    [I-ABL] real NULL,
    [R-PE] real NULL,
    [I-ERS] real NULL,
    [Bemerkung] text NULL,
    [ID] int NOT NULL,
    [Sichtprüfung_OK] bit NULL,
    [Funktionsprüfung_OK] bit NULL,
    [Prüfung_OK] bit NULL,
    [Prüfer_ID] int NULL,
    [Prüfling_ID] int NULL,
    [Prüfnorm] text NULL,
    [R-ISO] real NULL,
    [Prüfgerät_ID] int NULL,
    [GW_I-ABL] real NULL,
    [GW_R-ISO] real NULL,
    [GW_R-PE] real NULL,
    [GW_I-ERS] real NULL,
    [Prüfungsnummer] text NULL,
    [SK] text NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [dbo].[Prüfgerät] (
    [ID] int NOT NULL,
    [Bezeichnung] text NULL,
    [Typ] text NULL,
    [SW-Version] text NULL,
    [Kalibrierdatum] datetime NULL,
    [Seriennummer] text NULL,
    [Bild] image NULL,
    PRIMARY KEY ([ID])
);

CREATE TABLE [dbo].[Prüfling] (
    [Scannernummer] text NULL,
    [Bezeichnung] text NULL,
    [Hersteller] text NULL,
    [Schutzklasse] text NULL,
    [Leistung] text NULL,
    [Seriennummer] text NULL,
    [Prüfintervall] int NULL,
    [nächste Prüfung] smalldatetime NULL,
    [Standort] text NULL,
    [in Betrieb] bit NULL,
    [Bemerkung] text NULL,
    [Kunde] text NULL,
    [ID] int NOT NULL,
    [KundenID] int NOT NULL,
    PRIMARY KEY ([ID])
);

INSERT INTO [dbo].[ID] ([ID], [Version]) VALUES (0, 0.91);
