' Supplies sheep herd data from an Access stud database through the clDataProvider interface. Init
' reads the databank's mail settings and breed and finds or creates the matching Herds row through
' varGPMain. GetAnimals and GetTraitDefs then read the animals with their breeding values and the
' trait definitions, and PostChoices and PostMatings write chosen sires and matings back. Each
' method opens its own connection with GetNewCon, using the connection string built in the
' constructor. Init must run before the reads, since they use the herd ID and breed ID it sets.
' mvar_UseEBVIndexes is first read from the herd in Init and then replaced by the owner dialog in
' GetAnimals; it decides whether index columns or raw BLUP values are read and how many decimals
' traits show.
Option Strict Off 
Option Explicit On

Imports SMPTDetails = TorleVio.GenePro.clDataProvider.SMPTDetails
Imports System.Data.OleDb
Imports System.IO
Imports TorleVio.GenePro.clGPCommonMain

Public Class clDorriFenSHEEPDataProvider
#Region "Declarations"
    Implements clDataProvider

    ''' <summary>
    ''' varBPMain, varBPMating and varBPIns are set only through SetObjRef (slots 2, 0 and 1).
    ''' varBPMain is handed to the group-move form, while varBPMating and varBPIns are used by
    ''' PostMatings.
    ''' </summary>
    Dim varBPMain As Object
    Dim varBPMating As Object
    Dim varBPIns As DataSet
    ''' <summary>
    ''' Stays True until Init finds an existing Herds row for this databank; exposed as IsNewHerd.
    ''' </summary>
    Dim newHerd As Boolean = True
    ''' <summary>
    ''' Copied from the owner dialog's empty-herd checkbox in GetAnimals and exposed as
    ''' EmptyBeforeSync, so it reads False until GetAnimals has run.
    ''' </summary>
    Dim emptyHerd As Boolean = False
    Dim mvar_ARCBlup As Boolean = True
    ''' <summary>
    ''' Set from the herd's UseEBVIndexes column in Init, then overwritten by the dialog in
    ''' GetAnimals. It switches the animal query to index columns and sets trait decimals and
    ''' default averages.
    ''' </summary>
    Dim mvar_UseEBVIndexes As Boolean = False
    ''' <summary>
    ''' ID of this herd's row in the Herds table, found or inserted by Init, or fixed at 8 when
    ''' varGPMain.Admin_Debugging is set.
    ''' </summary>
    Dim mvar_HerdID As Integer
    Dim ActiveDB As Integer
    ''' <summary>
    ''' Read from Databanks.Stud_Breed in Init; GetTraitDefs uses it to choose alternate label keys
    ''' for two traits.
    ''' </summary>
    Dim BreedID As Integer
    Dim conString As String
    Dim m_WelnenorProgDir As String
    Dim m_MailType As String
    Dim m_MailFrom As String
    Dim m_MailDirect As Boolean
    Dim m_MailSuccess As Boolean
    ''' <summary>
    ''' Stays Nothing unless Init's mail-settings read succeeds; returned as-is by SMTPSettings.
    ''' </summary>
    Dim m_SMTP As SMPTDetails = Nothing

#End Region

