' Implements clDataProvider over an OLE DB database file for one databank. The constructor only
' builds the connection string, and Init must run next to read the databank and mail settings and
' to find or register the matching herd through varGPMain. GetAnimals loads the herd with its
' breeding values, one generation of outside parents and the group codes. GetTraitDefs describes
' the trait columns that query fills, and both methods recompute mvar_ARCBlup from Service_BLUP.
' PostChoices and PostMatings write results back; PostMatings and ShowGroupMove also use objects
' passed in by SetObjRef.
#Region " Imports "

Imports System.Data.OleDb
Imports SimpleMAPI.MAPI
Imports System.Runtime.InteropServices 'required to interact with Win's API

#End Region

Public Class clDorriFenBEEFDataProvider
    Implements clDataProvider

    ''' <summary>
    ''' Opens a new connection from conString on every call, so the constructor must have run first;
    ''' the caller owns the returned open connection.
    ''' </summary>
    Private Function GetNewCon() As OleDbConnection
        Dim con As OleDbConnection

        con = New OleDbConnection(conString)
        con.Open()

        Return con
    End Function

#Region " Initialize "
    ''' <summary>
    ''' Filled through SetObjRef slot 2 and passed as the first constructor argument of the group
    ''' move form in ShowGroupMove.
    ''' </summary>
    Private varBPMain As Object
    ''' <summary>
    ''' Filled through SetObjRef slot 0; PostMatings calls its SaveDS late-bound, so it must be set
    ''' before matings are posted.
    ''' </summary>
    Private varBPMating As Object
    ''' <summary>
    ''' Filled through SetObjRef slot 1; PostMatings clears it and adds rows to its first table,
    ''' which therefore needs ID, Animal, Bull, InsemType, CalfSeason, DateIn and DateOut columns.
    ''' </summary>
    Private varBPIns As DataSet
    ''' <summary>
    ''' Stays True until Init finds an existing herd record or takes the debug herd path.
    ''' </summary>
    Private newHerd As Boolean = True
    ''' <summary>
    ''' Set only by GetAnimals, from the owner dialog's empty herd checkbox, and exposed as
    ''' EmptyBeforeSync.
    ''' </summary>
    Private emptyHerd As Boolean = False
    ''' <summary>
    ''' True when the databank's Service_BLUP is 0, -85000 or -86000. It is recomputed by each
    ''' GetAnimals and GetTraitDefs call and starts as True, which picks the column layout, the
    ''' trait list and SubType.
    ''' </summary>
    Private mvar_ARCBlup As Boolean = True
    ''' <summary>
    ''' Read from the herd record in Init and overwritten by the dialog choice in GetAnimals;
    ''' GetTraitDefs uses it to choose index columns over BV columns.
    ''' </summary>
    Private mvar_UseEBVIndexes As Boolean = False
    ''' <summary>
    ''' Herd ID in the varGPMain database; it is set by Init and returned by GetHerdID.
    ''' </summary>
    Private mvar_HerdID As Integer
    ''' <summary>
    ''' Databank ID from the constructor, embedded as text in most queries; -1 widens the animal and
    ''' calving season filters to every databank.
    ''' </summary>
    Private ActiveDB As Integer
    ''' <summary>
    ''' Built once by the constructor; GetNewCon opens every connection from it.
    ''' </summary>
    Private conString As String
    ''' <summary>
    ''' Prefixed directly to BBCommon.dll in ShowGroupMove, so it must end with a path separator.
    ''' </summary>
    Private m_WelnenorProgDir As String

    ''' <summary>
    ''' Held as a String but exposed as an Integer by MailType: 0, or 1 for SMTP and 2 for Outlook
    ''' as chosen in Init.
    ''' </summary>
    Private m_MailType As String
    ''' <summary>
    ''' The contact person's e-mail from Init; it stays Nothing when the databank query returns no
    ''' row.
    ''' </summary>
    Private m_MailFrom As String
    Private m_MailDirect As Boolean
    Private m_MailSuccess As Boolean
    ''' <summary>
    ''' Filled field by field from BBSysInfo in Init and returned unchanged by SMTPSettings.
    ''' </summary>
    Private m_SMTP As clDataProvider.SMPTDetails = Nothing


    'Constructor to begin initialize of the object
    Public Sub New(ByVal WelnenorProgDir As String, ByVal DBFile As String, ByVal DBPassWord As String, ByVal DatabankID As Integer)
        ' The ACE provider is chosen in a 64-bit process because the Jet 4.0 provider is available
        ' only to 32-bit processes; both open an engine type 5 database with the given file and
        ' password.
        conString = "Provider=" & IIf(Environment.Is64BitProcess, "Microsoft.ACE.OLEDB.12.0", "Microsoft.Jet.OLEDB.4.0") & ";" & _
                    "Password='';User ID=Admin;Data Source=" & DBFile & "; " & _
                    "Mode=ReadWrite;Extended Properties='';Jet OLEDB:System database='';" & _
                    "Jet OLEDB:Registry Path='';Jet OLEDB:Database Password='" & DBPassWord & "';" & _
                    "Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;" & _
                    "Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;" & _
                    "Jet OLEDB:New Database Password='';Jet OLEDB:Create System Database=False;" & _
                    "Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;" & _
                    "Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"

        ActiveDB = DatabankID
        m_WelnenorProgDir = WelnenorProgDir

        ' These mail defaults stand until Init reads the stored settings; the Integer 0 is stored
        ' here as the String 0.
        m_MailType = 0
        m_MailDirect = False
        m_MailSuccess = True
    End Sub

    'INIT the data provider (complete object creation after datasets are loaded)
    Public Sub Init() Implements clDataProvider.Init
        ' Init must be called once after the constructor and before GetHerdID, IsNewHerd or the
        ' mail properties are relied on. It uses two connections: dbCmd on this provider's
        ' database and gpCmd on the herd database.
        Dim strDBID As String
        Dim DBTitle As String = ""
        Dim dbCmd As OleDbCommand = New OleDbCommand("", GetNewCon)
        ' gpCmd runs against the connection that varGPMain.GetNewCon returns, which is where the
        ' Herds table is queried and written.
        Dim gpCmd As OleDbCommand = New OleDbCommand("", varGPMain.GetNewCon)
        Dim herdID As Object
        Dim emptyHerd As Boolean
        Dim reader As OleDbDataReader
        Dim trans As OleDbTransaction

        'Get the unique DB key
        dbCmd.CommandText = "SELECT DBID FROM BBSysInfo WHERE ID=1"
        ' This key identifies this database in the Herds table, together with SourceType and the
        ' databank ID.
        strDBID = dbCmd.ExecuteScalar()

        'Get the databank details
        dbCmd.CommandText = "SELECT D.Name, D.Stud_Mail_Direct, D.Stud_Show_Mail_Success, E.EMail FROM Databanks D, Employees E WHERE D.ID=" _
                            & ActiveDB & " AND D.Stud_Contact_Person = E.ID"
        ' Joins the databank to its contact employee. When no row matches, DBTitle stays empty and
        ' the mail flags keep the constructor defaults.
        reader = dbCmd.ExecuteReader
        If reader.Read Then
            DBTitle = reader.GetString(0)
            m_MailDirect = reader.GetBoolean(1)
            m_MailSuccess = reader.GetBoolean(2)
            m_MailFrom = reader.GetString(3)
        End If
        reader.Close()

        'Get the Main BeefPro E-Mail settings
        Try
            ' Any failure while reading these settings, such as a null met by a typed Get call, is
            ' caught, which keeps whatever values were read so far.
            dbCmd.CommandText = "SELECT Use_MAPI_Mail, Use_SMTP_Mail, Use_Outlook_Mail, " & _
                                " SMTP_Host, SMTP_Port, SMTP_UserName, SMTP_UserPW, SMTP_UseSSL, SMTP_CC FROM BBSysInfo WHERE ID=1"
            reader = dbCmd.ExecuteReader

            If reader.Read Then
                ' Column 0 (MAPI) is never read: SMTP wins over Outlook and 0 is the fallback. For
                ' example, SMTP False and Outlook True gives 2.
                m_MailType = IIf(reader.GetBoolean(1), 1, IIf(reader.GetBoolean(2), 2, 0))

                m_SMTP.Host = reader.GetString(3)
                m_SMTP.Port = reader.GetInt32(4)
                m_SMTP.UserName = reader.GetString(5)
                m_SMTP.UserPW = reader.GetString(6)
                m_SMTP.UseSSL = reader.GetBoolean(7)
                m_SMTP.CC = reader.GetString(8)
            End If
            reader.Close()
        Catch ex As Exception
            ' The reader must be closed, because dbCmd runs another query on the same connection
            ' further down.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try

        'Is the debug herd active
        If varGPMain.Admin_Debugging Then
            ' The debug path skips the Herds lookup and insert and treats herd 8 as an existing
            ' herd.
            newHerd = False
            mvar_HerdID = 8
        Else
            'Get the GPHerdID or save it if needed
            trans = gpCmd.Connection.BeginTransaction
            ' Every command on a connection with an open transaction must carry that transaction,
            ' or OLE DB refuses to execute it.
            gpCmd.Transaction = trans
            ' selGID, and later selName and syncDate, are unknown names that the database treats
            ' as parameters. OLE DB binds them by position, so the order of the Parameters
            ' collection must match their order in the SQL text.
            gpCmd.CommandText = "SELECT ID FROM Herds WHERE SourceType=" & varGPMain.SourceType & " AND DBGID=selGID AND HerdDBID=" & ActiveDB
            gpCmd.Parameters.Add("selGID", OleDbType.VarChar).Value = strDBID
            herdID = gpCmd.ExecuteScalar()
            ' ExecuteScalar returns Nothing when no herd row exists, and that marks the herd as
            ' new.
            newHerd = (herdID Is Nothing)
            If herdID Is Nothing Then
                dbCmd.CommandText = "SELECT Service_BLUP FROM Databanks WHERE ID=" & ActiveDB
                ' herdID briefly holds Service_BLUP until the new herd's ID is read.
                herdID = dbCmd.ExecuteScalar
                ' This is the same Service_BLUP test as for mvar_ARCBlup: 0, -85000 or -86000
                ' gives True.
                emptyHerd = (herdID = 0 Or herdID = -85000 Or herdID = -86000)
                ' The Boolean is concatenated as True or False into the UseEBVIndexes column. So a
                ' new herd with Service_BLUP 0 starts with EBV indexes on, and one with
                ' Service_BLUP 5 starts with them off.
                gpCmd.CommandText = "INSERT INTO Herds(SourceType, DBGID, Name, HerdDBID, LastSync, UseEBVIndexes) VALUES(" & varGPMain.SourceType & _
                                    ",selGID,selName," & ActiveDB & ",syncDate," & emptyHerd & ")"
                gpCmd.Parameters.Add("selName", OleDbType.VarChar).Value = DBTitle
                gpCmd.Parameters.Add("syncDate", OleDbType.DBDate).Value = Date.Today
                gpCmd.ExecuteNonQuery()
                ' @@IDENTITY returns the last identity created on this connection, which is the
                ' herd row just inserted.
                gpCmd.CommandText = "SELECT @@IDENTITY"
                herdID = gpCmd.ExecuteScalar()
            End If
            trans.Commit()
            ' CInt accepts either the existing herd ID or the new identity value.
            mvar_HerdID = CInt(herdID)
        End If

        'Get the EBV useage of this herd
        gpCmd.CommandText = "SELECT UseEBVIndexes FROM Herds WHERE ID=" & GetHerdID
        ' GetHerdID must already hold the final ID, so this read comes after both branches; the
        ' result is converted implicitly to Boolean.
        mvar_UseEBVIndexes = gpCmd.ExecuteScalar
        gpCmd.Connection.Close()

        dbCmd.Connection.Close()
    End Sub

    Public ReadOnly Property SubType() As Integer Implements clDataProvider.SubType
        Get
            ' Returns 0 for the ARC layout and 1 for the other; before GetAnimals or GetTraitDefs
            ' runs this is 0, because mvar_ARCBlup starts as True.
            Return IIf(mvar_ARCBlup, 0, 1)
        End Get
    End Property

    Public ReadOnly Property GetDBID() As Integer Implements clDataProvider.GetDBID
        Get
            Return ActiveDB
        End Get
    End Property

    Public ReadOnly Property IsBeef() As Boolean Implements clDataProvider.IsBeef
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property IsSheep() As Boolean Implements clDataProvider.IsSheep
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property IsNewHerd() As Boolean Implements clDataProvider.IsNewHerd
        'Return if this is a new herd for the current session
        Get
            ' True only when Init inserted a new herd record; False on the debug path.
            Return newHerd
        End Get
    End Property

    Public ReadOnly Property EmptyBeforeSync() As Boolean Implements clDataProvider.EmptyBeforeSync
        'Return if this is a empty herd that requires sync before use
        Get
            ' The field is written only in GetAnimals, so this is False until GetAnimals has run.
            Return emptyHerd
        End Get
    End Property

    Public ReadOnly Property ShowTraitHelp() As Boolean Implements clDataProvider.ShowTraitHelp
        Get
            ' Trait help applies only to ARC herds that show raw BVs rather than index values.
            Return mvar_ARCBlup And Not mvar_UseEBVIndexes
        End Get
    End Property

    Public ReadOnly Property VarAvailable() As Boolean Implements clDataProvider.VarAvailable
        'Does this herd have BV varianced applicable?
        Get
            ' Uses the same flag as SubType, so variances are offered only for the ARC layout.
            Return mvar_ARCBlup
        End Get
    End Property

    Public ReadOnly Property UseEBVIndexes() As Boolean Implements clDataProvider.UseEBVIndexes

        Get
            'set to true when EBM Indexes should be user (Beef only at this stage)
            Return mvar_UseEBVIndexes
        End Get
    End Property

    Public ReadOnly Property HasGroupMove() As Boolean Implements clDataProvider.HasGroupMove
        'Does the provider allow group moving?
        Get
            Return True
        End Get
    End Property
