-- Schema of the Verlofregistratie database (SQLite): one table per entity, one column per field.
-- Dates are text 'yyyy-MM-dd HH:mm:ss'; booleans 0/1.

CREATE TABLE AdministratieInstellingen (
    Id INTEGER PRIMARY KEY,
    Bedrijfsnaam TEXT,
    BedrijfsLogo BLOB,
    UrenMaandag NUMERIC,
    UrenDinsdag NUMERIC,
    UrenWoensdag NUMERIC,
    UrenDonderdag NUMERIC,
    UrenVrijdag NUMERIC,
    UrenZaterdag NUMERIC,
    UrenZondag NUMERIC,
    VrijeUren NUMERIC,
    BoekjaarBeginmaand INTEGER,
    AdvUren NUMERIC
);

CREATE TABLE Afdeling (
    Id INTEGER PRIMARY KEY,
    Naam TEXT
);

CREATE TABLE Boekjaar (
    Id INTEGER PRIMARY KEY,
    Omschrijving TEXT,
    Begindatum TEXT,
    Einddatum TEXT
);

CREATE TABLE Feestdag (
    Id INTEGER PRIMARY KEY,
    Omschrijving TEXT,
    Datum TEXT
);

CREATE TABLE Mutatie (
    Id INTEGER PRIMARY KEY,
    WerknemerId INTEGER,
    MutatieTypeId INTEGER,
    Datum TEXT,
    Uren NUMERIC,
    Omschrijving TEXT,
    Vervaldatum TEXT
);

CREATE TABLE MutatieType (
    Id INTEGER PRIMARY KEY,
    Sorteernummer INTEGER,
    Naam TEXT,
    Opbouw INTEGER,
    Adv INTEGER
);

CREATE TABLE SysteemInstellingen (
    Id INTEGER PRIMARY KEY,
    VersionAppMin TEXT,
    VersionDb TEXT
);

CREATE TABLE Vestiging (
    Id INTEGER PRIMARY KEY,
    Naam TEXT
);

CREATE TABLE Werknemer (
    Id INTEGER PRIMARY KEY,
    Code TEXT,
    Voorletters TEXT,
    Tussenvoegsel TEXT,
    Achternaam TEXT,
    Voornaam TEXT,
    VestigingId INTEGER,
    AfdelingId INTEGER,
    UrenMaandag NUMERIC,
    UrenDinsdag NUMERIC,
    UrenWoensdag NUMERIC,
    UrenDonderdag NUMERIC,
    UrenVrijdag NUMERIC,
    UrenZaterdag NUMERIC,
    UrenZondag NUMERIC,
    VrijeUrenStandaard NUMERIC,
    VrijeUrenExtra NUMERIC,
    NietActief INTEGER,
    DatumInDienst TEXT,
    DatumUitDienst TEXT,
    Memo TEXT,
    AdvUren NUMERIC
);

INSERT INTO MutatieType (Id, Sorteernummer, Naam, Opbouw, Adv) VALUES
    (1, 1, 'Opbouw verlof standaard (wettelijk)', 1, 0),
    (2, 2, 'Opbouw verlof bovenwettelijk', 1, 0),
    (3, 3, 'Opbouw verlof extra', 1, 0),
    (4, 4, 'Opgenomen verlof', 0, 0),
    (5, 5, 'Opbouw ADV', 1, 1),
    (6, 6, 'Opgenomen ADV', 0, 1);
