-- A second bull on herd.sql: B003, related to none of the cows. C003 is B001's daughter.
INSERT INTO StudData (ID, Databank, FarmCode, RegNumber, Birthdate, Male, InsemBull, DamFarmCode, SireFarmCode, Status, CalfSeason, Generation, SubSection) VALUES
  (7, 1, 'B003', 'R7', '2019-09-01', 1, 1, -1, -1, 1, 10, 1, 1);
INSERT INTO StudDataCalced (Animal, CalfAmount) VALUES (7, 0);
INSERT INTO StudDataExtra (Animal, OwnerID, BreederID) VALUES (7, 1, 1);
INSERT INTO BLUPBreedPlan (Animal, Databank, Context, BPCEaseADD, BPCEaseAcc) VALUES (7, 1, 0, 1.0, 50);