#End Region

    Public ReadOnly Property GetHerdID() As Integer Implements clDataProvider.GetHerdID
        'Return the active herd ID
        Get
            Return mvar_HerdID
        End Get
    End Property

    Public Sub SetObjRef(ByVal num As Integer, ByRef obj As Object) Implements clDataProvider.SetObjRef
        'Used for BeefPro Only at this stage (temp when everything is rewriten the BP can be switched to new dataproviders)
        Select Case num
            ' Slots 0, 1 and 2 fill varBPMating, varBPIns and varBPMain, and any other num is
            ' ignored; slot 1 must receive a DataSet, since that field is typed.
            Case 0 : varBPMating = obj
            Case 1 : varBPIns = obj
            Case 2 : varBPMain = obj
        End Select
    End Sub

#Region " GetAnimals "

    Public Function GetAnimals() As dsDPAnimals Implements clDataProvider.GetAnimals

#Region " Define variables "
        ' Result dataset. Its DPAnimals table receives the herd rows first, then the appended
        ' parent rows, and last the Groups text.
        Dim ds As New dsDPAnimals
        Dim Cmd As OleDbCommand = New OleDbCommand("", GetNewCon)
        Dim Reader As OleDbDataReader
        Dim Sql As String
        Dim NotActiveDam As String = ""
        Dim Dummy As Integer
        Dim i As Integer
        Dim ParentID As Integer
        Dim RowsBefore As Integer
        ' Maps each loaded animal ID to an Integer array of its dam and sire IDs, which both
        ' removes duplicates and stops repeated parent lookups.
        Dim AniList As New SortedList
        Dim NewRow As DataRow
#End Region

#Region " Pre Syncing checks and select the ARC parameters to use "
        Cmd.CommandText = "SELECT Service_BLUP FROM Databanks WHERE ID=" & ActiveDB
        Dummy = Cmd.ExecuteScalar
        ' Recomputed here so that a changed Service_BLUP is picked up before the dialog and the
        ' query layout are chosen.
        mvar_ARCBlup = (Dummy = 0 Or Dummy = -85000 Or Dummy = -86000)

        'Start the BPOwnerForm
        Dim frm As New xfrmDorriFenOwner(Cmd, mvar_ARCBlup)
        ' The dialog receives the open command and the ARC flag; its owner, EBV index and empty
        ' herd controls are read after it closes.
        frm.ShowDialog()
        ' Index columns are used only when the checkbox was both enabled and checked.
        mvar_UseEBVIndexes = frm.xchkUseEBVIndexes.Enabled And frm.xchkUseEBVIndexes.Checked

        NotActiveDam = ""
