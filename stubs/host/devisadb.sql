-- Stands in for the Devisa milk-recording database (another host program's, reached through
-- OleDb), which is not in this repository: the tables and columns that clDevisaDataProvider
-- reads and writes, as SQLite for the OleDb stand-in. Only Databanke (ID, Name) is named by
-- GenePro's files; the other tables are the plainest that the provider's jobs need.
-- Types as in hostdb.sql: BIT = Yes/No (stored 1/0), DATETIME = date stored as TEXT 'yyyy-MM-dd'.
-- No herd data. Make it with: sqlite3 devisa.db < devisadb.sql

-- The databanks (herds); xfrmSelectDevisaDB lists them.
CREATE TABLE Databanke (ID INTEGER PRIMARY KEY, Name TEXT COLLATE NOCASE);

-- The calving seasons of each databank.
CREATE TABLE Kalfseisoene (ID INTEGER PRIMARY KEY, Databank INTEGER, Code TEXT COLLATE NOCASE, Name TEXT COLLATE NOCASE);

-- The animals. DamCode and SireCode are the parents' IDnr ('' when unknown); CalvingSeason is a
-- Kalfseisoene ID. GPBull1..3 and GPChoice take the bulls GenePro chose for a cow (-1 none).
CREATE TABLE Diere (
    ID INTEGER PRIMARY KEY, Databank INTEGER, IDnr TEXT COLLATE NOCASE, RegNumber TEXT COLLATE NOCASE DEFAULT '',
    Birthdate DATETIME, Male BIT DEFAULT 0, Active BIT DEFAULT 1, BreedingBull BIT DEFAULT 0,
    DamCode TEXT COLLATE NOCASE DEFAULT '', SireCode TEXT COLLATE NOCASE DEFAULT '', CalvingSeason INTEGER DEFAULT -1,
    NumCalves INTEGER DEFAULT 0, Pregnant BIT DEFAULT 0,
    GPBull1 INTEGER DEFAULT -1, GPBull2 INTEGER DEFAULT -1, GPBull3 INTEGER DEFAULT -1, GPChoice INTEGER DEFAULT -1);

-- The traits that have breeding values. ID (1 to 45) is the trait's place in GenePro's columns.
CREATE TABLE Eienskappe (ID INTEGER PRIMARY KEY, Code TEXT COLLATE NOCASE, Name TEXT COLLATE NOCASE, Decimals INTEGER DEFAULT 0);

-- Breeding values (BV) and accuracies (Acc) per trait (an Eienskappe ID). Context 0: an animal's
-- (Animal a Diere ID); 1: the databank's average, 2: the breed average, 3: the variance.
CREATE TABLE Teelwaardes (Animal INTEGER DEFAULT 0, Databank INTEGER, Context INTEGER DEFAULT 0, Trait INTEGER, BV REAL, Acc REAL DEFAULT 0);
