-- A small herd in databank 1 (BreedPlan values): cows C001, C002, bull B001 and their calf
-- C003. Only t1 (BPCEaseADD) and its accuracy a1 are given.
INSERT INTO Databanks (ID, Name, Stud_Contact_Person, Service_BLUP) VALUES (1, 'Test herd', 1, 5);
INSERT INTO Employees (ID, EMail) VALUES (1, 'farm@localhost');
INSERT INTO Owners (ID, Name) VALUES (1, 'Owner One');
INSERT INTO GroupsSecondary (ID, Code, Name, PrimaryGroup, Databank) VALUES (10, 'SPR', 'Spring', -100, 1);
INSERT INTO StudData (ID, Databank, FarmCode, RegNumber, Birthdate, Male, InsemBull, DamFarmCode, SireFarmCode, Status, CalfSeason, Generation, SubSection) VALUES
  (1, 1, 'C001', 'R1', '2019-09-01', 0, 0, -1, -1, 1, 10, 1, 1),
  (2, 1, 'C002', 'R2', '2019-10-01', 0, 0, -1, -1, 1, 10, 1, 1),
  (3, 1, 'B001', 'R3', '2018-10-01', 1, 1, -1, -1, 1, 10, 1, 1),
  (4, 1, 'C003', 'R4', '2021-09-10', 0, 0, 1, 3, 1, 10, 1, 1);
INSERT INTO StudDataCalced (Animal, CalfAmount) VALUES (1, 1), (2, 0), (3, 0), (4, 0);
INSERT INTO StudDataExtra (Animal, OwnerID, BreederID) VALUES (1, 1, 1), (2, 1, 1), (3, 1, 1), (4, 1, 1);
INSERT INTO BLUPBreedPlan (Animal, Databank, Context, BPCEaseADD, BPCEaseAcc) VALUES
  (1, 1, 0, 1.0, 50), (2, 1, 0, 2.0, 50), (3, 1, 0, 3.0, 50), (4, 1, 0, 4.0, 0);