#End Region

        ' Both branches build SQL ending in WHERE so that a filter can be appended. Each row gets
        ' trait columns tN and accuracy columns aN by position, which GetTraitDefs' DBFieldPos
        ' values refer to. OwnerAnimal is True when the chosen owner is the animal's owner or
        ' breeder.
        If mvar_ARCBlup Then
            ' ARC layout: explicit joins against BLUBValues, with genomic results as outer joins
            ' so animals without genomic data are kept. Index columns (suffix i) or BV columns
            ' fill t1 to t45, and t46 to t50 are 0.
            Sql = "SELECT SL.AnimalAlive AS Active, S.Birthdate, S.InsemBull As BreedingBull, CS.Code AS CalvingSeason, S.DamFarmCode As DamID, S.ID AS DBID, " & _
                        "'' AS GroupCode, S.FarmCode AS IDnr, S.InbreedPers AS Inbreed ,B.INKOEFF AS BLUBInbreed, S.Male, C.CalfAmount AS NumCalves, " & _
                        "(SE.OwnerID = " & frm.xluOwner.EditValue & " OR SE.BreederID=" & frm.xluOwner.EditValue & ") " & _
                        " AS OwnerAnimal, C.Pregnant, Sec.Name As PriSection, S.RegNumber, SL.Code As Status, SubSec.Name As SubSection, S.SireFarmCode as SireID, " & _
                        IIf(mvar_UseEBVIndexes, _
                            "B.BADDi AS t1, B.BDACC AS a1, B.BMATi AS t2, B.BMACC AS a2, B.A2ADDi AS t3, B.A2DACC AS a3, B.A2MATi AS t4, B.A2MACC AS a4, 0 AS t5, 0 AS a5, B.B1ADDi AS t6, B.B1ACC AS a6, B.B2ADDi AS t7, B.B2ACC AS a7, B.MWi AS t8, B.MWACC AS a8, 0 AS t9, 0 AS a9, " & _
                             "B.ADGi AS t10, B.ADGACC AS a10, B.DFIi AS t11, B.INTAKEACC AS a11, B.FCRi AS t12, B.FCRACC AS a12, B.FPIi AS t13, B.FPIACC AS a13, B.KLBi AS t14, B.KLBACC AS a14, B.SHDi AS t15, B.SHDACC AS a15, B.BDLi AS t16, B.BDLACC AS a16, B.CTi AS t17, B.CTACC AS a17, B.SCRi AS t18, B.SCRACC AS a18, " & _
                             "B.FATi AS t19, B.FATACC AS a19, B.EMAi AS t20, B.EMAACC AS a20, B.IMFi AS t21, B.IMFACC AS a21, " & _
                             "B.AFCi as t22, B.AFCACC as a22, B.ICPi as t23, B.ICPACC as a23, " & _
                             "B.CEi as t24, B.CEACC as a24, B.CPi as t25, B.CPACC as a25, " & _
                             "B.DRESi as t26, B.DRESACC as a26, " & _
                             "B.KMEATi as t27, B.KMEATACC as a27, " & _
                             "B.PWi as t28, B.PWACC as a28, " & _
                             "B.CEASEi as t29, B.CEASEACC as a29, " & _
                             "B.CMILKi as t30, B.CMILKACC as a30, " & _
                             "B.CGROWTHi as t31, B.CGROWTHACC as a31, " & _
                             "B.CWGTi as t32, B.CWGTACC as a32, " & _
                             "B.CREPRi as t33, b.CREPRACC as a33, " & _
                             "B.PRODINDi as t34, B.PRODINDACC as a34, " & _
                             "B.WNRCLFVi as t35, B.WNRCLFVACC as a35, " & _
                             "B.ADAPVi as t36, B.ADAPVACC as a36, " & _
                             "B.CCBIRTHi as t37, B.CCBIRTHACC as a37, " & _
                             "B.RFUi as t38, B.RFUACC as a38, " & _
                             "B.RGi as t39, B.RGACC as a39, " & _
                             "B.RFIi as t40, B.RFIACC as a40, " & _
                             "B.STRTWTi as t41, B.STRTWTACC as a41, " & _
                             "B.ENDWTi as t42, B.ENDWTACC as a42, " & _
                             "B.SKINi as t43, B.SKINACC as a43, " & _
                             "B.LENHTi as t44, B.LENHTACC as a44, " & _
                             "B.LONGEVi as t45, B.LONGEVACC as a45, " & _
                             "0 as t46, 0 as a46, " & _
                             "0 as t47, 0 as a47, " & _
                             "0 as t48, 0 as a48, " & _
                             "0 as t49, 0 as a49, " & _
                             "0 as t50, 0 as a50, ", _
                             "B.BADD AS t1, B.BDACC AS a1, B.BMAT AS t2, B.BMACC AS a2, B.A2ADD AS t3, B.A2DACC AS a3, B.A2MAT AS t4, B.A2MACC AS a4, 0 AS t5, 0 AS a5, B.B1ADD AS t6, B.B1ACC AS a6, B.B2ADD AS t7, B.B2ACC AS a7, B.MWBV AS t8, B.MWACC AS a8, B.STBV AS t9, B.STACC AS a9, " & _
                             "B.ADGBV AS t10, B.ADGACC AS a10, B.INTAKE AS t11, B.INTAKEACC AS a11, B.FCRBV AS t12, B.FCRACC AS a12, B.FPIBV AS t13, B.FPIACC AS a13, B.KLBBV AS t14, B.KLBACC AS a14, B.SHDBV AS t15, B.SHDACC AS a15, B.BDLBV AS t16, B.BDLACC AS a16, B.CTBV AS t17, B.CTACC AS a17, B.SCRBV AS t18, B.SCRACC AS a18, " & _
                             "B.FATBV AS t19, B.FATACC AS a19, B.EMABV AS t20, B.EMAACC AS a20, B.IMFBV AS t21, B.IMFACC AS a21, " & _
                             "B.AFCBV as t22, B.AFCACC as a22, B.ICPBV as t23, B.ICPACC as a23, " & _
                             "B.CEBV as t24, B.CEACC as a24, B.CPBV as t25, B.CPACC as a25, " & _
                             "B.DRESBV as t26, B.DRESACC as a26, " & _
                             "B.KMEATBV as t27, B.KMEATACC as a27, " & _
                             "B.PWBV as t28, B.PWACC as a28, " & _
                             "B.CEASEBV as t29, B.CEASEACC as a29, " & _
                             "B.CMILKBV as t30, B.CMILKACC as a30, " & _
                             "B.CGROWTHBV as t31, B.CGROWTHACC as a31, " & _
                             "B.CWGTBV as t32, B.CWGTACC as a32, " & _
                             "B.CREPRBV as t33, b.CREPRACC as a33, " & _
                             "B.PRODINDBV as t34, B.PRODINDACC as a34, " & _
                             "B.WNRCLFVBV as t35, B.WNRCLFVACC as a35, " & _
                             "B.ADAPVBV as t36, B.ADAPVACC as a36, " & _
                             "B.CCBIRTHBV as t37, B.CCBIRTHACC as a37, " & _
                             "B.RFUBV as t38, B.RFUACC as a38, " & _
                             "B.RGBV as t39, B.RGACC as a39, " & _
                             "B.RFIBV as t40, B.RFIACC as a40, " & _
                             "B.STRTWTBV as t41, B.STRTWTACC as a41, " & _
                             "B.ENDWTBV as t42, B.ENDWTACC as a42, " & _
                             "B.SKINBV as t43, B.SKINACC as a43, " & _
                             "B.LENHTBV as t44, B.LENHTACC as a44, " & _
                             "B.LONGEVBV as t45, B.LONGEVACC as a45, " & _
                             "0 as t46, 0 as a46, " & _
                             "0 as t47, 0 as a47, " & _
                             "0 as t48, 0 as a48, " & _
                             "0 as t49, 0 as a49, " & _
                             "0 as t50, 0 as a50, ") & _
                        "       G.PollResult AS GenomPoll, G.BlackResult AS GenomBlack, G.RedResult AS GenomRed, MG.TmpID AS GenomMyostatin " & _
                        "FROM (((((((((" & _
                        "  StudData S INNER JOIN " & _
                        "  StudDataCalced C ON S.ID = C.Animal) INNER JOIN " & _
                        "  BLUBValues B ON S.ID = B.Animal) INNER JOIN" & _
                        "  StudDataExtra SE ON S.ID = SE.Animal) INNER JOIN " & _
                        "  StatusList SL ON S.Status = SL.ID) INNER JOIN " & _
                        "  GroupsSecondary CS ON S.CalfSeason = CS.ID) INNER JOIN " & _
                        "  BreedSections Sec ON S.Generation = Sec.ID) INNER JOIN " & _
                        "  BreedSubSections SubSec ON S.SubSection = SubSec.ID) LEFT OUTER JOIN " & _
                        "  GenomicResults G ON S.ID = G.Animal) LEFT OUTER JOIN " & _
                        "  Lists MG ON G.MuscleResult=MG.ID) " & _
                        "WHERE "
            ' Only the calving season condition is needed here, since the joins are in the FROM
            ' clause. It keeps animals whose calving season belongs to primary group -100, the
            ' same set LoadQuickCalvingSeasons lists.
            NotActiveDam = " And Cs.PrimaryGroup = -100"
        Else
            ' Other layout: BLUPBreedPlan supplies t1 to t20, t21 to t40 are 0, and there are no
            ' genomic columns. The tables are listed without joins, so the join conditions travel
            ' in NotActiveDam.
            Sql = "SELECT SL.AnimalAlive AS Active, S.Birthdate, S.InsemBull As BreedingBull, CS.Code AS CalvingSeason, S.DamFarmCode As DamID, S.ID AS DBID, " & _
                  "'' AS GroupCode, S.FarmCode AS IDnr, S.InbreedPers AS Inbreed ,0 AS BLUBInbreed, S.Male, C.CalfAmount AS NumCalves, " & _
                  "(SE.OwnerID = " & frm.xluOwner.EditValue & " OR SE.BreederID=" & frm.xluOwner.EditValue & ") " & _
                  " AS OwnerAnimal, C.Pregnant, Sec.Name As PriSection, S.RegNumber, SL.Code As Status, SubSec.Name As SubSection, S.SireFarmCode as SireID, " & _
                  "       B.BPCEaseADD AS t1, B.BPCEaseAcc AS a1, B.BPCEaseMAT AS t2, B.BPCEaseMAcc AS a2, B.BPBADD AS t3, B.BPBDACC AS a3, " & _
                  "B.BPGLenBV AS t4, B.BPGLenAcc AS a4, B.BPMatValueBV AS t5, B.BPMatValueAcc AS a5, " & _
                  "B.BP200dMilkBV AS t6, B.BP200dMilkAcc AS a6, B.BP200dBV AS t7, B.BP200dAcc AS a7, " & _
                  "B.BP400dBV AS t8, B.BP400dAcc AS a8, B.BP600dBV AS t9, B.BP600dAcc AS a9, " & _
                  "B.BPMatureCowBV AS t10, B.BPMatureCowAcc AS a10, " & _
                  "       B.BPRibFatBV AS t11, B.BPRibFatAcc AS a11, B.BPRumpFatBV AS t12, B.BPRumpFatAcc AS a12, " & _
                  "B.BPEMABV AS t13, B.BPEMAAcc AS a13, B.BPRBYBV AS t14, B.BPRBYAcc AS a14, " & _
                  "B.BPCCWeightBV AS t15, B.BPCCWeightAcc AS a15, " & _
                  "B.BPIMFBV AS t16, B.BPIMFACC AS a16, " & _
                  "B.BPSCRBV AS t17, B.BPSCRACC AS a17, " & _
                  "B.BPDaysToCalfBV AS t18, B.BPDaysToCalfAcc AS a18, " & _
                  "B.BPDocilityBV AS t19, B.BPDocilityAcc AS a19, " & _
                  "B.BPNetFeedBV AS t20, B.BPNetFeedAcc AS a20, " & _
                  "       0 as t21, 0 as a21, " & _
                  "0 as t22, 0 as a22, " & _
                  "0 as t23, 0 as a23, " & _
                  "0 as t24, 0 as a24, " & _
                  "0 as t25, 0 as a25, " & _
                  "0 as t26, 0 as a26, " & _
                  "0 as t27, 0 as a27, " & _
                  "0 as t28, 0 as a28, " & _
                  "0 as t29, 0 as a29, " & _
                  "0 as t30, 0 as a30, " & _
                  "       0 as t31, 0 as a31, 0 as t32, 0 as a32, " & _
                  "0 as t33, 0 as a33, " & _
                  "0 as t34, 0 as a34, " & _
                  "0 as t35, 0 as a35, " & _
                  "0 as t36, 0 as a36, " & _
                  "0 as t37, 0 as a37, " & _
                  "0 as t38, 0 as a38, " & _
                  "0 as t39, 0 as a39, " & _
                  "0 as t40, 0 as a40 " & _
                  "FROM StudData S, StudDataCalced C, StudDataExtra SE, BLUPBreedPlan B, StatusList SL, GroupsSecondary CS, BreedSections Sec, BreedSubSections SubSec WHERE "
            ' Every query built from this Sql ends with NotActiveDam, since without it the comma
            ' list of tables would form a cross product.
            NotActiveDam = " And S.ID = C.Animal And S.ID = B.Animal And S.ID=SE.Animal And S.Status = SL.ID And Cs.PrimaryGroup = -100 " & _
                        "And CS.ID = S.CalfSeason And S.Generation = Sec.ID And S.SubSection = SubSec.ID"
        End If

        'Get the emptyHerd setting
        emptyHerd = frm.xchkEmptyHerd.Checked

        ' All dialog values have been read, including the owner value already embedded in Sql. The
        ' main load that follows matches ActiveDB -1 (all databanks), the databank itself, shared
        ' databank -1 or RepAllDB.
        frm.Dispose()
        frm = Nothing

        'Now open the main Herd
        Cmd.CommandText = Sql & " (-1=" & ActiveDB & " OR S.Databank = " & ActiveDB & " OR S.Databank=-1 OR SE.RepAllDB=True)" & NotActiveDam

        'Load the match DS
        varGPMain.LoadDataset(ds, Cmd, 0, True, True, "")

        'Test the DS for null sires and dams
        For Dummy = ds.DPAnimals.Rows.Count - 1 To 0 Step -1
            ' Walks backwards so that removing a row does not shift rows not yet visited. The last
            ' copy of each DBID in table order is kept; for example, rows A, B, A keep A at index
            ' 2 and drop index 0.
            With ds.DPAnimals.Rows.Item(Dummy)
                If Not AniList.ContainsKey(.Item("DBID")) Then
                    ' The parent array is built from the row's DamID and SireID, converted to
                    ' Integer.
                    AniList.Add(.Item("DBID"), New Integer() {.Item("DamID"), .Item("SireID")})
                Else
                    .Delete()
                    .AcceptChanges()
                End If
            End With
        Next

        'Load the dummy data
        Dim HerdParents As New ArrayList(AniList.Values)
        ' HerdParents is copied before any parent is added, so only one generation of outside
        ' parents is fetched. Parents of those parents are recorded but not loaded.
        For Dummy = 0 To HerdParents.Count - 1
            ' i = 0 takes the dam and i = 1 the sire.
            For i = 0 To 1
                ParentID = HerdParents(Dummy)(i)
                ' A parent already in the herd or fetched earlier is skipped. An unknown parent
                ' such as -1 is queried once and then stored as {-1, -1}, so later lookups skip
                ' it.
                If Not AniList.ContainsKey(ParentID) Then
                    ' A larger row count after the load means the parent was found and appended
                    ' as the last row.
                    RowsBefore = ds.DPAnimals.Rows.Count
                    ' Fetches the single parent without the databank filter, so parents from other
                    ' databanks are included, still limited by NotActiveDam.
                    Cmd.CommandText = Sql & " S.ID = " & ParentID & NotActiveDam
                    ' Loads into the same table with a different fifth argument than the main load
                    ' used.
                    varGPMain.LoadDataset(ds, Cmd, 0, True, False, "")
                    'Add the alternate reference to AniList
                    If RowsBefore < ds.DPAnimals.Rows.Count Then
                        NewRow = ds.DPAnimals.Rows.Item(ds.DPAnimals.Rows.Count - 1)
                        AniList.Add(ParentID, New Integer() {NewRow.Item("DamID"), NewRow.Item("SireID")})
                    Else
                        AniList.Add(ParentID, New Integer() {-1, -1})
                    End If
                End If
            Next
        Next

        'Make it official
        ds.AcceptChanges()

        'Get all the groupcodes for the animals
        Cmd.Connection.Open()
        ' The group query takes one positional parameter, prepared once and rebound for each
        ' animal.
        Cmd.Parameters.Clear()
        Cmd.CommandText = "SELECT DISTINCT Trim(SG.Code), Trim(PG.Code) FROM GroupedAnimals GA, GroupsSecondary SG, GroupsPrimary PG WHERE GA.Animal=selAni AND GA.SecondaryGroup=SG.ID AND SG.PrimaryGroup=PG.ID"
        Cmd.Parameters.Add("selAni", OleDbType.Integer)
        Cmd.Prepare()

        For Dummy = 0 To ds.DPAnimals.Rows.Count - 1
            With ds.DPAnimals.Rows.Item(Dummy)
                ' first decides whether a separator goes before the next group entry.
                Dim first As Boolean = True
                Cmd.Parameters.Item(0).Value = .Item("DBID")
                Reader = Cmd.ExecuteReader()
                While Reader.Read
                    ' Each entry is the secondary code with quotes removed, followed by the
                    ' primary code in brackets when that is not empty; entries are separated by
                    ' Chr(0). For example, H1 in Heifers and B2 with an empty primary code give H1
                    ' (Heifers), Chr(0), B2.
                    .Item("Groups") &= (IIf(first, "", Chr(0))) & Replace(Reader.GetString(0), "'", "") & (IIf(Reader.GetString(1) <> "", " (" & Replace(Reader.GetString(1), "'", "") & ")", ""))
                    first = False
                End While
                ' Each reader must be closed before the next ExecuteReader on the same connection.
                Reader.Close()
            End With
        Next
        Cmd.Connection.Close()

        Return ds
    End Function
