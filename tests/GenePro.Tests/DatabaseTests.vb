Imports TorleVio.GenePro
Imports Xunit

' The GenePro database jobs through clGPCommonMain and the sync form, on SQLite through the
' OleDb stand-in.
Public Class DatabaseTests

    <Fact>
    Public Sub OpeningTheTemplateUpgradesItToVersion26AndRegistersTheHerd()
        Dim herd As New TestHerd
        Dim ds As New dsLists
        herd.GPMain.LoadDataset(ds, SQL:="SELECT ID, Name FROM Herds")
        Assert.Equal(26, CInt(herd.Scalar("SELECT DBVer FROM GPSysInfo")))
        Assert.Equal("Test herd", ds.Lists.Rows(0)("Name"))
        Assert.Equal(herd.GPMain.ActiveDB, CInt(ds.Lists.Rows(0)("ID")))
    End Sub

    <Fact>
    Public Sub SyncWritesTheHerdsAnimalsAndLinksParents()
        ' The context 1 row holds the herd's averages, the context 2 row the breed's.
        Dim zeros = String.Concat(Enumerable.Repeat(", 0", 19))
        Dim herd As New TestHerd(hostSql:="INSERT INTO BLUPBreedPlan (Animal, Databank, Context, BPCEaseADD, BPCEaseMAT, BPBADD, " &
            "BPGLenBV, BPMatValueBV, BP200dMilkBV, BP200dBV, BP400dBV, BP600dBV, BPMatureCowBV, BPRibFatBV, BPRumpFatBV, BPEMABV, " &
            "BPRBYBV, BPCCWeightBV, BPIMFBV, BPSCRBV, BPDaysToCalfBV, BPDocilityBV, BPNetFeedBV) VALUES " &
            "(0, 1, 1, 1.5" & zeros & "), (0, 1, 2, 2.5" & zeros & ");")
        herd.Sync()
        Assert.Equal(4L, CLng(herd.Scalar("SELECT Count(*) FROM Animals WHERE DBID>0")))
        ' The calf's parents are relinked by a multi-table UPDATE from their host IDs.
        Assert.Equal(herd.Scalar("SELECT ID FROM Animals WHERE IDnr='C001'"), herd.Scalar("SELECT DamID FROM Animals WHERE IDnr='C003'"))
        Assert.Equal(herd.Scalar("SELECT ID FROM Animals WHERE IDnr='B001'"), herd.Scalar("SELECT SireID FROM Animals WHERE IDnr='C003'"))
        ' The trait definitions go through the sync form's adapter.
        Assert.Equal(20L, CLng(herd.Scalar("SELECT Count(*) FROM Traits WHERE SourceType=1")))
        Assert.Equal(1.5, CDbl(herd.Scalar("SELECT HerdAVG FROM Traits WHERE Code='" & herd.GPMain.TraitList(0).Code & "'")))
        Assert.Equal(2.5, CDbl(herd.Scalar("SELECT BreedAVG FROM Traits WHERE Code='" & herd.GPMain.TraitList(0).Code & "'")))
        Assert.Equal(2.0, CDbl(herd.Scalar("SELECT D.t1 FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='C002'")))
    End Sub

    <Fact>
    Public Sub SyncLoadsTheParentOutsideTheHerdOfItsLastAnimal()
        ' B900 is in databank 2; C006, the herd's last animal, is its calf. Parents that are not
        ' found (-1) are stored first in the sorted list of animals while it is walked.
        Dim herd As New TestHerd(hostSql:=
            "INSERT INTO StudData (ID, Databank, FarmCode, RegNumber, Birthdate, Male, InsemBull, DamFarmCode, SireFarmCode, Status, CalfSeason, Generation, SubSection) VALUES " &
            "(5, 2, 'B900', 'R9', '2017-10-01', 1, 1, -1, -1, 1, 10, 1, 1), (6, 1, 'C006', 'R6', '2022-09-01', 0, 0, 2, 5, 1, 10, 1, 1);" &
            "INSERT INTO StudDataCalced (Animal, CalfAmount) VALUES (5, 0), (6, 0);" &
            "INSERT INTO StudDataExtra (Animal, OwnerID, BreederID) VALUES (5, 1, 1), (6, 1, 1);" &
            "INSERT INTO BLUPBreedPlan (Animal, Databank, Context, BPCEaseADD, BPCEaseAcc) VALUES (5, 2, 0, 1.0, 50), (6, 1, 0, 2.0, 0);")
        herd.Sync()
        Assert.Equal("B900", herd.Scalar("SELECT S.IDnr FROM Animals A, Animals S WHERE A.IDnr='C006' AND S.ID=A.SireID"))
    End Sub

    <Fact>
    Public Sub SyncKeepsTheValuesOfATypedAnimalWhoseAccuraciesAreEmpty()
        ' C003 has accuracy 0 for its one value; the host gives no other trait's accuracy.
        Dim herd As New TestHerd
        herd.Sync()
        herd.Scalar("UPDATE AnimalDetails SET TypedBLUP=1, t1=9 WHERE Animal=(SELECT ID FROM Animals WHERE IDnr='C003')")
        IO.File.WriteAllText(herd.DataPath & "reg.sql", "UPDATE StudData SET RegNumber='R4X' WHERE FarmCode='C003';")
        TestHerd.Sqlite(herd.HostDB, herd.DataPath & "reg.sql")
        herd.Sync()
        Assert.Equal("R4X", herd.Scalar("SELECT D.RegNumber FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='C003'"))
        Assert.Equal(9.0, CDbl(herd.Scalar("SELECT D.t1 FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='C003'")))
    End Sub

    <Fact>
    Public Sub SyncOfAnARCHerdWritesTheTraitsPast40()
        Dim herd As New TestHerd(hostSql:="UPDATE Databanks SET Service_BLUP=0;" &
            "INSERT INTO BLUBValues (Animal, ZZ_Databank, ZZ_Context, STRTWTi, STRTWTBV, STRTWTACC) SELECT ID, 1, 0, 5, 5, 60 FROM StudData;")
        herd.Sync()
        Assert.Equal(5.0, CDbl(herd.Scalar("SELECT D.t41 FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='C001'")))
        Assert.Equal(60L, CLng(herd.Scalar("SELECT D.a41 FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='C001'")))
    End Sub

    <Fact>
    Public Sub SyncRemovesOnlyTheAnimalThatLeftTheHost()
        Dim herd As New TestHerd
        ' An animal outside the herd comes first, so that the herd's IDs differ from its DBIDs.
        herd.Scalar("INSERT INTO Animals (HerdID, DBID, IDnr, DamID, SireID) VALUES (-1, -2, 'AI-BULL', -1, -1)")
        herd.Sync()
        IO.File.WriteAllText(herd.DataPath & "left.sql", "DELETE FROM StudData WHERE FarmCode='C002';")
        TestHerd.Sqlite(herd.HostDB, herd.DataPath & "left.sql")
        herd.Sync()
        Assert.Equal(3L, CLng(herd.Scalar("SELECT Count(*) FROM Animals WHERE DBID>0")))
        Assert.Equal(0L, CLng(herd.Scalar("SELECT Count(*) FROM Animals WHERE IDnr='C002'")))
    End Sub

    <Fact>
    Public Sub CompactAndRepairKeepsTheDataAndLeavesNoCopies()
        Dim herd As New TestHerd
        herd.Sync()
        Assert.True(herd.GPMain.CompactDatabase(False, False))
        Assert.Equal(4L, CLng(herd.Scalar("SELECT Count(*) FROM Animals WHERE DBID>0")))
        Assert.Empty(IO.Directory.GetFiles(herd.DataPath & "GenePro/Data", "*.BAK"))
        Assert.Empty(IO.Directory.GetFiles(herd.DataPath & "GenePro/Data", "*.TMP"))
    End Sub

End Class
