-- Schema of the VM2x database (VM2X.sdf), for SQLite: the start command creates the file with
-- "sqlite3 VM2X.sdf < VM2X.sql" when it is missing. The tables start empty; the program seeds the
-- lookup tables on first start. Keys are identity columns; the lookup tables count from 0
-- (IDENTITY(0,1)), which the *_Start0 triggers give SQLite by moving each new key down by one.

CREATE TABLE [Projekte] (
    [ProjektID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Bezeichnung] nvarchar(50) NOT NULL UNIQUE COLLATE NOCASE,
    [Beschreibung] nvarchar(255),
    [Projektverantwortlicher] nvarchar(50),
    [Firma] nvarchar(100),
    [Kontakt] nvarchar(50),
    [Adresse] nvarchar(50),
    [Postleitzahl] nvarchar(8),
    [Ort] nvarchar(50),
    [Land] nvarchar(50),
    [Telefon] nvarchar(25),
    [Fax] nvarchar(25),
    [Email] nvarchar(50),
    [Messdurchfuehrung] nvarchar(50),
    [Standort] nvarchar(50),
    [Demoprojekt] bit DEFAULT 0
);

CREATE TABLE [Messorte] (
    [lfdNr] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Bezeichnung] nvarchar(50) NOT NULL COLLATE NOCASE,
    [Bemerkung] nvarchar(255),
    [Kennzeichnung] nvarchar(50),
    [Nenndrehzahl] int,
    [Nennleistung] int,
    [Funktion] nvarchar(50),
    [ProjektNr] int,
    [Aufstellung] bit DEFAULT 0,
    [Wellenkupplung] bit DEFAULT 0,
    [MaschinenartID] int,
    [AntriebsartID] int,
    [AntriebskonfigurationID] int,
    [DemoOrt] bit DEFAULT 0
);

CREATE TABLE [Messtellen] (
    [lfdNr] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID] nvarchar(16) NOT NULL UNIQUE COLLATE NOCASE,
    [Bezeichnung_1] nvarchar(10),
    [Bezeichnung_2] nvarchar(10),
    [Bemerkungen] nvarchar(50),
    [Messmodus] int,
    [MessOrtID] int,
    [Bauteil] nvarchar(4),
    [MesspunktNr] smallint,
    [Bewegungsrichtung] bit DEFAULT 1,
    [Winkellage] smallint,
    [Achslage] int,
    [GrenzwertOK] float,
    [GrenzwertWarnung] float,
    [GrenzwertAlarm] float,
    [DemoMesstelle] bit DEFAULT 0
);

CREATE TABLE [Messwerte] (
    [Messstelle] nvarchar(16) COLLATE NOCASE,
    [Bezeichnung_1] nvarchar(10),
    [Bezeichnung_2] nvarchar(10),
    [Datum] datetime,
    [Effektivwert] float,
    [Spitzenwert] float,
    [Einheit] nvarchar(10),
    [Hochpass] nvarchar(10),
    [Tiefpass] nvarchar(10),
    [Gerät] nvarchar(6),
    [Gerätenummer] int,
    [MessstellenID] int,
    [lfdNr] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Notiz] nvarchar(255),
    [BasisKt] bit DEFAULT 0,
    [DemoMesswert] bit DEFAULT 0
);

CREATE TABLE [Geräte] (
    [Nr] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Typ] nvarchar(6) NOT NULL COLLATE NOCASE,
    [Version] nvarchar(7) NOT NULL,
    [Seriennummer] int NOT NULL,
    [Bemerkungen] nvarchar(255),
    [COM] nvarchar(50) NOT NULL,
    [Lizenz] nvarchar(19),
    [CalDate] datetime,
    [DemoUnit] bit DEFAULT 0
);

CREATE TABLE [Messmodi] (
    [Modus] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Beschreibung] nvarchar(50)
);

CREATE TABLE [Maschinenarten] (
    [MaschinenartID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Maschinenart] nvarchar(50)
);

CREATE TABLE [Antriebsarten] (
    [AntriebsID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Antriebsart] nvarchar(50)
);

CREATE TABLE [Antriebskonfiguration] (
    [KonfigurationsID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Antriebskonfiguration] nvarchar(50)
);

CREATE TABLE [Achslagen] (
    [AchslagenID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Achslage] nvarchar(25)
);

CREATE TRIGGER [Messmodi_Start0] AFTER INSERT ON [Messmodi] BEGIN
    UPDATE [Messmodi] SET [Modus] = NEW.[Modus] - 1 WHERE [Modus] = NEW.[Modus];
END;

CREATE TRIGGER [Maschinenarten_Start0] AFTER INSERT ON [Maschinenarten] BEGIN
    UPDATE [Maschinenarten] SET [MaschinenartID] = NEW.[MaschinenartID] - 1 WHERE [MaschinenartID] = NEW.[MaschinenartID];
END;

CREATE TRIGGER [Antriebsarten_Start0] AFTER INSERT ON [Antriebsarten] BEGIN
    UPDATE [Antriebsarten] SET [AntriebsID] = NEW.[AntriebsID] - 1 WHERE [AntriebsID] = NEW.[AntriebsID];
END;

CREATE TRIGGER [Antriebskonfiguration_Start0] AFTER INSERT ON [Antriebskonfiguration] BEGIN
    UPDATE [Antriebskonfiguration] SET [KonfigurationsID] = NEW.[KonfigurationsID] - 1 WHERE [KonfigurationsID] = NEW.[KonfigurationsID];
END;

CREATE TRIGGER [Achslagen_Start0] AFTER INSERT ON [Achslagen] BEGIN
    UPDATE [Achslagen] SET [AchslagenID] = NEW.[AchslagenID] - 1 WHERE [AchslagenID] = NEW.[AchslagenID];
END;