#End Region

#Region " GetDefinitions "

    Public Function GetTraitDefs() As clDataProvider.TraitDef() Implements clDataProvider.GetTraitDefs
        ' Sized for the 20 traits of the non-ARC layout (indexes 0 to 19); the ARC branch resizes
        ' the array to 42.
        Dim tbp() As clDataProvider.TraitDef = New clDataProvider.TraitDef(19) {}
        Dim VarCmd As OleDbCommand = New OleDbCommand("", GetNewCon)
        Dim Sql As String
        Dim v1 As Boolean
        Dim v2 As Boolean
        Dim v3 As Boolean
        Dim v4 As Boolean
        Dim v5 As Boolean
        Dim v6 As Boolean
        Dim fctr As Single
        Dim db As Integer
        Dim i As Integer
        Dim tmp As Integer
        Dim catID As Integer
        ' ident is the fallback breed variance, used when the stored one is missing or 0.
        Dim ident As Double
        Dim prec As Integer
        Dim Avg As Object
        Dim Col As String
        Dim Dummy As Object

        'Pre Syncing checks and select the ARC parameters to use 
        VarCmd.CommandText = "SELECT Service_BLUP FROM Databanks WHERE ID=" & ActiveDB
        Dummy = VarCmd.ExecuteScalar
        ' Recomputed so the trait list matches the layout that GetAnimals uses for the same
        ' databank.
        mvar_ARCBlup = (Dummy = 0 Or Dummy = -85000 Or Dummy = -86000)

        i = 0
        Col = ""

        If Not mvar_ARCBlup Then
            ' db is both the trait number and its t column in the non-ARC query; for example, db 3
            ' is BPBADD, read as t3.
            For db = 1 To 20
                tbp(i) = New clDataProvider.TraitDef
                tbp(i).DBFieldPos = db
                tbp(i).ViewPos = i + 1
                tbp(i).Visible = True
                ' Name, code and guideline come from resource strings keyed by the trait number.
                tbp(i).Name = varGPMain.getResString("tbp" & db)
                tbp(i).Code = varGPMain.getResString("tbpa" & db)
                'Some default values just in case
                fctr = 1
                prec = 0
                ident = 1 / 100

                'Set the default values (False)
                v1 = False
                v2 = False
                v3 = False
                v4 = False
                v5 = False
                v6 = False

                'Set the according operator change
                Select Case db
                    Case 1 : Col = "BPCEaseADD"
                    Case 2 : Col = "BPCEaseMAT"
                    ' Only traits 3, 17 and 18 get one decimal; all the others keep 0.
                    Case 3 : Col = "BPBADD" : prec = 1
                    Case 4 : Col = "BPGLenBV"
                    Case 5 : Col = "BPMatValueBV"
                    Case 6 : Col = "BP200dMilkBV"
                    Case 7 : Col = "BP200dBV"
                    Case 8 : Col = "BP400dBV"
                    Case 9 : Col = "BP600dBV"
                    Case 10 : Col = "BPMatureCowBV"
                    Case 11 : Col = "BPRibFatBV"
                    Case 12 : Col = "BPRumpFatBV"
                    Case 13 : Col = "BPEMABV"
                    Case 14 : Col = "BPRBYBV"
                    Case 15 : Col = "BPCCWeightBV"
                    Case 16 : Col = "BPIMFBV"
                    Case 17 : Col = "BPSCRBV" : prec = 1
                    Case 18 : Col = "BPDaysToCalfBV" : prec = 1
                    Case 19 : Col = "BPDocilityBV"
                    Case 20 : Col = "BPNetFeedBV"
                End Select

                tbp(i).Decimals = prec

                ' For this databank, the Context 1, 2 and 3 rows of BLUPBreedPlan hold each
                ' column's herd average, breed average and breed variance.
                Sql = "SELECT " & Col & " FROM BLUPBreedPlan WHERE Databank=" & ActiveDB & " AND Context="
                VarCmd.CommandText = Sql & "1"                              ' Hard Coded
                Avg = VarCmd.ExecuteScalar()
                tbp(i).HerdAvg = IIf(Avg Is Nothing, 0, Avg)

                VarCmd.CommandText = Sql & "2"                              ' Hard Coded
                Avg = VarCmd.ExecuteScalar()
                tbp(i).BreedAvg = IIf(Avg Is Nothing, 0, Avg)

                VarCmd.CommandText = Sql & "3"                              ' BV
                Avg = VarCmd.ExecuteScalar()
                tbp(i).BreedVar = IIf(Avg Is Nothing, ident, Avg)
                ' A stored 0 is replaced by ident as well, so a missing or zero variance gives
                ' 0.01 in this layout.
                tbp(i).BreedVar = IIf(tbp(i).BreedVar <> 0, tbp(i).BreedVar, ident)

                'Get Graph Factor
                VarCmd.CommandText = "SELECT TOP 1 w" & 25 + db & " FROM BLUPScales ORDER BY ID ASC"
                ' The column is w(25 + db), because + binds tighter than &; for example, db 1
                ' reads w26 and db 20 reads w45. With no row the factor is 1.
                Avg = VarCmd.ExecuteScalar()
                tbp(i).GraphFactor = IIf(Avg Is Nothing, fctr, Avg)

                'We dont have any of the following
                tbp(i).Category = ""
                tbp(i).Description = ""
                tbp(i).ExtremeNeg = ""
                tbp(i).ExtremePos = ""

                ' This layout sets no direction flags, so D1 to D6 are all False.
                tbp(i).D1 = v1
                tbp(i).D2 = v2
                tbp(i).D3 = v3
                tbp(i).D4 = v4
                tbp(i).D5 = v5
                tbp(i).D6 = v6
                tbp(i).QuideLine = varGPMain.getResString("bpqui" & db)

                'Increment the counter
                i = i + 1
            Next
        Else
            ' The 42 ARC traits are listed in display order. tmp is the trait's t column in the
            ' ARC query and becomes DBFieldPos; for example, db 7 reads t28 (PW).
            ReDim tbp(41)
            For db = 1 To 42
                tbp(i) = New clDataProvider.TraitDef
                'Some default values just in case
                fctr = 1
                prec = 0
                ident = 1 / 100


                'Set the default values (False)
                v1 = False
                v2 = False
                v3 = False
                v4 = False
                v5 = False
                v6 = False

                'Set the according operator change
                Select Case db
                    Case 1
                        tmp = 1
                        Col = "BADDi"
                        ident = 7.56355
                        catID = 1
                        v3 = True
                        v4 = True

                        ' Index columns are the default. Without EBV indexes, each case switches
                        ' to the BV column with its own decimals and fallback graph factor; here
                        ' that is BADD with 2 decimals and factor 212.
                        If Not mvar_UseEBVIndexes Then Col = "BADD" : prec = 2 : fctr = 212

                    Case 2
                        tmp = 2
                        Col = "BMATi"
                        ident = 2.53366
                        catID = 1
                        v3 = True
                        v4 = True

                        If Not mvar_UseEBVIndexes Then Col = "BMAT" : prec = 2 : fctr = 513

                    Case 3
                        tmp = 3
                        Col = "A2ADDi"
                        ident = 386.423
                        catID = 1
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "A2ADD" : prec = 1 : fctr = 33

                    Case 4
                        tmp = 4
                        Col = "A2MATi"
                        ident = 217.215
                        catID = 1
                        v4 = True
                        v5 = True

                        If Not mvar_UseEBVIndexes Then Col = "A2MAT" : prec = 1 : fctr = 90

                    Case 5
                        tmp = 6
                        Col = "B1ADDi"
                        ident = 233.954
                        catID = 1
                        v3 = True
                        v4 = True
                        v5 = True

                        If Not mvar_UseEBVIndexes Then Col = "B1ADD" : prec = 1 : fctr = 31

                    Case 6
                        tmp = 7
                        Col = "B2ADDi"
                        ident = 268.182
                        catID = 1
                        v3 = True
                        v4 = True
                        v5 = True

                        If Not mvar_UseEBVIndexes Then Col = "B2ADD" : prec = 1 : fctr = 24

                    Case 7
                        tmp = 28
                        Col = "PWi"
                        ' A fallback of 0 keeps BreedVar at 0 when no variance is stored, unlike
                        ' traits with a nonzero ident.
                        ident = 0.00
                        catID = 1
                        v3 = True
                        v4 = True

                        If Not mvar_UseEBVIndexes Then Col = "PWBV" : prec = 1 : fctr = 1

                    Case 8
                        tmp = 8
                        Col = "MWi"
                        ident = 712.486
                        catID = 1
                        v3 = True
                        v4 = True

                        ' MWBV keeps 0 decimals, because prec is not changed for it.
                        If Not mvar_UseEBVIndexes Then Col = "MWBV" : fctr = 18

                    Case 9
                        tmp = 37
                        Col = "CCBIRTHi"
                        ident = 0.00
                        catID = 1
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "CCBIRTHBV" : prec = 2 : fctr = 1

                    Case 10
                        tmp = 24
                        Col = "CEi"
                        ident = 1.96
                        catID = 1
                        v3 = True
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "CEBV" : prec = 1 : fctr = 115

                    Case 11
                        tmp = 22
                        Col = "AFCi"
                        ident = 4164.87
                        catID = 2
                        v1 = True
                        v2 = True
                        v3 = True
                        v4 = True

                        If Not mvar_UseEBVIndexes Then Col = "AFCBV" : prec = 1 : fctr = 150

                    Case 12
                        tmp = 23
                        Col = "ICPi"
                        ident = 291.83
                        catID = 2
                        v1 = True
                        v2 = True
                        v3 = True
                        v4 = True

                        If Not mvar_UseEBVIndexes Then Col = "ICPBV" : prec = 1 : fctr = 385

                    Case 13
                        tmp = 18
                        Col = "SCRi"
                        ident = 265.933
                        catID = 2
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "SCRBV" : prec = 1 : fctr = 32

                    Case 14
                        tmp = 45
                        Col = "LONGEVi"
                        ident = 0.00
                        catID = 2
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "LONGEVBV" : prec = 1 : fctr = 1

                    Case 15
                        tmp = 41
                        Col = "STRTWTi"
                        ident = 0.00
                        catID = 3
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "STRTWTBV" : prec = 1 : fctr = 1

                    Case 16
                        tmp = 42
                        Col = "ENDWTi"
                        ident = 0.00
                        catID = 3
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "ENDWTBV" : prec = 1 : fctr = 1

                    Case 17
                        tmp = 10
                        Col = "ADGi"
                        ident = 13429.7
                        catID = 3
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "ADGBV" : fctr = 4.75

                    Case 18
                        tmp = 11
                        Col = "DFIi"
                        ident = 0.67651
                        catID = 3
                        v2 = True
                        v3 = True
                        v4 = True


                        ' The BV column for this trait is INTAKE, without a BV suffix, matching
                        ' t11 in the GetAnimals query.
                        If Not mvar_UseEBVIndexes Then Col = "INTAKE" : fctr = 1

                    Case 19
                        tmp = 12
                        Col = "FCRi"
                        ident = 152.0
                        catID = 3
                        v1 = True
                        v2 = True
                        v3 = True

                        If Not mvar_UseEBVIndexes Then Col = "FCRBV" : fctr = 2.25

                    Case 20
                        tmp = 14
                        Col = "KLBi"
                        ident = 78.0
                        catID = 3
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "KLBBV" : fctr = 1

                    Case 21
                        tmp = 38
                        Col = "RFUi"
                        ident = 0.00
                        catID = 3
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "RFUBV" : prec = 3 : fctr = 1

                    Case 22
                        tmp = 39
                        Col = "RGi"
                        ident = 0.00
                        catID = 3
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "RGBV" : prec = 3 : fctr = 1

                    Case 23
                        tmp = 40
                        Col = "RFIi"
                        ident = 0.00
                        catID = 3
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "RFIBV" : prec = 3 : fctr = 1

                    Case 24
                        tmp = 43
                        Col = "SKINi"
                        ident = 0.00
                        catID = 4
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "SKINBV" : fctr = 1

                    Case 25
                        tmp = 15
                        Col = "SHDi"
                        ident = 296.716
                        catID = 4
                        v3 = True
                        v4 = True

                        If Not mvar_UseEBVIndexes Then Col = "SHDBV" : fctr = 22

                    Case 26
                        tmp = 16
                        Col = "BDLi"
                        ident = 533.852
                        catID = 4
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "BDLBV" : fctr = 22

                    Case 27
                        tmp = 44
                        Col = "LENHTi"
                        ident = 0.00
                        catID = 4
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "LENHTBV" : prec = 2 : fctr = 1

                    Case 28
                        tmp = 20
                        Col = "EMAi"
                        ident = 7.95209
                        ' EMA and FAT are the only traits that set no direction flags.
                        catID = 5

                        If Not mvar_UseEBVIndexes Then Col = "EMABV" : fctr = 85

                    Case 29
                        tmp = 19
                        Col = "FATi"
                        ident = 19.3831
                        catID = 5

                        If Not mvar_UseEBVIndexes Then Col = "FATBV" : fctr = 200

                    Case 30
                        tmp = 21
                        Col = "IMFi"
                        ident = 3.34079
                        catID = 5
                        v3 = True
                        v4 = True
                        v5 = True

                        If Not mvar_UseEBVIndexes Then Col = "IMFBV" : fctr = 50

                    Case 31
                        tmp = 26
                        Col = "DRESi"
                        ident = 0.087
                        catID = 5
                        v3 = True
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "DRESBV" : prec = 1 : fctr = 550

                    Case 32
                        tmp = 25
                        Col = "CPi"
                        ident = 697.96
                        catID = 6
                        v3 = True
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "CPBV" : fctr = 6.95

                    Case 33
                        tmp = 29
                        Col = "CEASEi"
                        ident = 0.00
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "CEASEBV" : prec = 2 : fctr = 1

                    Case 34
                        tmp = 31
                        Col = "CGROWTHi"
                        ident = 0.00
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "CGROWTHBV" : prec = 2 : fctr = 1

                    Case 35
                        tmp = 30
                        Col = "CMILKi"
                        ident = 0.00
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "CMILKBV" : prec = 2 : fctr = 1

                    Case 36
                        tmp = 32
                        Col = "CWGTi"
                        ident = 0.00
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "CWGTBV" : prec = 2 : fctr = 1

                    Case 37
                        tmp = 33
                        Col = "CREPRi"
                        ident = 0.00
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "CREPRBV" : prec = 2 : fctr = 1

                    Case 38
                        tmp = 35
                        Col = "WNRCLFVi"
                        ident = 0.00
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "WNRCLFVBV" : fctr = 1

                    Case 39
                        tmp = 13
                        Col = "FPIi"
                        ident = 3496.96
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "FPIBV" : fctr = 11.6

                    Case 40
                        tmp = 27
                        Col = "KMEATi"
                        ident = 11.57
                        catID = 6
                        v3 = True
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "KMEATBV" : prec = 1 : fctr = 200

                    Case 41
                        tmp = 34
                        Col = "PRODINDi"
                        ident = 0.00
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "PRODINDBV" : prec = 2 : fctr = 1

                    Case 42
                        tmp = 36
                        Col = "ADAPVi"
                        ident = 0.00
                        catID = 6
                        v4 = True
                        v5 = True
                        v6 = True

                        If Not mvar_UseEBVIndexes Then Col = "ADAPVBV" : fctr = 1

                End Select
                ' Texts are keyed by tmp, which takes each value from 1 to 45 except 5, 9 and 17;
                ' category text is keyed by catID 1 to 6.
                tbp(i).Name = varGPMain.getResString("bpt" & tmp)
                tbp(i).Code = varGPMain.getResString("bpta" & tmp)
                tbp(i).Decimals = prec
                tbp(i).DBFieldPos = tmp
                tbp(i).ViewPos = i + 1
                tbp(i).Visible = True


                ' BLUBValues also holds summary rows marked by ZZ_Databank and ZZ_Context, with
                ' contexts 1, 2 and 3 for herd average, breed average and variance.
                Sql = "SELECT " & Col & " FROM BLUBValues WHERE ZZ_Databank=" & ActiveDB & " AND ZZ_Context="
                VarCmd.CommandText = Sql & "1"                              ' Hard Coded
                Avg = VarCmd.ExecuteScalar()
                ' HasHerdAvg records whether a summary row exists, so a real 0 can be told apart
                ' from a missing one.
                tbp(i).HasHerdAvg = Not (Avg Is Nothing)
                tbp(i).HerdAvg = IIf(Avg Is Nothing, 0, Avg)

                VarCmd.CommandText = Sql & "2"                              ' Hard Coded
                Avg = VarCmd.ExecuteScalar()
                ' With EBV indexes the breed average counts as present and is fixed at 100.
                tbp(i).HasBreedAvg = UseEBVIndexes OrElse Not (Avg Is Nothing)
                tbp(i).BreedAvg = IIf(UseEBVIndexes, 100, IIf(Avg Is Nothing, 0, Avg))

                VarCmd.CommandText = Sql & "3"                              ' BV
                Avg = VarCmd.ExecuteScalar()
                tbp(i).BreedVar = IIf(Avg Is Nothing, ident, Avg)
                tbp(i).BreedVar = IIf(tbp(i).BreedVar <> 0, tbp(i).BreedVar, ident)

                ' Indexes also get a fixed variance of 13, overriding the stored or fallback value
                ' above.
                If UseEBVIndexes Then
                    tbp(i).BreedAvg = 100
                    tbp(i).BreedVar = 13
                End If

                'Get Graph Factor
                VarCmd.CommandText = "SELECT TOP 1 Scale FROM BLUPScales2 WHERE Context=" & IIf(mvar_ARCBlup, 2, 1) & " AND BlupID=" & tmp
                Avg = VarCmd.ExecuteScalar()
                tbp(i).GraphFactor = IIf(Avg Is Nothing, fctr, Avg)

                tbp(i).Category = varGPMain.getResString("bpcat" & catID)
                tbp(i).Description = varGPMain.getResString("bpdec" & tmp)
                tbp(i).ExtremeNeg = varGPMain.getResString("bpneg" & tmp)
                tbp(i).ExtremePos = varGPMain.getResString("bppos" & tmp)
                tbp(i).D1 = v1
                tbp(i).D2 = v2
                tbp(i).D3 = v3
                tbp(i).D4 = v4
                tbp(i).D5 = v5
                tbp(i).D6 = v6
                tbp(i).QuideLine = varGPMain.getResString("bpqui" & tmp)

                i = i + 1
            Next
        End If

        VarCmd.Connection.Close()
        Return tbp
    End Function
