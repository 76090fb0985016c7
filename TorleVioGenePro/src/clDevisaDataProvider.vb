#Region " Imports "

Imports System.Data.OleDb

#End Region

''' <summary>
''' Data provider for a Devisa milk-recording database (Activator's DevisaMilk type) opened through
''' OLE DB. Each public call opens its own connection through GetNewCon. Matings cannot be posted
''' to Devisa; choices are written to its animals.
''' </summary>
Public Class clDevisaDataProvider
    Implements clDataProvider

    ''' <summary>
    ''' Returns an already open connection; the caller must close it.
    ''' </summary>
    Private Function GetNewCon() As OleDbConnection
        Dim con As OleDbConnection

        con = New OleDbConnection(conString)
        con.Open()

        Return con
    End Function

#Region " Initialize "
    Private newHerd As Boolean = True
    Private mvar_HerdID As Integer
    Private ActiveDB As Integer
    Private conString As String
    Private m_DBName As String

    Private m_MailType As Integer
    Private m_MailFrom As String
    Private m_MailDirect As Boolean
    Private m_MailSuccess As Boolean
    Private m_SMTP As clDataProvider.SMPTDetails = Nothing

    'Constructor to begin initialize of the object
    Public Sub New(ByVal DBName As String, ByVal Password As String, ByVal DatabankID As Integer)
        ' Data Source names the Devisa database.
        conString = "Provider=SQLOLEDB;Data Source=" & DBName & ";Password='" & Password & "'"

        m_DBName = DBName
        ActiveDB = DatabankID

        ' Devisa keeps no mail settings, so the BEEF provider's defaults stay.
        m_MailType = 0
        m_MailDirect = False
        m_MailSuccess = True
    End Sub

    'INIT the data provider (complete object creation after datasets are loaded)
    Public Sub Init() Implements clDataProvider.Init
        Dim dbCmd As OleDbCommand = New OleDbCommand("SELECT Name FROM Databanke WHERE ID=?", GetNewCon)
        Dim gpCmd As OleDbCommand = New OleDbCommand("", varGPMain.GetNewCon)
        Dim DBTitle As Object
        Dim herdID As Object
        Dim trans As OleDbTransaction

        'Get the databank name
        dbCmd.Parameters.Add("selDB", OleDbType.Integer).Value = ActiveDB
        DBTitle = dbCmd.ExecuteScalar()
        dbCmd.Connection.Close()

        'Get the GPHerdID or save it if needed; the database name is the unique DB key
        trans = gpCmd.Connection.BeginTransaction
        gpCmd.Transaction = trans
        ' OLE DB binds by position: the three parameters of the SELECT are the first three of the
        ' INSERT as well.
        gpCmd.CommandText = "SELECT ID FROM Herds WHERE SourceType=? AND DBGID=? AND HerdDBID=?"
        gpCmd.Parameters.Add("selType", OleDbType.Integer).Value = varGPMain.SourceType
        gpCmd.Parameters.Add("selGID", OleDbType.VarChar).Value = m_DBName
        gpCmd.Parameters.Add("selDB", OleDbType.Integer).Value = ActiveDB
        herdID = gpCmd.ExecuteScalar()
        newHerd = (herdID Is Nothing)
        If newHerd Then
            gpCmd.CommandText = "INSERT INTO Herds(SourceType, DBGID, HerdDBID, Name, LastSync) VALUES(?,?,?,?,?)"
            gpCmd.Parameters.Add("selName", OleDbType.VarChar).Value = IIf(DBTitle Is Nothing, "", DBTitle)
            gpCmd.Parameters.Add("syncDate", OleDbType.DBDate).Value = Date.Today
            gpCmd.ExecuteNonQuery()
            gpCmd.Parameters.Clear()
            gpCmd.CommandText = "SELECT @@IDENTITY"
            herdID = gpCmd.ExecuteScalar()
        End If
        trans.Commit()
        mvar_HerdID = CInt(herdID)
        gpCmd.Connection.Close()
    End Sub

    Public ReadOnly Property SubType() As Integer Implements clDataProvider.SubType
        Get
            ' One set of traits only.
            Return clGPCommonMain.BBSubType.None
        End Get
    End Property

    Public ReadOnly Property GetDBID() As Integer Implements clDataProvider.GetDBID
        Get
            Return ActiveDB
        End Get
    End Property

    Public ReadOnly Property IsBeef() As Boolean Implements clDataProvider.IsBeef
        Get
            Return False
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
            Return newHerd
        End Get
    End Property

    Public ReadOnly Property EmptyBeforeSync() As Boolean Implements clDataProvider.EmptyBeforeSync
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property ShowTraitHelp() As Boolean Implements clDataProvider.ShowTraitHelp
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property VarAvailable() As Boolean Implements clDataProvider.VarAvailable
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property UseEBVIndexes() As Boolean Implements clDataProvider.UseEBVIndexes
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property HasGroupMove() As Boolean Implements clDataProvider.HasGroupMove
        'Devisa has no group move window
        Get
            Return False
        End Get
    End Property
#End Region

    Public ReadOnly Property GetHerdID() As Integer Implements clDataProvider.GetHerdID
        'Return the active herd ID
        Get
            Return mvar_HerdID
        End Get
    End Property

    ''' <summary>
    ''' Nothing is posted through host objects for Devisa, so they are not kept.
    ''' </summary>
    Public Sub SetObjRef(ByVal num As Integer, ByRef obj As Object) Implements clDataProvider.SetObjRef
    End Sub

#Region " GetAnimals "

    ''' <summary>
    ''' The user chooses the databank whose animals make up the herd, and others whose animals only
    ''' complete pedigrees (not active, not owned, no breeding bulls). Parents are linked by their
    ''' codes (DamCode, SireCode).
    ''' </summary>
    Public Function GetAnimals() As dsDPAnimals Implements clDataProvider.GetAnimals
        Dim ds As New dsDPAnimals
        Dim Cmd As OleDbCommand = New OleDbCommand("", GetNewCon)
        Dim Reader As OleDbDataReader
        Dim AniList As New SortedList
        Dim SelDB As Integer
        Dim InDBs As String = "?"
        Dim i As Integer

        'Select the databanks
        Dim frm As New xfrmSelectDevisaDB(Cmd, ActiveDB)
        frm.ShowDialog()
        SelDB = frm.xluDB.EditValue
        Cmd.Parameters.Add("selDB", OleDbType.Integer).Value = SelDB
        For i = 0 To frm.xclDBs.ItemCount - 1
            If frm.xclDBs.GetItemChecked(i) Then
                InDBs &= ",?"
                Cmd.Parameters.Add("extraDB", OleDbType.Integer).Value = frm.xclDBs.GetItemValue(i)
            End If
        Next
        frm.Dispose()

        'Load the animals
        Cmd.CommandText = "SELECT D.ID AS DBID, D.Databank AS DatabankID, D.IDnr, D.RegNumber, D.Birthdate, D.Male, D.Active, D.BreedingBull, " & _
                          "D.DamCode, D.SireCode, -1 AS DamID, -1 AS SireID, K.Code AS CalvingSeason, D.NumCalves, D.Pregnant " & _
                          "FROM Diere D LEFT JOIN Kalfseisoene K ON D.CalvingSeason = K.ID WHERE D.Databank IN (" & InDBs & ")"
        varGPMain.LoadDataset(ds, Cmd, 0, False, True, "")

        For Each Row As DataRow In ds.DPAnimals.Rows
            AniList.Add(Row.Item("DBID"), Row)
            Row.Item("OwnerAnimal") = (Row.Item("DatabankID") = SelDB)
            Row.Item("Active") = Row.Item("Active") And Row.Item("OwnerAnimal")
            Row.Item("BreedingBull") = Row.Item("BreedingBull") And Row.Item("OwnerAnimal")
        Next

        'Each breeding value and accuracy goes into the columns of its trait (tN and aN)
        Cmd.CommandText = "SELECT T.Animal, T.Trait, T.BV, T.Acc FROM Teelwaardes T, Diere D " & _
                          "WHERE T.Context=0 AND T.Animal = D.ID AND D.Databank IN (" & InDBs & ")"
        Reader = Cmd.ExecuteReader()
        While Reader.Read
            With CType(AniList.Item(Reader.GetInt32(0)), DataRow)
                .Item("t" & Reader.GetInt32(1)) = Reader.GetValue(2)
                .Item("a" & Reader.GetInt32(1)) = Reader.GetValue(3)
            End With
        End While
        Reader.Close()
        Cmd.Connection.Close()

        'Make it official
        ds.AcceptChanges()

        Return ds
    End Function
#End Region

#Region " GetDefinitions "

    ''' <summary>
    ''' One trait per Eienskappe row, with the databank's average (Context 1), the breed average
    ''' (Context 2) and the variance (Context 3) from Teelwaardes.
    ''' </summary>
    Public Function GetTraitDefs() As clDataProvider.TraitDef() Implements clDataProvider.GetTraitDefs
        Dim tbp() As clDataProvider.TraitDef = New clDataProvider.TraitDef(-1) {}
        Dim VarCmd As OleDbCommand = New OleDbCommand("", GetNewCon)
        Dim Reader As OleDbDataReader
        Dim Sql As String
        Dim i As Integer = 0

        Sql = "(SELECT BV FROM Teelwaardes T WHERE T.Trait = E.ID AND T.Databank=? AND T.Context="
        VarCmd.CommandText = "SELECT E.ID, E.Code, E.Name, E.Decimals, " & Sql & "1) AS HerdAvg, " & Sql & "2) AS BreedAvg, " & Sql & "3) AS BreedVar " & _
                             "FROM Eienskappe E ORDER BY E.ID"
        For i = 1 To 3
            VarCmd.Parameters.Add("selDB" & i, OleDbType.Integer).Value = ActiveDB
        Next
        Reader = VarCmd.ExecuteReader()

        i = 0
        While Reader.Read
            ReDim Preserve tbp(i)
            tbp(i).DBFieldPos = Reader.Item("ID")
            tbp(i).ViewPos = i + 1
            tbp(i).Visible = True
            tbp(i).Code = Reader.Item("Code")
            tbp(i).Name = Reader.Item("Name")
            tbp(i).Decimals = Reader.Item("Decimals")

            tbp(i).HasHerdAvg = Not IsDBNull(Reader.Item("HerdAvg"))
            tbp(i).HerdAvg = IIf(tbp(i).HasHerdAvg, Reader.Item("HerdAvg"), 0)
            tbp(i).HasBreedAvg = Not IsDBNull(Reader.Item("BreedAvg"))
            tbp(i).BreedAvg = IIf(tbp(i).HasBreedAvg, Reader.Item("BreedAvg"), 0)
            ' A missing or zero variance falls back to 0.01, as for the BEEF provider.
            tbp(i).BreedVar = IIf(IsDBNull(Reader.Item("BreedVar")), 0, Reader.Item("BreedVar"))
            tbp(i).BreedVar = IIf(tbp(i).BreedVar <> 0, tbp(i).BreedVar, 1 / 100)
            tbp(i).GraphFactor = 1

            'We dont have any of the following
            tbp(i).Category = ""
            tbp(i).Description = ""
            tbp(i).ExtremeNeg = ""
            tbp(i).ExtremePos = ""
            tbp(i).QuideLine = ""

            i = i + 1
        End While
        Reader.Close()

        VarCmd.Connection.Close()
        Return tbp
    End Function
#End Region

#Region " ShowGroupMove "
    ''' <summary>
    ''' Devisa has no group move window (HasGroupMove is False), so nothing is shown.
    ''' </summary>
    Public Sub ShowGroupMove(ByRef form As Form, ByRef Anis As ArrayList) Implements clDataProvider.ShowGroupMove
    End Sub
#End Region

#Region " LoadQuickGroups "
    Public Sub LoadQuickCalvingSeasons(ByRef ds As dsLists) Implements clDataProvider.LoadQuickCalvingSeasons
        'Loads all the Calving Seasons of the databank for selection
        Dim LSCmd As OleDbCommand = New OleDbCommand("SELECT ID, Code, Name FROM Kalfseisoene WHERE Databank=? ORDER BY Code DESC, ID", GetNewCon)

        LSCmd.Parameters.Add("selDB", OleDbType.Integer).Value = ActiveDB
        varGPMain.LoadDataset(ds, LSCmd, 0, True, True, "")
    End Sub

#End Region

#Region " PostChoices "
    Public Function PostChoices(ByRef Choices As dsChoices, DelExistingChoices As Boolean, DoNotPostForPregAnimals As Boolean) As Boolean Implements clDataProvider.PostChoices
        Dim ChoiceCmd As OleDbCommand = New OleDbCommand("", GetNewCon)
        Dim Count As Integer
        Dim Col As String
        Dim ID As Object
        Dim Trans As OleDbTransaction = Nothing

        PostChoices = False

        Try
            ' All updates share one transaction, so a failure on any row rolls back the clearing
            ' and every choice.
            Trans = ChoiceCmd.Connection.BeginTransaction
            ChoiceCmd.Transaction = Trans

            If DelExistingChoices Then
                ' -1 marks "no choice". Only animals in the active databank are cleared.
                ChoiceCmd.CommandText = "UPDATE Diere SET GPBull1=-1, GPBull2=-1, GPBull3=-1, GPChoice=-1 WHERE Databank=?"
                ChoiceCmd.Parameters.Add("selDB", OleDbType.Integer).Value = ActiveDB
                ChoiceCmd.ExecuteNonQuery()
            End If

            For Count = 0 To Choices.dsBullChoices.Rows.Count - 1
                With Choices.dsBullChoices.Rows.Item(Count)
                    'A bull given only by its Registration Number is looked up
                    For Each Col In New String() {"Choice", "Bull1", "Bull2", "Bull3"}
                        If .Item(Col) = -1 And Val(.Item(Col & "Reg")) > 0 Then
                            ChoiceCmd.Parameters.Clear()
                            ChoiceCmd.CommandText = "SELECT ID FROM Diere WHERE Male AND Val(RegNumber)=?"
                            ChoiceCmd.Parameters.Add("selReg", OleDbType.Double).Value = Val(.Item(Col & "Reg"))
                            ID = ChoiceCmd.ExecuteScalar
                            .Item(Col) = IIf(ID Is Nothing Or IsDBNull(ID), -1, ID)
                        End If
                    Next

                    'Update the Dam, found by its ID or its Registration Number
                    ChoiceCmd.Parameters.Clear()
                    ChoiceCmd.CommandText = "UPDATE Diere SET GPBull1=?, GPBull2=?, GPBull3=?, GPChoice=? WHERE (ID=? OR (Val(RegNumber)>0 AND Val(RegNumber)=?))" & _
                                            IIf(DoNotPostForPregAnimals, " AND Pregnant=False", "")
                    For Each Col In New String() {"Bull1", "Bull2", "Bull3", "Choice", "Dam"}
                        ChoiceCmd.Parameters.Add(Col, OleDbType.Integer).Value = .Item(Col)
                    Next
                    ChoiceCmd.Parameters.Add("DamReg", OleDbType.Double).Value = Val(.Item("DamReg"))
                    ChoiceCmd.ExecuteNonQuery()
                End With
            Next
            Trans.Commit()

            'Show success message
            varGPMain.ShowMessage(clGPCommonMain.MessageTypes.ActionSuccessfull, Nothing)
            PostChoices = True

        Catch ex1 As Exception
            varGPMain.ShowError(ex1)
            Try
                ' Trans is Nothing if BeginTransaction itself failed, so a failing rollback is
                ' ignored.
                Trans.Rollback()
            Catch ex2 As Exception
            End Try
        End Try
        ChoiceCmd.Connection.Close()
    End Function
#End Region

#Region " PostMatings "

    ''' <summary>
    ''' Devisa takes no matings from GenePro: the user is told so and nothing is posted.
    ''' </summary>
    Public Function PostMatings(ByRef Matings As dsMatings, ExcludePregAnis As Boolean) As Boolean Implements clDataProvider.PostMatings
        varGPMain.ShowError(clGPCommonMain.ErrMsgTypes.DevisaPostMatingNotSupported)
        Return False
    End Function

#End Region

    Public Property MailType() As Integer Implements clDataProvider.MailType
        Get
            Return m_MailType
        End Get
        Set(ByVal Value As Integer)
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
            Return m_SMTP
        End Get
    End Property

    Function GetSpecieStrings(ByVal lang As clGPCommonMain.LangTypes) As ArrayList Implements clDataProvider.GetSpecieStrings
        ' Devisa herds are cattle, the program's own words, so no species strings are given.
        Return New ArrayList
    End Function
End Class
