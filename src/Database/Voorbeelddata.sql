-- Sample data for the sample database, dated in the current calendar year (dates as text 'yyyy-MM-dd HH:mm:ss').

INSERT INTO Vestiging (Id, Naam) VALUES (1, 'Amsterdam'), (2, 'Utrecht');

INSERT INTO Afdeling (Id, Naam) VALUES (1, 'Administratie'), (2, 'Productie');

INSERT INTO Werknemer (Id, Code, Voorletters, Tussenvoegsel, Achternaam, Voornaam, VestigingId, AfdelingId,
    UrenMaandag, UrenDinsdag, UrenWoensdag, UrenDonderdag, UrenVrijdag, UrenZaterdag, UrenZondag,
    VrijeUrenStandaard, VrijeUrenExtra, NietActief, DatumInDienst, DatumUitDienst, Memo, AdvUren) VALUES
    (1, 'W001', 'J.P.', NULL, 'Jansen', 'Jan', 1, 1, 8, 8, 8, 8, 8, 0, 0, 160, 16, 0, '2015-03-01 00:00:00', NULL, NULL, 40),
    (2, 'W002', 'M.', 'de', 'Vries', 'Marieke', 1, 2, 8, 8, 0, 8, 8, 0, 0, 128, 16, 0, '2019-09-01 00:00:00', NULL, 'Werkt niet op woensdag.', 32),
    (3, 'W003', 'A.', NULL, 'Yilmaz', 'Ahmed', 2, 2, 8, 8, 8, 8, 8, 0, 0, 160, 16, 0, '2021-01-01 00:00:00', NULL, NULL, 40),
    (4, 'W004', 'P.', 'van', 'Bakel', 'Piet', 2, 1, 8, 8, 8, 8, 8, 0, 0, 160, 16, 1, '2010-05-01 00:00:00', '2023-12-31 00:00:00', 'Uit dienst.', 40);

INSERT INTO Boekjaar (Id, Omschrijving, Begindatum, Einddatum) VALUES
    (1, strftime('%Y', 'now'), strftime('%Y', 'now') || '-01-01 00:00:00', strftime('%Y', 'now') || '-12-31 00:00:00');

INSERT INTO Feestdag (Omschrijving, Datum) VALUES
    ('Nieuwjaarsdag', strftime('%Y', 'now') || '-01-01 00:00:00'),
    ('Koningsdag', strftime('%Y', 'now') || '-04-27 00:00:00'),
    ('Bevrijdingsdag', strftime('%Y', 'now') || '-05-05 00:00:00'),
    ('Eerste Kerstdag', strftime('%Y', 'now') || '-12-25 00:00:00'),
    ('Tweede Kerstdag', strftime('%Y', 'now') || '-12-26 00:00:00');

INSERT INTO AdministratieInstellingen (Id, Bedrijfsnaam, BedrijfsLogo, UrenMaandag, UrenDinsdag, UrenWoensdag, UrenDonderdag,
    UrenVrijdag, UrenZaterdag, UrenZondag, VrijeUren, BoekjaarBeginmaand, AdvUren) VALUES
    (1, 'Voorbeeld B.V.', NULL, 8, 8, 8, 8, 8, 0, 0, 160, 1, 40);

-- Accruals on the first day of the year (types 1, 2, 3 and 5); the statutory leave expires on 1 July of the next year.
INSERT INTO Mutatie (WerknemerId, MutatieTypeId, Datum, Uren, Omschrijving, Vervaldatum) VALUES
    (1, 1, strftime('%Y', 'now') || '-01-01 00:00:00', 160, 'Opbouw wettelijk', (strftime('%Y', 'now') + 1) || '-07-01 00:00:00'),
    (1, 2, strftime('%Y', 'now') || '-01-01 00:00:00', 24, 'Opbouw bovenwettelijk', NULL),
    (1, 3, strftime('%Y', 'now') || '-01-01 00:00:00', 16, 'Opbouw extra', NULL),
    (1, 5, strftime('%Y', 'now') || '-01-01 00:00:00', 40, 'Opbouw ADV', NULL),
    (2, 1, strftime('%Y', 'now') || '-01-01 00:00:00', 128, 'Opbouw wettelijk', (strftime('%Y', 'now') + 1) || '-07-01 00:00:00'),
    (2, 2, strftime('%Y', 'now') || '-01-01 00:00:00', 16, 'Opbouw bovenwettelijk', NULL),
    (2, 3, strftime('%Y', 'now') || '-01-01 00:00:00', 16, 'Opbouw extra', NULL),
    (2, 5, strftime('%Y', 'now') || '-01-01 00:00:00', 32, 'Opbouw ADV', NULL),
    (3, 1, strftime('%Y', 'now') || '-01-01 00:00:00', 160, 'Opbouw wettelijk', (strftime('%Y', 'now') + 1) || '-07-01 00:00:00'),
    (3, 2, strftime('%Y', 'now') || '-01-01 00:00:00', 24, 'Opbouw bovenwettelijk', NULL),
    (3, 3, strftime('%Y', 'now') || '-01-01 00:00:00', 16, 'Opbouw extra', NULL),
    (3, 5, strftime('%Y', 'now') || '-01-01 00:00:00', 40, 'Opbouw ADV', NULL);

-- Leave (type 4) and ADV (type 6) taken on weekdays ('weekday N': the first such day on or after the date; 1 = Monday).
INSERT INTO Mutatie (WerknemerId, MutatieTypeId, Datum, Uren, Omschrijving, Vervaldatum) VALUES
    (1, 4, date(strftime('%Y', 'now') || '-03-02', 'weekday 1') || ' 00:00:00', 8, 'Vrije dag', NULL),
    (1, 4, date(strftime('%Y', 'now') || '-03-02', 'weekday 1', '+1 day') || ' 00:00:00', 8, 'Vrije dag', NULL),
    (1, 6, date(strftime('%Y', 'now') || '-06-01', 'weekday 5') || ' 00:00:00', 8, 'ADV-dag', NULL),
    (2, 4, date(strftime('%Y', 'now') || '-05-11', 'weekday 1') || ' 00:00:00', 8, 'Vrije dag', NULL),
    (2, 4, date(strftime('%Y', 'now') || '-08-03', 'weekday 4') || ' 00:00:00', 8, 'Vrije dag', NULL),
    (2, 6, date(strftime('%Y', 'now') || '-10-05', 'weekday 2') || ' 00:00:00', 8, 'ADV-dag', NULL),
    (3, 4, date(strftime('%Y', 'now') || '-07-20', 'weekday 1') || ' 00:00:00', 8, 'Zomervakantie', NULL),
    (3, 4, date(strftime('%Y', 'now') || '-07-20', 'weekday 1', '+1 day') || ' 00:00:00', 8, 'Zomervakantie', NULL),
    (3, 4, date(strftime('%Y', 'now') || '-07-20', 'weekday 1', '+2 days') || ' 00:00:00', 8, 'Zomervakantie', NULL),
    (3, 6, date(strftime('%Y', 'now') || '-11-02', 'weekday 5') || ' 00:00:00', 8, 'ADV-dag', NULL);