#End Region

#Region " ShowGroupMove "
    Public Sub ShowGroupMove(ByRef form As Form, ByRef Anis As ArrayList) Implements clDataProvider.ShowGroupMove
        ' Declared outside Try so that Finally can close its connection.
        Dim Cmd As OleDbCommand = Nothing
        Try

            Dim i As Integer
            Dim d As Integer
            Dim s As Integer
            Dim vList As New ArrayList
            Cmd = New OleDbCommand("", GetNewCon)
            Dim rdr As OleDbDataReader

            'Create value list
            'set the active and ole list
            For i = 0 To Anis.Count - 1
                ' -1 marks an unknown dam or sire when the animal is not found.
                d = -1
                s = -1
                ' Anis holds StudData IDs, each concatenated into its own query.
                Cmd.CommandText = "SELECT DamFarmCode, SireFarmCode From StudData WHERE ID=" & Anis.Item(i)
                rdr = Cmd.ExecuteReader()
                If rdr.Read Then
                    d = rdr.GetInt32(0)
                    s = rdr.GetInt32(1)
                End If
                rdr.Close()
                ' Each entry is an object array of the animal ID, dam ID and sire ID.
                vList.Add(New Object() {Anis.Item(i), d, s})
            Next

            'Create GPMove to group object
            Dim WelnenorFile As System.Reflection.Assembly = System.Reflection.Assembly.LoadFile(m_WelnenorProgDir & "BBCommon.dll")
            Dim frm As Form = Nothing
            ' The five constructor arguments are varBPMain, the value list, two False flags and
            ' Nothing, so SetObjRef slot 2 must be filled first.
            Dim args(4) As Object
            args(0) = varBPMain
            args(1) = vList
            args(2) = False
            args(3) = False
            args(4) = Nothing
            ' The type name is matched ignoring case; any failure to load or construct the form
            ' goes to the message below.
            frm = WelnenorFile.CreateInstance("BBCommon.frmMoveToGroup", True, Reflection.BindingFlags.CreateInstance, Nothing, args, Nothing, Nothing)
            ' Shown modal over the caller's form and disposed once it closes.
            frm.ShowDialog(form)
            frm.Dispose()
        Catch ex As Exception
            ' Errors from the lookups or the form are shown here instead of being passed to the
            ' caller.
            MsgBox("Unable to initiate DorriFen Group Move Window" & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Error!")
        Finally
            If Cmd IsNot Nothing Then Cmd.Connection.Close()
        End Try

    End Sub
#End Region

#Region " LoadQuickGroups "
    Public Sub LoadQuickCalvingSeasons(ByRef ds As dsLists) Implements clDataProvider.LoadQuickCalvingSeasons
        'Loads all the Calving Seasons for selection
        Dim LSCmd As OleDbCommand = New OleDbCommand("SELECT CanDelete, Code, Description, ID, Name, PrimaryGroup, YearVal, StartDate, EndDate FROM GroupsSecondary WHERE " & _
                                                      "((" & ActiveDB & " = -1 OR Databank=-1 OR Databank= " & ActiveDB & ") AND (PrimaryGroup = -100)) ORDER BY InUse ASC, Code DESC, YearVal, ID", GetNewCon)

        ' Keeps only seasons of primary group -100 for this databank, for shared databank -1, or
        ' for all databanks when ActiveDB is -1. Rows are sorted by InUse, then Code descending,
        ' YearVal and ID, and the command's open connection goes to LoadDataset.
        varGPMain.LoadDataset(ds, LSCmd, 0, True, True, "")
    End Sub

#End Region

#Region " PostChoices "
    Public Function PostChoices(ByRef Choices As dsChoices, DelExistingChoices As Boolean, DoNotPostForPregAnimals As Boolean) As Boolean Implements clDataProvider.PostChoices
        ' All updates run in one transaction on this command's connection, so a failure anywhere
        ' leaves no partial choices.
        Dim ChoiceCmd As OleDbCommand = New OleDbCommand("", GetNewCon)
        Dim Count As Integer
        Dim ID As Object
        Dim Trans As OleDbTransaction = Nothing

        Try
            Trans = ChoiceCmd.Connection.BeginTransaction
            ChoiceCmd.Transaction = Trans

            If DelExistingChoices Then
                ' Clearing resets the three bull slots and the choice to -1 for every animal of
                ' this databank before the new rows are written.
                ChoiceCmd.CommandText = "UPDATE StudDataExtra E, StudData S SET E.GPBull1=-1, E.GPBull2=-1, E.GPBull3=-1, E.GPChoice=-1 " & _
                                        "WHERE E.Animal=S.ID AND S.Databank=" & ActiveDB
                ChoiceCmd.ExecuteNonQuery()
            End If

            For Count = 0 To Choices.dsBullChoices.Rows.Count - 1
                With Choices.dsBullChoices.Rows.Item(Count)
                    'Is Choice Registration Number Active?
                    If .Item("Choice") = -1 And Val(.Item("ChoiceReg")) > 0 Then
                        ' A choice given only by registration number is resolved to a male's ID by
                        ' numeric value, so ChoiceReg 0123 matches RegNumber 123; without a match
                        ' the slot stays -1.
                        ChoiceCmd.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(.Item("ChoiceReg"))
                        ID = ChoiceCmd.ExecuteScalar
                        ' The resolved ID is written back into the caller's row, so Choices shows
                        ' the IDs that were posted.
                        .Item("Choice") = IIf(ID Is Nothing Or IsDBNull(ID), -1, ID)
                    End If

                    'Is Bull1 Registration Number Active?
                    If .Item("Bull1") = -1 And Val(.Item("Bull1Reg")) > 0 Then
                        ChoiceCmd.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(.Item("Bull1Reg"))
                        ID = ChoiceCmd.ExecuteScalar
                        .Item("Bull1") = IIf(ID Is Nothing Or IsDBNull(ID), -1, ID)
                    End If

                    'Is Bull2 Registration Number Active?
                    If .Item("Bull2") = -1 And Val(.Item("Bull2Reg")) > 0 Then
                        ChoiceCmd.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(.Item("Bull2Reg"))
                        ID = ChoiceCmd.ExecuteScalar
                        .Item("Bull2") = IIf(ID Is Nothing Or IsDBNull(ID), -1, ID)
                    End If

                    'Is Bull3 Registration Number Active?
                    If .Item("Bull3") = -1 And Val(.Item("Bull3Reg")) > 0 Then
                        ChoiceCmd.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(.Item("Bull3Reg"))
                        ID = ChoiceCmd.ExecuteScalar
                        .Item("Bull3") = IIf(ID Is Nothing Or IsDBNull(ID), -1, ID)
                    End If

                    'Update animals Dam first
                    ChoiceCmd.CommandText = "UPDATE StudDataExtra E, StudData S, StudDataCalced C SET E.GPBull1=" & .Item("Bull1") & ", E.GPBull2=" & .Item("Bull2") & ", E.GPBull3=" & .Item("Bull3") & ", E.GPChoice=" & .Item("Choice") & _
                                            " WHERE E.Animal=S.ID AND E.Animal=C.Animal" & IIf(DoNotPostForPregAnimals, " AND C.Pregnant=False", "") & " AND (E.Animal=" & .Item("Dam") & " OR (Val(S.RegNumber)>0 AND Val(S.RegNumber)=" & Val(.Item("DamReg")) & "))"
                    ' The dam is matched by ID, or by a positive registration number equal to
                    ' DamReg. For example, Dam -1 with DamReg 57 updates the animal registered as
                    ' 57; pregnant dams are skipped when requested.
                    ChoiceCmd.ExecuteNonQuery()
                End With
            Next
            ' The commit happens only after every row has been posted.
            Trans.Commit()
            PostChoices = True

            'Show success message
            varGPMain.ShowMessage(clGPCommonMain.MessageTypes.ActionSuccessfull, Nothing)

        Catch ex1 As Exception
            varGPMain.ShowError(ex1)
            ' Rollback errors are ignored, so the connection is still closed and False is
            ' returned.
            Try
                Trans.Rollback()
            Catch ex2 As Exception
            End Try
            ChoiceCmd.Connection.Close()
            Return False
        End Try
        ' Reached only on success, with the return value already set to True.
        ChoiceCmd.Connection.Close()
    End Function
#End Region

#Region " PostMatings "

    Public Function PostMatings(ByRef Matings As dsMatings, ExcludePregAnis As Boolean) As Boolean Implements clDataProvider.PostMatings
        ' Shared by the pregnancy and bull lookups and by SaveDS, which receives this open
        ' connection.
        Dim MatCon As OleDbConnection = GetNewCon()
        Dim MatCmd As OleDbCommand = New OleDbCommand("", MatCon)
        Dim Count As Integer
        Dim PostThis As Boolean
        Dim ID As Object
        Dim InsertRow As DataRow

        ' Stays False unless SaveDS and the success message both complete.
        PostMatings = False

        Try

            ' varBPIns must be set through SetObjRef slot 1; clearing it drops rows left from a
            ' previous post.
            varBPIns.Clear()                                        'Get a clean BP dataset

            'Insert all the matings to BP
            For Count = 0 To Matings.dsDPMatings.Rows.Count - 1
                With Matings.dsDPMatings.Rows.Item(Count)
                    ' Deleted rows are skipped, because their current values cannot be read
                    ' through Item.
                    If Not .RowState = DataRowState.Deleted Then
                        If .Item("Post") Then


                            PostThis = True

                            'Dont post pregnant animals if requested by the user
                            If ExcludePregAnis Then
                                MatCmd.CommandText = "SELECT Pregnant FROM StudDataCalced WHERE Animal=" & .Item("Cow")
                                ' Pregnant is converted to Boolean and negated, so a pregnant cow
                                ' is not posted.
                                PostThis = Not MatCmd.ExecuteScalar
                            End If

                            If PostThis Then
                                'Does the bull has Bull Number active
                                If .Item("Bull") = -1 And Val(.Item("BullReg")) > 0 Then
                                    MatCmd.CommandText = "SELECT ID FROM StudData WHERE Male AND Val(RegNumber)=" & Val(.Item("BullReg"))
                                    ID = MatCmd.ExecuteScalar
                                    ' The resolved bull ID is written back into the caller's
                                    ' mating row.
                                    .Item("Bull") = IIf(ID Is Nothing Or IsDBNull(ID), -1, ID)
                                End If

                                ' Rows whose bull is still -1 or otherwise not positive are left
                                ' out.
                                If .Item("Bull") > 0 Then

                                    InsertRow = varBPIns.Tables(0).NewRow()
                                    ' The ID the new row gets from the table's column defaults is
                                    ' replaced by its negative.
                                    InsertRow.Item("ID") = -InsertRow.Item("ID")

                                    InsertRow.Item("Animal") = .Item("Cow")
                                    InsertRow.Item("Bull") = .Item("Bull")
                                    InsertRow.Item("InsemType") = .Item("MatingType")
                                    InsertRow.Item("CalfSeason") = .Item("CalvingSeason")
                                    InsertRow.Item("DateIn") = .Item("DateIn")
                                    InsertRow.Item("DateOut") = .Item("DateOut")
                                    varBPIns.Tables(0).Rows.Add(InsertRow)
                                End If
                            End If
                        End If
                    End If
                End With
            Next

            ' SaveDS is called late-bound on varBPMating with the filled dataset and the open
            ' connection.
            varBPMating.SaveDS(varBPIns, MatCon)

            varGPMain.ShowMessage(clGPCommonMain.MessageTypes.ActionSuccessfull, Nothing)
            PostMatings = True
        Catch ex As Exception
            varGPMain.ShowError(ex)
        End Try

        ' The connection is closed whether posting succeeded or not.
        MatCon.Close()

    End Function

#End Region

    Public Property MailType() As Integer Implements clDataProvider.MailType
        Get
            ' Converts the stored String to an Integer: 0 from the constructor, or 0, 1 or 2 from
            ' Init.
            Return CInt(m_MailType)
        End Get
        Set(ByVal Value As Integer)
            ' The Integer is stored as its String form.
            m_MailType = Value
        End Set
    End Property

    Public Property SendMailDirect() As Boolean Implements clDataProvider.SendMailDirect
        Get
            Return m_MailDirect
        End Get
        Set(ByVal Value As Boolean)
            m_MailDirect = Value
        End Set
    End Property

    Public Property ShowMailSuccess() As Boolean Implements clDataProvider.ShowMailSuccess
        Get
            Return m_MailSuccess
        End Get
        Set(ByVal Value As Boolean)
            m_MailSuccess = Value
        End Set
    End Property

    Public ReadOnly Property MyEMailAddr() As String Implements clDataProvider.MyEMailAddr
        Get
            Return m_MailFrom
        End Get
    End Property

    Public ReadOnly Property SMTPSettings() As clDataProvider.SMPTDetails Implements clDataProvider.SMTPSettings
        Get
            ' Returns the settings read in Init.
            Return m_SMTP
        End Get
    End Property

    Function GetSpecieStrings(ByVal lang As clGPCommonMain.LangTypes) As ArrayList Implements clDataProvider.GetSpecieStrings
        ' Returns a new empty list for every language.
        Return New ArrayList
    End Function
End Class
