-- The Bieren database as text, for the OLE DB stand-in in stubs/: made-up brewers and towns.
CREATE TABLE Gemeenten (Postcode INTEGER PRIMARY KEY, Gemeente TEXT);
CREATE TABLE Brouwers (BrouwerNr INTEGER PRIMARY KEY, Naam TEXT, Adres TEXT, PostCode INTEGER, Omzet INTEGER);
INSERT INTO Gemeenten VALUES (2000, 'Antwerpen'), (3000, 'Leuven'), (9000, 'Gent');
INSERT INTO Brouwers VALUES
  (1, 'Brouwerij De Eik', 'Kerkstraat 1', 3000, 125000),
  (2, 'Brouwerij Het Anker', 'Kaai 12', 2000, 80000),
  (3, 'Brouwerij De Molen', 'Molenweg 7', 9000, 45000),
  (4, 'Brouwerij Sint-Jan', 'Dorpsplein 3', 3000, 230000);