#Region "Shared & private functions"
    ''' <summary>
    ''' Returns a connection that is already open and owned by the caller, who must close it. Every
    ''' call opens a separate connection, so each method's commands and transactions are
    ''' independent.
    ''' </summary>
    Private Function GetNewCon() As OleDbConnection
        Dim con As OleDbConnection

        con = New OleDbConnection(conString)
        con.Open()

        Return con
    End Function
#End Region

#Region "Constructors"
    Public Sub New(WelnenorProgDir As String, DBFile As String, DBPassWord As String, DatabankID As Integer)
        MyBase.New()

        ' Jet 4.0 cannot be loaded into a 64-bit process, so the ACE 12.0 provider is chosen
        ' there. The database password is placed inside single quotes.
        conString = "Provider=" & IIf(Environment.Is64BitProcess, "Microsoft.ACE.OLEDB.12.0", "Microsoft.Jet.OLEDB.4.0") & ";Password='';User ID=Admin;Data Source=" & DBFile & "; " _
            & "Mode=ReadWrite;Extended Properties='';" _
            & "Jet OLEDB:System database='';" _
            & "Jet OLEDB:Registry Path='';" _
            & "Jet OLEDB:Database Password='" & DBPassWord & "';" _
            & "Jet OLEDB:Engine Type=5;" _
            & "Jet OLEDB:Database Locking Mode=1;" _
            & "Jet OLEDB:Global Partial Bulk Ops=2;" _
            & "Jet OLEDB:Global Bulk Transactions=1;" _
            & "Jet OLEDB:New Database Password='';" _
            & "Jet OLEDB:Create System Database=False;" _
            & "Jet OLEDB:Encrypt Database=False;" _
            & "Jet OLEDB:Don't Copy Locale on Compact=False;" _
            & "Jet OLEDB:Compact Without Replica Repair=False;" _
            & "Jet OLEDB:SFP=False"

        ' Mail defaults until Init runs: no mail, no direct sending, success shown. Init replaces
        ' them from Databanks and BBSysInfo.
        ActiveDB = DatabankID
        m_WelnenorProgDir = WelnenorProgDir
        m_MailType = MailTypes.NoMail
        m_MailDirect = False
        m_MailSuccess = True
    End Sub

    ''' <summary>
    ''' Reads this database's identity and the databank's settings from the stud database, then
    ''' finds or creates the herd row in the varGPMain database and loads the herd's UseEBVIndexes
    ''' flag. It must run before GetTraitDefs and GetAnimals, since it sets BreedID and mvar_HerdID.
    ''' </summary>
    Public Sub Init() Implements clDataProvider.Init
        Dim comAccess As New OleDbCommand("", GetNewCon)
        Dim comGP As New OleDbCommand("", varGPMain.GetNewCon)
        Dim rd As OleDbDataReader
        Dim varGID As String
        Dim varName As String = ""
        Dim tID As Object
        Dim TransComGP As OleDbTransaction

        ' The DBID text identifies this stud database. Together with SourceType and the databank
        ' ID it forms the lookup key of the Herds row.
        comAccess.CommandText = "SELECT DBID FROM BBSysInfo WHERE ID=1"
        varGID = CStr(comAccess.ExecuteScalar)
        ' The join needs a matching contact person in Employees. Without one no row is read, so
        ' the name stays "", BreedID stays 0 and the mail fields keep their constructor values.
        comAccess.CommandText = "SELECT D.Name, D.Stud_Mail_Direct, D.Stud_Show_Mail_Success, E.EMail, D.Stud_Breed FROM Databanks D, Employees E WHERE D.ID=" & ActiveDB & " AND D.Stud_Contact_Person = E.ID"
        rd = comAccess.ExecuteReader
        If rd.Read Then
            varName = rd.GetString(0)
            m_MailDirect = rd.GetBoolean(1)
            m_MailSuccess = rd.GetBoolean(2)
            m_MailFrom = rd.GetString(3)
            BreedID = rd.GetInt32(4)
        End If
        rd.Close()

        ' If any of these columns is missing or the read fails, the mail settings keep their
        ' defaults. The reader is closed in the Catch so the connection can still be used and
        ' closed afterwards.
        Try
            comAccess.CommandText = "SELECT Use_MAPI_Mail, Use_SMTP_Mail, Use_Outlook_Mail,  SMTP_Host, SMTP_Port, SMTP_UserName, SMTP_UserPW, SMTP_UseSSL, SMTP_CC FROM BBSysInfo WHERE ID=1"
            rd = comAccess.ExecuteReader
            If rd.Read Then
                ' SMTP wins over Outlook. For example, Use_SMTP_Mail=False with
                ' Use_Outlook_Mail=True gives OutLookMail, and both False gives NoMail.
                m_MailType = IIf(rd.GetBoolean(1), MailTypes.SMTPMail, IIf(rd.GetBoolean(2), MailTypes.OutLookMail, MailTypes.NoMail))
                m_SMTP.Host = rd.GetString(3)
                m_SMTP.Port = rd.GetInt32(4)
                m_SMTP.UserName = rd.GetString(5)
                m_SMTP.UserPW = rd.GetString(6)
                m_SMTP.UseSSL = rd.GetBoolean(7)
                m_SMTP.CC = rd.GetString(8)
            End If
            rd.Close()
        Catch ex As Exception
            If rd IsNot Nothing AndAlso Not rd.IsClosed Then rd.Close()
        End Try

        ' Debugging skips the Herds lookup and insert entirely and uses herd 8.
        If varGPMain.Admin_Debugging Then
            newHerd = False
            mvar_HerdID = 8
        Else
            ' The lookup and the insert share one transaction, so the new row is committed
            ' together with the identity read from it.
            TransComGP = comGP.Connection.BeginTransaction
            comGP.Transaction = TransComGP
            comGP.CommandText = "SELECT ID FROM Herds WHERE SourceType=" & varGPMain.SourceType & " AND DBGID=selGID AND HerdDBID=" & ActiveDB
            ' OleDb binds parameters by position, not by name. Jet treats selGID, selName and
            ' syncDate as parameters in the order they appear, so the Add calls must keep that
            ' same order.
            comGP.Parameters.Add("selGID", OleDbType.VarChar).Value = varGID
            tID = comGP.ExecuteScalar
            ' ExecuteScalar returns Nothing when no row matches, which marks the herd as new.
            newHerd = (tID Is Nothing)

            If tID Is Nothing Then
                comGP.CommandText = "INSERT INTO Herds(SourceType, DBGID, Name, HerdDBID, LastSync) VALUES(" _
                                    & varGPMain.SourceType & ",selGID,selName," & ActiveDB & ",syncDate)"
                comGP.Parameters.Add("selName", OleDbType.VarChar).Value = varName
                comGP.Parameters.Add("syncDate", OleDbType.DBDate).Value = Date.Today
                comGP.ExecuteNonQuery()
                ' @@IDENTITY reports the last autonumber on this connection, so it must run on the
                ' same command connection right after the insert.
                comGP.CommandText = "SELECT @@IDENTITY"
                tID = comGP.ExecuteScalar
            End If
            TransComGP.Commit()

            ' tID is either the found ID or the new identity; both convert to the herd ID here.
            mvar_HerdID = CType(tID, Integer)
        End If

        ' Uses the herd ID just set. GetAnimals may later replace this value with the dialog's
        ' choice.
        comGP.CommandText = "SELECT UseEBVIndexes FROM Herds WHERE ID=" & GetHerdID
        mvar_UseEBVIndexes = comGP.ExecuteScalar

        comAccess.Connection.Close()
    End Sub
#End Region

#Region "clDorriFenCATTLE/SHEEPDataProvider Properties"
    ''' <summary>
    ''' SubType, IsBeef, IsSheep, ShowTraitHelp, VarAvailable and HasGroupMove return constants for
    ''' this provider. The remaining properties here return state set by the constructor, Init or
    ''' GetAnimals.
    ''' </summary>
    Public ReadOnly Property SubType() As Integer Implements clDataProvider.SubType
        Get
            SubType = BBSubType.None
        End Get
    End Property


    Public ReadOnly Property GetDBID() As Integer Implements clDataProvider.GetDBID
        Get
            GetDBID = ActiveDB
        End Get
    End Property

    Public ReadOnly Property IsBeef() As Boolean Implements clDataProvider.IsBeef
        Get
            IsBeef = False
        End Get
    End Property

    Public ReadOnly Property IsSheep() As Boolean Implements clDataProvider.IsSheep
        Get
            IsSheep = True
        End Get
    End Property

    ''' <summary>
    ''' Only meaningful after Init; before that it reads True.
    ''' </summary>
    Public ReadOnly Property IsNewHerd() As Boolean Implements clDataProvider.IsNewHerd
        Get
            IsNewHerd = newHerd
        End Get
    End Property

    Public ReadOnly Property EmptyBeforeSync() As Boolean Implements clDataProvider.EmptyBeforeSync
        Get
            EmptyBeforeSync = emptyHerd
        End Get
    End Property

    Public ReadOnly Property ShowTraitHelp As Boolean Implements clDataProvider.ShowTraitHelp
        Get
            ShowTraitHelp = False
        End Get
    End Property

    Public ReadOnly Property VarAvailable() As Boolean Implements clDataProvider.VarAvailable
        Get
            VarAvailable = False
        End Get
    End Property

    ''' <summary>
    ''' Reports whichever value was set last: Init's herd setting, or the dialog choice once
    ''' GetAnimals has run.
    ''' </summary>
    Public ReadOnly Property UseEBVIndexes() As Boolean Implements clDataProvider.UseEBVIndexes
        Get
            UseEBVIndexes = mvar_UseEBVIndexes
        End Get
    End Property

    Public ReadOnly Property HasGroupMove As Boolean Implements clDataProvider.HasGroupMove
        Get
            HasGroupMove = True
        End Get
    End Property

    Public ReadOnly Property GetHerdID() As Integer Implements clDataProvider.GetHerdID
        Get
            GetHerdID = mvar_HerdID
        End Get
    End Property
#End Region

