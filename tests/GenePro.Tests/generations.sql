-- Two more generations on herd.sql: bull B002 (C002 x B001) is a half-sib of C003 (C001 x B001),
-- and their calf C005 is inbred by 1/8.
INSERT INTO StudData (ID, Databank, FarmCode, RegNumber, Birthdate, Male, InsemBull, DamFarmCode, SireFarmCode, Status, CalfSeason, Generation, SubSection) VALUES
  (5, 1, 'B002', 'R5', '2022-09-01', 1, 1, 2, 3, 1, 10, 1, 1),
  (6, 1, 'C005', 'R6', '2024-09-01', 0, 0, 4, 5, 1, 10, 1, 1);
INSERT INTO StudDataCalced (Animal, CalfAmount) VALUES (5, 0), (6, 0);
INSERT INTO StudDataExtra (Animal, OwnerID, BreederID) VALUES (5, 1, 1), (6, 1, 1);
INSERT INTO BLUPBreedPlan (Animal, Databank, Context, BPCEaseADD, BPCEaseAcc) VALUES (5, 1, 0, 2.5, 50), (6, 1, 0, 3.5, 0);
