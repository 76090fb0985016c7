-- A small herd in Devisa databank 1: cows K001, K002, bull B001 and their calf K003, whose dam
-- is linked by its code. Trait 1 (milk) has breeding values; databank 2 has no animals.
INSERT INTO Databanke (ID, Name) VALUES (1, 'Test dairy'), (2, 'Other dairy');
INSERT INTO Kalfseisoene (ID, Databank, Code, Name) VALUES (10, 1, 'SPR', 'Spring');
INSERT INTO Diere (ID, Databank, IDnr, RegNumber, Birthdate, Male, BreedingBull, DamCode, SireCode, CalvingSeason) VALUES
  (1, 1, 'K001', 'R1', '2019-09-01', 0, 0, '', '', 10),
  (2, 1, 'K002', 'R2', '2019-10-01', 0, 0, '', '', 10),
  (3, 1, 'B001', 'R3', '2018-10-01', 1, 1, '', '', 10),
  (4, 1, 'K003', 'R4', '2021-09-10', 0, 0, 'K001', 'B001', 10);
INSERT INTO Eienskappe (ID, Code, Name, Decimals) VALUES (1, 'MLK', 'Milk', 0), (2, 'FAT', 'Fat', 1);
INSERT INTO Teelwaardes (Animal, Databank, Trait, BV, Acc) VALUES
  (1, 1, 1, 100, 50), (2, 1, 1, 200, 50), (3, 1, 1, 300, 60), (4, 1, 1, 250, 30);