#Region "clDorriFenCATTLE/SHEEPDataProvider Functions"
    ''' <summary>
    ''' Slot 0 receives the mating object whose SaveDS PostMatings calls, slot 1 the insemination
    ''' DataSet, and slot 2 the object passed to the group-move form. Other numbers are ignored.
    ''' </summary>
    Public Sub SetObjRef(num As Integer, ByRef obj As Object) Implements clDataProvider.SetObjRef
        Select Case num
            Case 0
                varBPMating = obj
            Case 1
                varBPIns = obj
            Case 2
                varBPMain = obj
        End Select
    End Sub

    ''' <summary>
    ''' Builds one Access column expression that uses the named field when it holds a number and
    ''' otherwise the alternate field. For example, SqlI("X", 5, "Y") gives "IIF(IsNumeric(B.X),B.X,
    ''' B.Y)  AS t5". Every call in this file omits the alternate field.
    ''' </summary>
    Private Function SqlI(ebvS As String, ebvPos As Integer, Optional altIndexField As String = "") As String
        SqlI = "IIF(IsNumeric(B." & ebvS & "),B." & ebvS & ", " & IIf(altIndexField = "", "", "B." & altIndexField) & ")  AS t" & ebvPos
    End Function

    ''' <summary>
    ''' Asks the user for owner and options, loads the databank's animals, and removes duplicate
    ''' DBIDs. It then adds each animal's missing dam and sire and appends each animal's group
    ''' memberships to the Groups column.
    ''' </summary>
    Public Function GetAnimals() As dsDPAnimals Implements clDataProvider.GetAnimals
        Dim varDS As New dsDPAnimals
        Dim SortList As New SortedList
        Dim Row As DataRow
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim AniID As Integer
        Dim Sql1, Sql2, SqlW As String
        Dim ComStud As New OleDbCommand("", GetNewCon)
        Dim rd As OleDbDataReader
        Dim HasChild As Boolean
        Dim frm As xfrmDorriFenOwner

        ' The dialog receives the open command. Its checkboxes and owner value are read before
        ' Dispose below, which is why Sql2 and emptyHerd are built before the dialog is disposed.
        frm = New xfrmDorriFenOwner(ComStud, True)
        frm.ShowDialog()
        mvar_ARCBlup = True
        ' Index mode needs the checkbox to be both enabled and ticked; a ticked but disabled box
        ' still gives raw values.
        mvar_UseEBVIndexes = frm.xchkUseEBVIndexes.Enabled And frm.xchkUseEBVIndexes.Checked

        ' Both branches yield the same columns t1..t40 (value) and a1..a40 (accuracy), numbered to
        ' match DBFieldPos in GetTraitDefs. Constant 100 fills accuracies that have no field, and
        ' constant 0 fills unused positions such as 23 and 35 to 40. In index mode, positions 2,
        ' 5, 6, 9, 12, 13 and 27 are also 0.
        Sql1 = IIf(mvar_UseEBVIndexes, _
                         "       " + SqlI("BWDs", 1) + ", B.BWDIRacc AS a1, 0 AS t2, B.BWMATacc AS a2, " + SqlI("W1Ds", 3) + ", B.W1DIRacc AS a3, " + SqlI("W1Ms", 4) + ", B.W1MATacc AS a4, 0 AS t5, 100 AS a5," _
                         & "        0 AS t6,  B.ADG_PWacc AS a6, " + SqlI("W2Ds", 7) + ", B.W2DIRacc AS a7, " + SqlI("W2Ms", 8) + ", B.W2MATacc AS a8, 0 AS t9, 100 AS a9, " + SqlI("W3Ds", 10) + ", B.W3DIRacc AS a10, " _
                         & "       " + SqlI("W4Ds", 11) + ", B.W4DIRacc AS a11, 0 AS t12, B.ADG_POSTacc AS a12, 0 AS t13, B.SCacc AS a13, " + SqlI("TWWs", 14) + ", B.EBVTWWacc AS a14, " + SqlI("REVs", 15) + ", 100 AS a15, " _
                         & "       " + SqlI("EKW_SIRE_SIM", 16) + ", 100 AS a16, " + SqlI("EKW_DAM_SIM", 17) + ", 100 AS a17,  " _
                         & "       " + SqlI("WBWs", 18) + ", B.WBWacc AS a18, " + SqlI("WCFWs", 19) + ", B.WCFWacc AS a19, " + SqlI("WFDs", 20) + ", B.WFDacc AS a20, " _
                         & "       " + SqlI("WSTPLs", 21) + ", B.WSTPLacc AS a21, " + SqlI("WPLEs", 22) + ", B.WPLEacc as a22, 0 as t23, 0 as a23, " + SqlI("WOOLs", 24) + ", B.WOOLacc as a24, " + SqlI("WCFMs", 25) + ", B.WCFMacc as a25, " _
                         & "       " + SqlI("WREVs", 26) + ", 100 as a26, 0 as t27, 100 as a27,  " _
                         & "       " + SqlI("AFLs", 28) + ", B.AFLAcc as a28, " + SqlI("ILPs", 29) + ", B.ILPAcc as a29, " + SqlI("NLWs", 30) + ", B.NLWAcc as a30, " + SqlI("VGIs", 31) + ", 100 as a31, " + SqlI("NGIs", 32) + ", 100 as a32, " _
                         & "       " + SqlI("ORIs", 33) + ", 100 as a33, " + SqlI("LMIs", 34) + ", 100 as a34, 0 as t35, 0 as a35, 0 as t36, 0 as a36, 0 as t37, 0 as a37, 0 as t38, 0 as a38, 0 as t39, 0 as a39, 0 as t40, 0 as a40 " _
                       , _
                         "       B.BWDIR AS t1, B.BWDIRacc AS a1, B.BWMAT AS t2, B.BWMATacc AS a2, B.W1DIR AS t3, B.W1DIRacc AS a3, B.W1MAT AS t4, B.W1MATacc AS a4, B.W1CM AS t5, 100 AS a5," _
                         & "        B.ADG_PW AS t6,  B.ADG_PWacc AS a6, B.W2DIR AS t7, B.W2DIRacc AS a7, B.W2MAT AS t8, B.W2MATacc AS a8, B.W2CM AS t9, 100 AS a9, B.W3DIR AS t10, B.W3DIRacc AS a10, " _
                         & "       B.W4DIR AS t11, B.W4DIRacc AS a11, B.ADG_POST AS t12, B.ADG_POSTacc AS a12, B.SC AS t13, B.SCacc AS a13, B.EBVTWW AS t14, B.EBVTWWacc AS a14, B.REV AS t15, 100 AS a15,  " _
                         & "       B.REV_SIRE AS t16, 100 AS a16, B.REV_DAM AS t17, 100 AS a17,  " _
                         & "       B.WBW AS t18, B.WBWacc AS a18, B.WCFW AS t19, B.WCFWacc AS a19, B.WFD AS t20, B.WFDacc AS a20, " _
                         & "       B.WSTPL AS t21, B.WSTPLacc AS a21, B.WPLE as t22, B.WPLEacc as a22, 0 as t23, 0 as a23, B.WOOL as t24, B.WOOLacc as a24, B.WCFM as t25, B.WCFMacc as a25, " _
                         & "       B.WREV as t26, 100 as a26, B.WREV_REP as t27, 100 as a27,  " _
                         & "       B.AFL as t28, B.AFLAcc as a28, B.ILP as t29, B.ILPAcc as a29, B.NLW as t30, B.NLWAcc as a30, B.VGI as t31, 100 as a31, B.NGI as t32, 100 as a32, " _
                         & "       B.ORI as t33, 100 as a33, B.LMI as t34, 100 as a34, 0 as t35, 0 as a35, 0 as t36, 0 as a36, 0 as t37, 0 as a37, 0 as t38, 0 as a38, 0 as t39, 0 as a39, 0 as t40, 0 as a40 ")

        ' OwnerAnimal is True when the selected owner is either the owner or the breeder. The
        ' statement ends with WHERE so that a databank filter or a single-ID filter can follow.
        Sql2 = "SELECT SL.AnimalAlive AS Active, S.Birthdate, S.InsemBull As BreedingBull, CS.Code AS CalvingSeason, S.DamFarmCode As DamID, S.ID AS DBID, '' AS GroupCode, S.FarmCode AS IDnr, S.InbreedPers AS Inbreed ,0 AS BLUBInbreed, S.Male, C.CalfAmount AS NumCalves, (SE.OwnerID = " & frm.xluOwner.EditValue & " OR SE.BreederID=" & frm.xluOwner.EditValue & ")  AS OwnerAnimal, C.Pregnant, Sec.Name As PriSection, S.RegNumber, SL.Code As Status, SubSec.Name As SubSection, S.SireFarmCode as SireID, " _
                     & Sql1 _
                     & "FROM StudData S, StudDataCalced C, StudDataExtra SE, BLUPSheep B, StatusList SL, GroupsSecondary CS, BreedSections Sec, BreedSubSections SubSec WHERE "
        ' Starts with " And" so it can follow either filter. All joins are inner, so an animal
        ' missing its StudDataCalced, StudDataExtra or BLUPSheep row, status, section or
        ' subsection is not returned. PrimaryGroup -100 limits the season join to calving seasons,
        ' the same marker LoadQuickCalvingSeasons uses.
        SqlW = " And S.ID = C.Animal And S.ID = B.Animal And S.ID=SE.Animal And S.Status = SL.ID " _
                       & "And Cs.PrimaryGroup = -100 And CS.ID = S.CalfSeason And S.Generation = Sec.ID And S.SubSection = SubSec.ID"

        emptyHerd = frm.xchkEmptyHerd.Checked

        frm.Dispose()
        frm = Nothing

        ' Rows with Databank=-1 belong to every databank and are loaded alongside this one's.
        ComStud.CommandText = Sql2 & " (S.Databank = " & ActiveDB & " OR S.Databank=-1)" & SqlW
        varGPMain.LoadDataset(varDS, ComStud, 0, True, True, "")

        ' Walks backwards, so a deleted row only shifts rows already visited, and the last copy of
        ' each DBID is the one kept. For example, DBIDs 5,7,5 at rows 0..2: row 2 adds 5, row 1
        ' adds 7, and row 0 is deleted as a duplicate.
        For j = varDS.DPAnimals.Rows.Count - 1 To 0 Step -1
            Row = varDS.DPAnimals.Rows(j)
            If SortList.ContainsKey(Row("DBID")) = False Then
                SortList.Add(Row("DBID"), New Integer() {CType(Row("DamID"), Integer), CType(Row("SireID"), Integer)})
            Else
                Row.Delete()
                Row.AcceptChanges()
            End If
        Next j
        ' Adds missing parents: for every animal, j=0 looks up the dam and j=1 the sire. The
        ' animals are read from a copy, since entries added to SortList during the loop shift its
        ' indices.
        Dim HerdParents As New ArrayList(SortList.Values)
        ' Only one generation is added. Parents found here are not looked up again for their own
        ' dam and sire, because HerdParents holds only the animals present before the loop.
        For i = 0 To HerdParents.Count - 1
            j = 0
            Do
                AniID = HerdParents(i)(j)
                If SortList.ContainsKey(AniID) = False Then
                    k = varDS.DPAnimals.Rows.Count
                    ComStud.CommandText = Sql2 & " S.ID = " & AniID & SqlW
                    varGPMain.LoadDataset(varDS, ComStud, 0, True, False, "")
                    ' A grown row count means the parent was found, and its row is the last one.
                    If k < varDS.DPAnimals.Rows.Count Then
                        Row = varDS.DPAnimals.Rows(varDS.DPAnimals.Rows.Count - 1)
                        SortList.Add(AniID, New Integer() {CType(Row("DamID"), Integer), CType(Row("SireID"), Integer)})
                    Else
                        ' An unknown ID, including -1, is recorded with no parents, so it is
                        ' queried only once.
                        SortList.Add(AniID, New Integer() {-1, -1})
                    End If
                End If
                j = j + 1
            Loop While j <= 1
        Next i

        ' Marks all loaded rows, including added parents, as unchanged.
        varDS.AcceptChanges()

        ' Opening an OleDbConnection that is already open throws, so this step relies on the
        ' connection being closed after the LoadDataset calls above.
        ComStud.Connection.Open()
        ComStud.Parameters.Clear()
        ComStud.CommandText = "SELECT DISTINCT Trim(SG.Code), Trim(PG.Code) FROM GroupedAnimals GA, " _
                                        & "GroupsSecondary SG, " _
                                        & "GroupsPrimary PG WHERE GA.Animal=selAni AND GA.SecondaryGroup=SG.ID " _
                                        & "AND SG.PrimaryGroup=PG.ID"
        ComStud.Parameters.Add("selAni", OleDbType.Integer)
        ' The statement is prepared once and reused for every animal, with only the selAni value
        ' changing.
        ComStud.Prepare()
        For i = 0 To varDS.DPAnimals.Rows.Count - 1
            Row = varDS.DPAnimals.Rows(i)
            HasChild = True
            ComStud.Parameters(0).Value = Row("DBID")
            rd = ComStud.ExecuteReader
            Do While rd.Read
                Dim Row2 As DataRow
                Row2 = Row
                ' Entries are joined with ChrW(0) and quotes are stripped. For example, groups
                ' (A1, P1) and (B2, "") produce "A1 (P1)" & ChrW(0) & "B2", because HasChild marks
                ' the first entry, which gets no separator.
                Row2("Groups") = Row2("Groups") & IIf(HasChild, "", ChrW(0)) _
                                 & Replace(rd.GetString(0), "'", "") _
                                 & IIf(rd.GetString(1) <> "", " (" & Replace(rd.GetString(1), "'", "") & ")", "")
                HasChild = False
            Loop
            rd.Close()
        Next i

        ComStud.Connection.Close()

        Return varDS
    End Function

    ''' <summary>
    ''' Builds the 33 sheep trait definitions in display order. Each trait gets its labels,
    ''' decimals, the herd and breed averages and variance from BLUPSheep, and its graph scale from
    ''' BLUPScales2. Decimals and default averages depend on mvar_UseEBVIndexes, so the result
    ''' differs when GetAnimals has already changed it.
    ''' </summary>
    Public Function GetTraitDefs() As clDataProvider.TraitDef() Implements clDataProvider.GetTraitDefs
        Dim cn As New OleDbCommand("", GetNewCon)
        Dim j, i, k, l As Integer
        Dim varSort As Single
        Dim varFac As Double
        Dim aPre As String
        Dim aPost As String
        Dim bFillOnce As Boolean
        Dim aGrutto As Boolean
        Dim aSelMyBrd As Boolean
        Dim aToets As Boolean
        Dim aExp As Boolean
        Dim aKwal As Boolean
        Dim binval_rows_count As Object
        Dim hBlupUsed As Integer
        Dim varCat As Integer
        Dim vTraits() As clDataProvider.TraitDef = {}

        cn.CommandText = "SELECT Service_BLUP FROM Databanks WHERE ID=" & ActiveDB
        hBlupUsed = cn.ExecuteScalar
        ' Computed here and in GetAnimals but not read by the shown code.
        mvar_ARCBlup = (hBlupUsed = clGPCommonMain.Service_BLUPTypes.ARC) Or (hBlupUsed = clGPCommonMain.Service_BLUPTypes.NewZealand)

        k = 0
        aPost = ""
        ' ReDim 32 gives 33 slots (0..32), and k is always i-1.
        ReDim vTraits(32)
        For i = 1 To 33
            vTraits(k) = New clDataProvider.TraitDef

            ' Per-trait defaults: two decimals, variance fallback 0.01, graph factor 1 and no
            ' label suffix. Cases override only what differs.
            j = i
            varSort = 1.0#
            l = 2
            varFac = 0.01
            aPre = ""
            aGrutto = False
            aSelMyBrd = False
            aToets = False
            aExp = False
            aKwal = False
            bFillOnce = True

            ' i is the display position and j the t/a column number from GetAnimals. For example,
            ' i=11 maps to j=12 (ADG_POST) and i=26 to j=14 (EBVTWW), so trait 14 is shown near
            ' the end. j=23 and j above 34 are never used.
            Select Case i
                Case 1
                    j = 1
                    aPost = "BWDIR"
                    varCat = 1
                Case 2
                    j = 2
                    aPost = "BWMAT"
                    varCat = 1
                Case 3
                    j = 3
                    aPost = "W1DIR"
                    varCat = 1
                Case 4
                    j = 4
                    aPost = "W1MAT"
                    varCat = 1
                Case 5
                    j = 5
                    aPost = "W1CM"
                    varCat = 1
                Case 6
                    j = 6
                    aPost = "ADG_PW"
                    l = 1
                    varCat = 1
                Case 7
                    j = 7
                    aPost = "W2DIR"
                    varCat = 1
                Case 8
                    j = 8
                    aPost = "W2MAT"
                    varCat = 1
                Case 9
                    j = 9
                    aPost = "W2CM"
                    varCat = 1
                Case 10
                    j = 10
                    aPost = "W3DIR"
                    varCat = 2
                Case 11
                    j = 12
                    aPost = "ADG_POST"
                    l = 1
                    varCat = 1
                Case 12
                    j = 11
                    aPost = "W4DIR"
                    varCat = 1
                Case 13
                    j = 13
                    aPost = "SC"
                    varCat = 1
                Case 14
                    j = 15
                    aPost = "REV"
                    varCat = 1
                Case 15
                    j = 16
                    aPost = "REV_SIRE"
                    varCat = 1
                Case 16
                    j = 17
                    aPost = "REV_DAM"
                    varCat = 1
                    ' For breed IDs 213, 246 or 232 the label keys gain the suffix "_alt1".
                    If (BreedID = 213) Or (BreedID = 246) Or (BreedID = 232) Then
                        aPre = "_alt1"
                    End If
                Case 17
                    j = 18
                    aPost = "WBW"
                    varCat = 2
                Case 18
                    j = 19
                    aPost = "WCFW"
                    l = 3
                    varCat = 2
                Case 19
                    j = 20
                    aPost = "WFD"
                    varCat = 2
                Case 20
                    j = 21
                    aPost = "WSTPL"
                    varFac = 10
                    varSort = 10.0#
                    varCat = 2
                Case 21
                    j = 22
                    aPost = "WPLE"
                    varCat = 2
                Case 22
                    j = 24
                    aPost = "WOOL"
                    varCat = 2
                Case 23
                    j = 25
                    aPost = "WCFM"
                    varCat = 2
                Case 24
                    j = 26
                    aPost = "WREV"
                    varCat = 2
                Case 25
                    j = 27
                    aPost = "WREV_REP"
                    varCat = 2
                Case 26
                    j = 14
                    aPost = "EBVTWW"
                    l = 3
                    varCat = 3
                Case 27
                    j = 28
                    aPost = "AFL"
                    varCat = 3
                Case 28
                    j = 29
                    aPost = "ILP"
                    varCat = 3
                Case 29
                    j = 30
                    aPost = "NLW"
                    l = 0
                    varCat = 3
                Case 30
                    j = 31
                    aPost = "VGI"
                    l = 0
                    varCat = 3
                Case 31
                    j = 32
                    aPost = "NGI"
                    l = 0
                    varCat = 3
                Case 32
                    j = 33
                    aPost = "ORI"
                    l = 0
                    varCat = 3
                Case 33
                    j = 34
                    aPost = "LMI"
                    l = 0
                    varCat = 3
                    If (BreedID = 213) Or (BreedID = 246) Then
                        aPre = "_alt1"
                    ElseIf BreedID = 232 Then
                        aPre = "_alt2"
                    End If
            End Select

            ' Labels come from varGPMain string keys built from j and the suffix. For example,
            ' j=17 with "_alt1" gives the keys "tshp_17_alt1" and "tshpa_17_alt1".
            vTraits(k).Name = varGPMain("tshp_" & j & aPre)
            vTraits(k).Code = varGPMain("tshpa_" & j & aPre)
            ' In index mode every trait shows whole numbers; otherwise l applies. For example, NLW
            ' shows 0 decimals and WCFW shows 3.
            vTraits(k).Decimals = IIf(mvar_UseEBVIndexes, 0, l)
            vTraits(k).DBFieldPos = j
            vTraits(k).ViewPos = k + 1
            vTraits(k).Visible = True

            ' aPost names the BLUPSheep column. Context 1 gives the herd average, 2 the breed
            ' average and 3 the variance, each filtered by this databank's ID.
            Dim aSQL As String = "SELECT " & aPost & " FROM BLUPSheep WHERE DBID=" & ActiveDB & " AND Context="
            cn.CommandText = aSQL & "1"
            binval_rows_count = cn.ExecuteScalar
            vTraits(k).HasHerdAvg = Not (binval_rows_count Is Nothing)
            ' With no row the average is flagged as missing and defaults to 100 in index mode,
            ' otherwise 0.
            vTraits(k).HerdAvg = IIf(binval_rows_count Is Nothing, IIf(mvar_UseEBVIndexes, 100, 0), binval_rows_count)
            cn.CommandText = aSQL & "2"
            binval_rows_count = cn.ExecuteScalar
            vTraits(k).HasBreedAvg = Not (binval_rows_count Is Nothing)
            vTraits(k).BreedAvg = IIf(binval_rows_count Is Nothing, IIf(mvar_UseEBVIndexes, 100, 0), binval_rows_count)
            cn.CommandText = aSQL & "3"
            binval_rows_count = cn.ExecuteScalar
            ' A missing or zero variance falls back to varFac. For example, WSTPL with no
            ' context-3 row gets 10, and every other trait gets 0.01.
            vTraits(k).BreedVar = IIf(binval_rows_count Is Nothing, varFac, binval_rows_count)
            vTraits(k).BreedVar = IIf(vTraits(k).BreedVar <> 0, vTraits(k).BreedVar, varFac)

            ' The scale is looked up by j. With no row, WSTPL defaults to 10 and the others to 1.
            cn.CommandText = "SELECT TOP 1 Scale FROM BLUPScales2 WHERE Context=2 AND BlupID=" & j
            binval_rows_count = cn.ExecuteScalar
            vTraits(k).GraphFactor = IIf(binval_rows_count Is Nothing, varSort, binval_rows_count)

            ' Categories 1, 2 and 3 are looked up as "shpcat_1" to "shpcat_3".
            vTraits(k).Category = varGPMain("shpcat_" & varCat)

            ' The a-flags are reset and never changed, so every trait gets D1 to D5 False and D6
            ' True.
            vTraits(k).D1 = aGrutto
            vTraits(k).D2 = aSelMyBrd
            vTraits(k).D3 = aToets
            vTraits(k).D4 = aExp
            vTraits(k).D5 = aKwal
            vTraits(k).D6 = bFillOnce

            k = k + 1
        Next i

        cn.Connection.Close()

        Return vTraits
    End Function
#End Region

    ''' <summary>
    ''' Collects each selected animal with its dam and sire, then opens the frmMoveToGroup form from
    ''' BBCommon.dll as a modal child of the given form. Any failure, including loading the
    ''' assembly, is reported in a message box, and the connection is closed in every case.
    ''' </summary>
    Public Sub ShowGroupMove(ByRef form As System.Windows.Forms.Form, ByRef Anis As ArrayList) Implements clDataProvider.ShowGroupMove
        Dim ComStud As OleDbCommand = Nothing
        Try
            Dim i, j, k As Integer
            Dim Animals As New ArrayList
            ComStud = New OleDbCommand("", GetNewCon)
            Dim rd As OleDbDataReader
            Dim asm As System.Reflection.Assembly
            Dim plugInForm As System.Windows.Forms.Form
            Dim Args() As Object

            For i = 0 To Anis.Count - 1
                j = -1
                k = -1
                ' Dam and sire stay -1 when the animal ID is not in StudData.
                ComStud.CommandText = "SELECT DamFarmCode, SireFarmCode From StudData WHERE ID=" & Anis(i)
                rd = ComStud.ExecuteReader
                If rd.Read Then
                    j = rd.GetInt32(0)
                    k = rd.GetInt32(1)
                End If
                rd.Close()
                Animals.Add(New Object() {Anis(i), j, k})
            Next

            ' The directory is concatenated directly, so m_WelnenorProgDir must end with a path
            ' separator.
            asm = System.Reflection.Assembly.LoadFile(m_WelnenorProgDir & "BBCommon.dll")

            Args = New Object() {varBPMain, Animals, False, False, Nothing}
            ' The argument array must match a frmMoveToGroup constructor. Each entry in Animals is
            ' {animal ID, dam, sire}.
            plugInForm = asm.CreateInstance("BBCommon.frmMoveToGroup", True, Reflection.BindingFlags.CreateInstance, Nothing, Args, Nothing, Nothing)

            plugInForm.ShowDialog(form)
            plugInForm.Dispose()

        Catch ex As Exception
            MsgBox("Unable to initiate DorriFen Group Move Window" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Error!")
        Finally
            If ComStud IsNot Nothing Then ComStud.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads calving seasons (PrimaryGroup -100) for this databank or for all databanks (Databank
    ''' -1). ActiveDB=-1 matches every row. Rows are sorted by InUse, then Code descending, YearVal
    ''' and ID.
    ''' </summary>
    Public Sub LoadQuickCalvingSeasons(ByRef ds As dsLists) Implements clDataProvider.LoadQuickCalvingSeasons
        Dim comStud As New OleDbCommand("SELECT CanDelete, Code, Description, ID, Name, PrimaryGroup, YearVal, StartDate, EndDate FROM GroupsSecondary WHERE ((" & ActiveDB & " = -1 OR Databank=-1 OR Databank= " & ActiveDB & ") AND (PrimaryGroup = -100)) ORDER BY InUse ASC, Code DESC, YearVal, ID", GetNewCon)
        varGPMain.LoadDataset(ds, comStud, 0, True, True, "")
    End Sub

    ''' <summary>
    ''' Writes the chosen sire and three candidate bulls onto each dam's StudDataExtra row inside
    ''' one transaction. Registration numbers are resolved to IDs where no ID is set, and the
    ''' resolved IDs are written back into Choices. It returns True only after a commit; on any
    ''' error it rolls back and returns False.
    ''' </summary>
    Public Function PostChoices(ByRef Choices As dsChoices, ByVal DelExistingChoices As Boolean, ByVal DoNotPostForPregAnimals As Boolean) As Boolean Implements clDataProvider.PostChoices
        Dim ComAccess As New OleDbCommand("", GetNewCon)
        Dim TransComAccess As OleDbTransaction = Nothing
        Dim i As Integer
        Dim tVal As Object
        Dim Row As DataRow

        PostChoices = False

        Try
            'Saving Changes
            TransComAccess = ComAccess.Connection.BeginTransaction
            ComAccess.Transaction = TransComAccess
            If DelExistingChoices Then
                ' Clears every dam in the databank to -1 first, so dams not in Choices end up with
                ' no choice.
                ComAccess.CommandText = "UPDATE StudDataExtra E, StudData S SET E.GPBull1=-1, E.GPBull2=-1, E.GPBull3=-1, E.GPChoice=-1 WHERE E.Animal=S.ID AND S.Databank=" & ActiveDB
                ComAccess.ExecuteNonQuery()
            End If

            For i = 0 To Choices.dsBullChoices.Rows.Count - 1
                Row = Choices.dsBullChoices.Rows(i)
                ' -1 means no ID is known. The registration is then compared numerically through
                ' Val, so "1234" and "1234A" both match a male whose RegNumber starts with 1234.
                ' With no match the value stays -1.
                If (Row("Choice") = -1) And (Val(Row("ChoiceReg")) > 0) Then
                    ComAccess.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(Row("ChoiceReg"))
                    tVal = ComAccess.ExecuteScalar
                    Row("Choice") = IIf((tVal Is Nothing) Or (IsDBNull(tVal)), -1, tVal)
                End If
                If (Row("Bull1") = -1) And (Val(Row("Bull1Reg")) > 0) Then
                    ComAccess.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(Row("Bull1Reg"))
                    tVal = ComAccess.ExecuteScalar
                    Row("Bull1") = IIf((tVal Is Nothing) Or (IsDBNull(tVal)), -1, tVal)
                End If
                If (Row("Bull2") = -1) And (Val(Row("Bull2Reg")) > 0) Then
                    ComAccess.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(Row("Bull2Reg"))
                    tVal = ComAccess.ExecuteScalar
                    Row("Bull2") = IIf((tVal Is Nothing) Or (IsDBNull(tVal)), -1, tVal)
                End If
                If (Row("Bull3") = -1) And (Val(Row("Bull3Reg")) > 0) Then
                    ComAccess.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(Row("Bull3Reg"))
                    tVal = ComAccess.ExecuteScalar
                    Row("Bull3") = IIf((tVal Is Nothing) Or (IsDBNull(tVal)), -1, tVal)
                End If
                ' A dam matches by ID or by registration number. The Val(S.RegNumber)>0 test stops
                ' a DamReg of 0 from matching every animal without a numeric registration.
                ComAccess.CommandText = "UPDATE StudDataExtra E, StudData S, StudDataCalced C SET E.GPBull1=" _
                              & Row("Bull1") & ", E.GPBull2=" _
                              & Row("Bull2") & ", E.GPBull3=" _
                              & Row("Bull3") & ", E.GPChoice=" _
                              & Row("Choice") & " WHERE E.Animal=S.ID AND E.Animal=C.Animal" _
                              & IIf(DoNotPostForPregAnimals, " AND C.Pregnant=False", "") _
                              & " AND (E.Animal=" & Row("Dam") _
                              & " OR (Val(S.RegNumber)>0 AND Val(S.RegNumber)=" & Val(Row("DamReg")) & "))"
                ComAccess.ExecuteNonQuery()
            Next
            TransComAccess.Commit()
            PostChoices = True
            varGPMain.ShowMessage(MessageTypes.ActionSuccessfull, Nothing)
        Catch ex As Exception
            varGPMain.ShowError(ex)
            ' A failed rollback is ignored so the error already shown stays the only message.
            Try
                TransComAccess.Rollback()
            Catch
            End Try
            ComAccess.Connection.Close()
            Return False
        End Try
        ComAccess.Connection.Close()
    End Function

    ''' <summary>
    ''' Builds insemination rows in varBPIns from the matings marked Post, then saves them through
    ''' varBPMating.SaveDS on this method's connection. SetObjRef slots 0 and 1 must be filled
    ''' first. Any error is shown and the method returns False.
    ''' </summary>
    Public Function PostMatings(ByRef Matings As dsMatings, ByVal ExcludePregAnis As Boolean) As Boolean Implements clDataProvider.PostMatings
        Dim BCon As OleDbConnection = GetNewCon()
        Dim BCom As New OleDbCommand("", BCon)
        Dim i As Integer
        Dim Row As DataRow
        Dim Row2 As DataRow
        Dim tVal As Object
        Dim tExec As Boolean

        PostMatings = False

        Try
            ' Cleared first so only this call's matings are saved.
            varBPIns.Clear()

            For i = 0 To Matings.dsDPMatings.Rows.Count - 1
                Row = Matings.dsDPMatings.Rows(i)
                If (Row.RowState <> DataRowState.Deleted) Then
                    If (Row("Post") = True) Then
                        tExec = True
                        ' When pregnant animals are excluded, a cow whose StudDataCalced.Pregnant
                        ' is True is skipped.
                        If (ExcludePregAnis) Then
                            BCom.CommandText = "SELECT Pregnant FROM StudDataCalced WHERE Animal=" & Row("Cow")
                            tExec = Not BCom.ExecuteScalar
                        End If

                        If tExec Then
                            If (Row("Bull") = -1) And (Val(Row("BullReg")) > 0) Then
                                BCom.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(Row("BullReg"))
                                tVal = BCom.ExecuteScalar
                                Row("Bull") = IIf((tVal Is Nothing) Or (IsDBNull(tVal)), -1, tVal)
                            End If

                            ' Only matings with a resolved bull are saved; an unresolved
                            ' registration leaves Bull at -1 and the row is dropped.
                            If (Row("Bull") > 0) Then
                                Row2 = varBPIns.Tables(0).NewRow
                                ' Negates the ID that NewRow assigned to the new row.
                                Row2("ID") = -Row2("ID")
                                Row2("Animal") = Row("Cow")
                                Row2("Bull") = Row("Bull")
                                Row2("InsemType") = Row("MatingType")
                                Row2("CalfSeason") = Row("CalvingSeason")
                                Row2("DateIn") = Row("DateIn")
                                Row2("DateOut") = Row("DateOut")

                                varBPIns.Tables(0).Rows.Add(Row2)
                            End If
                        End If
                    End If
                End If

            Next
            Call varBPMating.SaveDS(varBPIns, BCon)

            Call varGPMain.ShowMessage(MessageTypes.ActionSuccessfull, Nothing)
            PostMatings = True
        Catch ex As Exception
            varGPMain.ShowError(ex)
        End Try
        BCon.Close()
    End Function

    ''' <summary>
    ''' The value is stored in a String field and converted back with CInt on read.
    ''' </summary>
    Public Property MailType() As Integer Implements clDataProvider.MailType
        Get
            MailType = CInt(m_MailType)
        End Get
        Set(value As Integer)
            m_MailType = value
        End Set
    End Property

    Public Property SendMailDirect() As Boolean Implements clDataProvider.SendMailDirect
        Get
            SendMailDirect = m_MailDirect
        End Get
        Set(value As Boolean)
            m_MailDirect = value
        End Set
    End Property

    Public Property ShowMailSuccess() As Boolean Implements clDataProvider.ShowMailSuccess
        Get
            ShowMailSuccess = m_MailSuccess
        End Get
        Set(value As Boolean)
            m_MailSuccess = value
        End Set
    End Property

    Public ReadOnly Property MyEMailAddr() As String Implements clDataProvider.MyEMailAddr
        Get
            MyEMailAddr = m_MailFrom
        End Get
    End Property

    Public ReadOnly Property SMTPSettings() As SMPTDetails Implements clDataProvider.SMTPSettings
        Get
            SMTPSettings = m_SMTP
        End Get
    End Property

    ''' <summary>
    ''' Returns {cattle term, sheep term} pairs for English or Afrikaans; any other language gives
    ''' an empty list. Longer terms come before the shorter ones they contain, such as "Calf Season"
    ''' before "Calf", so pairs applied in list order replace whole phrases first.
    ''' </summary>
    Public Function GetSpecieStrings(lang As clGPCommonMain.LangTypes) As ArrayList Implements clDataProvider.GetSpecieStrings
        Dim Lst As New ArrayList

        If lang = LangTypes.English Then
            Lst.Add(New String() {"Bull Calf", "Lamb"})
            Lst.Add(New String() {"Breeding Bull", "Breeding Ram"})
            Lst.Add(New String() {"Bulls", "Rams"})
            Lst.Add(New String() {"bulls", "rams"})
            Lst.Add(New String() {"bull", "ram"})
            Lst.Add(New String() {"Bull(s)", "Ram(s)"})
            Lst.Add(New String() {"Bull", "Ram"})
            Lst.Add(New String() {"MS~", "MR"})
            Lst.Add(New String() {" PMR", " PMS"})
            Lst.Add(New String() {"ICP", "ILP"})
            Lst.Add(New String() {"AFC", "AFL"})
            Lst.Add(New String() {"DSLC", "DSLL"})
            Lst.Add(New String() {"cow", "ewe"})
            Lst.Add(New String() {"Cow", "Ewe"})
            Lst.Add(New String() {"Cows", "Ewes"})
            Lst.Add(New String() {"Heifer", "Lamb"})
            Lst.Add(New String() {"heifer", "lamb"})
            Lst.Add(New String() {"calvings", "lambings"})
            Lst.Add(New String() {"calving", "lambing"})
            Lst.Add(New String() {"Calving", "Lambing"})
            Lst.Add(New String() {"Calves", "Lambs"})
            Lst.Add(New String() {"calves", "lambs"})
            Lst.Add(New String() {"Calved", "Lambed"})
            Lst.Add(New String() {"Calf(ves)", "Lamb(s)"})
            Lst.Add(New String() {"calf(ves)", "lamb(s)"})
            Lst.Add(New String() {"Calf Season", "Lambing Season"})
            Lst.Add(New String() {"Calf Date", "Lambing Date"})
            Lst.Add(New String() {"Calf", "Lamb"})
            Lst.Add(New String() {"calf", "lamb"})
        ElseIf lang = LangTypes.Afrikaans Then
            Lst.Add(New String() {"Bulkalf", "Ramlam"})
            Lst.Add(New String() {"Teelbul", "Teelram"})
            Lst.Add(New String() {"Bulle", "Ramme"})
            Lst.Add(New String() {"bulle", "ramme"})
            Lst.Add(New String() {"bul~", "ram"})
            Lst.Add(New String() {"Bul(le)", "Ram(me)"})
            Lst.Add(New String() {"Bul", "Ram"})
            Lst.Add(New String() {"MB~", "MR"})
            Lst.Add(New String() {"TKP", "ILP"})
            Lst.Add(New String() {"Tussenkalf", "Interlam"})
            Lst.Add(New String() {"OEK~", "OEL"})
            Lst.Add(New String() {"DSLK", "DSLL"})
            Lst.Add(New String() {"Verse en Koeie", "Jong Ooie en Ooie"})
            Lst.Add(New String() {"Koeie", "Ooie"})
            Lst.Add(New String() {"koei", "ooi"})
            Lst.Add(New String() {"Koei", "Ooi"})
            Lst.Add(New String() {"Verskalf", "Ooilam"})
            Lst.Add(New String() {"Verse", "Lammers"})
            Lst.Add(New String() {"Vers~", "Ooilam"})
            Lst.Add(New String() {"vers~", "jong ooi"})
            Lst.Add(New String() {"kalwings", "lammings"})
            Lst.Add(New String() {"kalwing", "lamming"})
            Lst.Add(New String() {"kalfdatum", "Lamdatum"})
            Lst.Add(New String() {"Kalwings", "Lammings"})
            Lst.Add(New String() {"Kalwing", "Lamming"})
            Lst.Add(New String() {"Kalfdatum", "Lamdatum"})
            Lst.Add(New String() {"Kalfdat", "Lamdat"})
            Lst.Add(New String() {"Kalfseisoen", "Lamseisoen"})
            Lst.Add(New String() {"kalfperiode", "lamperiode"})
            Lst.Add(New String() {"Gekalf", "Gelam"})
            Lst.Add(New String() {"kalf", "lam"})
            Lst.Add(New String() {"Kalf", "Lam"})
            Lst.Add(New String() {"Kalwers", "Lammers"})
            Lst.Add(New String() {"kalwers", "lammers"})
            Lst.Add(New String() {"Kalwer(s)", "Lam(mers)"})
            Lst.Add(New String() {"Ooilae", "Verslae"})
            Lst.Add(New String() {"Ooilag", "Verslag"})
            Lst.Add(New String() {"Ooitek", "Verstek"})
            Lst.Add(New String() {"Ooikeie", "Verskeie"})
            Lst.Add(New String() {"lammersker", "verseker"})
            Lst.Add(New String() {"Lammersker", "Verseker"})
        End If

        Return Lst
    End Function

End Class
