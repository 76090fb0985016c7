' Acts as the application's central shared object. The constructor records the connection string,
' data provider and startup folder, loads the language resources, upgrades the Access database
' schema to the current version, loads the trait definitions with the user's saved visibility and
' order, and looks up the active herd. Localized text flows through getResString, which also swaps
' species phrases, into form captions, menus, DevExpress components and the message, confirm and
' error boxes keyed by enum numbers. The other members fill DataSets through OLE DB queries scoped
' to ActiveDB, copy TraitList values into policy trait rows and grid columns, compact the
' database, check registration, and load or save the GPSysInfo settings. TraitList and Settings
' are shared state read by many methods, several of which reach them through the global varGPMain
' rather than Me, and the list loaders filter by EBV type only after LoadSettings has set
' Settings.FilterEBVType.
Option Strict Off
Option Explicit On


Imports Scripting
Imports System.Drawing
Imports System.IO
Imports System.Collections
Imports System.Data.OleDb


''' <summary>
''' The constructor stores the new instance in the global varGPMain. ApplyUserTraitOptions, the
''' policy trait helpers and some query loaders go through that global rather than Me, so with more
''' than one instance they read and change the most recently constructed one.
''' </summary>
Public Class clGPCommonMain

    ''' <summary>
    ''' Holds the startup folder, ending in a backslash unless empty. ChangeLang loads
    ''' GPResources.dll from here, and GetCompIDCode takes the drive from its first two characters.
    ''' </summary>
    Private mvar_dllPath As String
    Private mvar_herdID As Integer
    Private mvar_conString As String
    Private mvar_dbFile As String
    ''' <summary>
    ''' Stays Nothing when the resource assembly fails to load; getResString then returns an empty
    ''' string for every key.
    ''' </summary>
    Private mvar_resources As System.Resources.ResourceManager

    ''' <summary>
    ''' Fixed when the instance is created; CheatCheckOK reports an error once today is more than
    ''' one day past it.
    ''' </summary>
    Private progStartRunDate As Date = Date.Today

    ''' <summary>
    ''' Each element is indexed as a pair: (0) is the phrase to find and (1) its replacement.
    ''' CorrectPhraseForSpecie applies the pairs in list order, so a later pair sees the output of
    ''' earlier ones.
    ''' </summary>
    Private SpecieStrings As New ArrayList

    Public data As clDataProvider
    Public SourceType As xfrmMain.Provider 'specifies what program is using the common code
    ''' <summary>
    ''' Trait definitions from the data provider, changed in place by ApplyUserTraitOptions. Their
    ''' DBFieldPos is matched against the TraitNum of policy trait rows, and AddTraitColumns numbers
    ''' trait t as element t - 1.
    ''' </summary>
    Public TraitList() As clDataProvider.TraitDef
    Public dsAnimals As dsDPAnimals

    Public appName As String = "DorriFen [Genetics] v12-12-2025 (.NET 4.8)"
    Public regUser As String = "not registered" 'holds the name of the registered user
    ''' <summary>
    ''' CheckRegistration resets this to Date.MinValue on each call and sets it to the first day of
    ''' the month after the registered month only when the code matches.
    ''' </summary>
    Public regDate As Date = Date.MinValue 'holds the date up to where the app is registered
    Public herdName As String = "" 'holds the name of the current open comp version

    Public Admin_Debugging As Boolean = False 'allows current logged in user to troubleshoot GP

    ''' <summary>
    ''' Filled by LoadSettings from the first GPSysInfo row and written back by SaveSettings; until
    ''' LoadSettings runs, every member holds its type's default.
    ''' </summary>
    Public Settings As SettingsType

    ''' <summary>
    ''' The steps run in a fixed order: language resources first so later strings resolve, then the
    ''' schema upgrade before the provider and the trait options touch the database, and the herd
    ''' last. Because mvar_herdID is read only after UpdateDB, any upgrade step that uses ActiveDB
    ''' sees 0.
    ''' </summary>
    Public Sub New(ByVal callApp As xfrmMain.Provider, ByVal lang As LangTypes, ByVal StartupPath As String, ByVal constring As String, ByRef DataProvider As clDataProvider, ByVal dbFile As String)
        ' Set first because ApplyUserTraitOptions, called below, works on varGPMain rather than
        ' Me.
        varGPMain = Me
        SourceType = callApp
        mvar_conString = constring
        mvar_dbFile = dbFile
        data = DataProvider
        ' Adds a trailing backslash so file names can be appended directly: "C:\App" becomes
        ' "C:\App\", and ChangeLang then loads "C:\App\GPResources.dll". An empty path stays
        ' empty.
        If StartupPath <> "" Then
            If Mid(StartupPath, Len(StartupPath), 1) <> "\" Then StartupPath = StartupPath & "\"
        End If
        mvar_dllPath = StartupPath

        ChangeLang(lang)
        ' Uses the provider, so DataProvider must already be set; the phrase pairs are chosen by
        ' the same language as the resources.
        SpecieStrings = data.GetSpecieStrings(lang)

        ' Runs every pending schema step and the null clean-up of the trait columns.
        ' ApplyUserTraitOptions below reads SavedStuff, a table created only by the version 26
        ' step, so this call must come first.
        UpdateDB()
        data.Init()

        TraitList = data.GetTraitDefs
        ' Must follow GetTraitDefs, because it overrides Visible and ViewPos of the list just
        ' loaded and computes RealViewPos from them.
        varGPMain.ApplyUserTraitOptions()

        mvar_herdID = data.GetHerdID
        ' The upgrade to version 1 gave the policy runs herd ID 0, as the herd was not known yet.
        If policyRunsNeedHerd Then
            ' OLE DB binds ? placeholders by position, so the parameter's name does not matter;
            ' the connection opened by GetNewCon is closed right after.
            Dim updCmd As New OleDbCommand("UPDATE PolicyRuns SET HerdID=? WHERE HerdID=0", GetNewCon)
            updCmd.Parameters.Add("HerdID", OleDbType.Integer).Value = ActiveDB
            updCmd.ExecuteNonQuery()
            updCmd.Connection.Close()
            policyRunsNeedHerd = False
        End If

        ' ExecuteScalar returns Nothing when no Herds row has this ID, so herdName is then Nothing
        ' rather than empty.
        Dim dbCon As New OleDbCommand("SELECT Name FROM Herds WHERE ID=" & ActiveDB, GetNewCon)
        herdName = dbCon.ExecuteScalar
        dbCon.Connection.Close()
    End Sub

    ''' <summary>
    ''' Herd ID that the loaders and the version 1 upgrade put into their queries; setting it does
    ''' not refresh herdName.
    ''' </summary>
    Public Property ActiveDB() As Integer
        Get
            ActiveDB = mvar_herdID
        End Get
        Set(ByVal Value As Integer)
            mvar_herdID = Value
        End Set
    End Property

    Public ReadOnly Property DBLocation() As String
        Get
            DBLocation = mvar_dbFile
        End Get
    End Property

    Public ReadOnly Property dbPassword() As String
        Get
            dbPassword = ""
        End Get
    End Property

    Public ReadOnly Property ConString() As String
        Get
            ConString = mvar_conString
        End Get
    End Property

    ''' <summary>
    ''' Maps the enum to a resource base name; for example, LangTypes.Afrikaans gives
    ''' "GPResources.Afrikaans". Any value outside the two cases falls back to English. A load
    ''' failure only shows a message and leaves mvar_resources as it was, which at construction is
    ''' Nothing.
    ''' </summary>
    Public Sub ChangeLang(ByVal lang As LangTypes)
        Dim langF As String = ""
        Dim langAssembly As System.Reflection.Assembly
        Select Case lang
            Case LangTypes.Afrikaans
                langF = "Afrikaans"
            Case LangTypes.English
                langF = "English"
        End Select
        If Trim(langF) = "" Then langF = "English"
        Try
            langAssembly = System.Reflection.Assembly.LoadFile(mvar_dllPath & "GPResources.dll")
            mvar_resources = New System.Resources.ResourceManager("GPResources." & langF, langAssembly)
        Catch ex As Exception
            MsgBox("Unable to langauge assembly. Make sure the language assembly (GPResources.dll) is installed on this computer.", MsgBoxStyle.Critical, "Language Assembly Faild!")
        End Try
        langAssembly = Nothing
    End Sub

    Public ReadOnly Property DLLPath() As String
        Get
            DLLPath = mvar_dllPath
        End Get
    End Property

    ''' <summary>
    ''' Changes the phrase in place only when SourceType is the sheep provider; other sources get
    ''' the text unchanged. A phrase ending in "~" is replaced only where a space or the end of the
    ''' text follows it: the pair ("cow~", "ewe") turns "cow cowboy" into "ewe cowboy", while the
    ''' plain pair ("cow", "ewe") gives "ewe eweboy". The "~" branch also trims outer spaces.
    ''' Replace is case-sensitive, so AlsoLCase adds a second pass with both sides lowercased.
    ''' </summary>
    Public Sub CorrectPhraseForSpecie(ByRef str As String, Optional ByVal AlsoLCase As Boolean = False)
        ' In VB, comparing with "" is also true for Nothing, so a missing resource passes through
        ' as Nothing.
        If str = "" Then Exit Sub

        If SourceType <> xfrmMain.Provider.DorriFenSHEEP Then Exit Sub

        Dim i As Integer
        Dim translatee, translate As String
        For i = 0 To SpecieStrings.Count - 1
            translatee = SpecieStrings(i)(0)
            translate = SpecieStrings(i)(1)
            If Right(translatee, 1) = "~" Then
                str = Trim(Replace(str & " ", Mid(translatee, 1, Len(translatee) - 1) & " ", translate & " "))
            Else
                str = Replace(str, translatee, translate)
            End If

            If AlsoLCase Then
                If Right(translatee, 1) = "~" Then
                    str = Trim(Replace(str & " ", LCase(Mid(translatee, 1, Len(translatee) - 1)) & " ", LCase(translate) & " "))
                Else
                    str = Replace(str, LCase(translatee), LCase(translate))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' As the Default property, the instance can be indexed directly, as in varGPMain("errmsg"). A
    ''' key missing from the resources yields Nothing, which is why the tooltip and hint code tests
    ''' the result with Is Nothing.
    ''' </summary>
    Default Public ReadOnly Property getResString(ByVal name As String) As String
        Get
            If Not mvar_resources Is Nothing Then
                Dim result As String = mvar_resources.GetString(name)
                CorrectPhraseForSpecie(result)
                getResString = result
            Else
                getResString = ""
            End If
        End Get
    End Property

    ''' <summary>
    ''' Maps every tag to font size 6 for use as AdjustLabelFontSizesByTag. The comparer ignores
    ''' case, so "Title" and "TITLE" are the same key and SortedList.Add throws ArgumentException on
    ''' such a duplicate. An empty array gives an empty list.
    ''' </summary>
    Public Function AddLangTagsToResize(ByRef tags As String()) As SortedList

        Dim i As Integer
        Dim str As New SortedList(New CaseInsensitiveComparer)

        For i = 0 To UBound(tags)
            str.Add(tags(i), 6)
        Next i

        AddLangTagsToResize = str

    End Function

    ''' <summary>
    ''' The menu text carries the resource key between its first character and the first ")" after
    ''' it. With namespace "frm_" and text "(mnuFile)", InStr gives 9, Mid takes 7 characters, and
    ''' the key is "frm_mnuFile". Text without ")" makes the Mid length negative; the exception is
    ''' swallowed, the text is kept, and submenus are still processed.
    ''' </summary>
    Private Sub LoadMenuStrings(ByVal formNamespace As String, ByRef menuItem As MenuItem)
        Dim i As Integer

        Try
            menuItem.Text = getResString(formNamespace & Mid(menuItem.Text, 2, InStr(2, menuItem.Text, ")") - 2))
        Catch ex As Exception
        End Try

        For i = 0 To menuItem.MenuItems.Count - 1
            LoadMenuStrings(formNamespace, menuItem.MenuItems(i))
        Next i
    End Sub

    ''' <summary>
    ''' control is late bound, so anything with a Font property works, including DevExpress
    ''' appearance objects. The new font keeps the family and style and takes the point size stored
    ''' for the tag; a Nothing tag, or one not in the list, leaves the font alone.
    ''' </summary>
    Private Sub AdjustFont(ByVal control As Object, ByVal tag As String, ByRef AdjustLabelFontSizesByTag As SortedList)
        If Not tag Is Nothing Then
            If AdjustLabelFontSizesByTag.ContainsKey(tag) Then
                Dim f As System.Drawing.Font = control.font
                control.font = New Drawing.Font(f.FontFamily, AdjustLabelFontSizesByTag(tag), f.Style, GraphicsUnit.Point)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Matches on the exact runtime type name, so a class derived from one of these controls is not
    ''' captioned. Its child controls are still visited by the recursive call at the end of the
    ''' loop.
    ''' </summary>
    Private Sub LoadControlsStrings(ByRef formNamespace As String, ByRef controls As Control.ControlCollection, Optional ByRef AdjustLabelFontSizesByTag As SortedList = Nothing)
        Dim i As Integer
        Dim str As String
        Dim oType As Type

        If controls Is Nothing Then Exit Sub

        For i = 0 To controls.Count - 1

            oType = controls.Item(i).GetType

            Select Case oType.ToString
                Case "System.Windows.Forms.Label", "System.Windows.Forms.Button", "System.Windows.Forms.CheckBox", "System.Windows.Forms.RadioButton", "System.Windows.Forms.GroupBox", _
                "DevExpress.XtraEditors.SimpleButton", "DevExpress.XtraEditors.LabelControl", "DevExpress.XtraBars.Docking.DockPanel", "DevExpress.XtraNavBar.NavBarGroup", _
                "DevExpress.XtraNavBar.NavBarItem", "DevExpress.XtraEditors.GroupControl", "DevExpress.XtraEditors.CheckEdit"
                    ' A Tag of "skip" keeps the control's designer text; any other tag is appended
                    ' to the namespace to form the key.
                    If controls.Item(i).Tag <> "skip" Then controls.Item(i).Text = getResString(formNamespace & controls.Item(i).Tag)
                    ' Only these two types get a tooltip, read from the same key with "_tt" added;
                    ' a missing tooltip resource becomes an empty string.
                    If oType.ToString = "DevExpress.XtraEditors.SimpleButton" Or oType.ToString = "DevExpress.XtraEditors.CheckEdit" Then
                        str = getResString(formNamespace & controls.Item(i).Tag & "_tt")
                        CObj(controls.Item(i)).ToolTip = IIf(str Is Nothing, "", str)
                    End If
                    If Not AdjustLabelFontSizesByTag Is Nothing Then
                        ' A GroupControl draws its caption from AppearanceCaption, so that
                        ' object's font is the one resized.
                        If oType.ToString = "DevExpress.XtraEditors.GroupControl" Then
                            AdjustFont(CObj(controls.Item(i)).AppearanceCaption, controls.Item(i).Tag, AdjustLabelFontSizesByTag)
                        Else
                            AdjustFont(controls.Item(i), controls.Item(i).Tag, AdjustLabelFontSizesByTag)
                        End If
                    End If
                ' ListView is matched only so that it gets no text; its children are still visited
                ' below.
                Case "System.Windows.Forms.ListView"
                Case "System.Windows.Forms.TabPage"
                    DirectCast(controls.Item(i), System.Windows.Forms.TabPage).Text = getResString(formNamespace & DirectCast(controls.Item(i), System.Windows.Forms.TabPage).Tag)
            End Select
            ' Recurses into every control's children, so the whole tree under the form is
            ' processed depth first.
            Call LoadControlsStrings(formNamespace, controls.Item(i).Controls, AdjustLabelFontSizesByTag)
        Next i
    End Sub

    ''' <summary>
    ''' Appends "_" to a non-empty namespace, so with namespace "frmMain" a control tagged "Title"
    ''' reads key "frmMain_Title"; an empty namespace uses the tag alone. The form title, the
    ''' classic MainMenu items and the control tree are handled in that order. Since formNamespace
    ''' is ByVal, the caller's string gets no underscore.
    ''' </summary>
    Public Sub LoadResStrings(ByVal formNamespace As String, ByRef form As System.Windows.Forms.Form, Optional ByRef AdjustLabelFontSizesByTag As SortedList = Nothing)
        If formNamespace <> "" Then formNamespace = formNamespace & "_"

        Dim i As Integer
        Dim lForm As System.Windows.Forms.Form
        With form
            lForm = form
            lForm.Text = getResString(formNamespace & form.Tag)
            If Not lForm.Menu Is Nothing Then
                For i = 0 To lForm.Menu.MenuItems.Count - 1
                    LoadMenuStrings(formNamespace, lForm.Menu.MenuItems(i))
                Next
            End If
            Call LoadControlsStrings(formNamespace, lForm.Controls, AdjustLabelFontSizesByTag)
            lForm = Nothing
        End With
    End Sub

    ''' <summary>
    ''' Handles components outside a form's control tree, such as DevExpress bars, bar items, grid
    ''' bands and columns. Unlike the form overload it adds no "_", so formNamespace is used exactly
    ''' as passed. Each item runs in its own Try, so an item whose text holds no key is skipped and
    ''' the rest are still processed.
    ''' </summary>
    Public Sub LoadResStrings(ByRef formNamespace As String, ByRef cArr As ArrayList, Optional ByRef AdjustLabelFontSizesByTag As SortedList = Nothing)

        Dim i As Integer
        Dim tStr, str, ctlType As String
        For i = 0 To cArr.Count - 1
            If Not cArr.Item(i) Is Nothing Then
                ctlType = cArr.Item(i).GetType.ToString

                Try
                    ' A bar's text holds its key in the form "(key)"; ampersands in the resource
                    ' string are removed from the bar title.
                    If ctlType = "DevExpress.XtraBars.Bar" Then
                        cArr.Item(i).Text = Replace(getResString(formNamespace & Mid(cArr.Item(i).Text, 2, InStr(cArr.Item(i).Text, ")") - 2)), "&", "")
                    ElseIf ctlType = "DevExpress.XtraGrid.Views.BandedGrid.GridBand" Or ctlType = "DevExpress.XtraGrid.Views.BandedGrid.BandedGridView" Then
                        tStr = Mid(cArr.Item(i).caption, InStr(cArr.Item(i).Caption, "{=") + 2)
                        If ctlType = "DevExpress.XtraGrid.Views.BandedGrid.BandedGridView" Then
                            cArr.Item(i).ViewCaption = getResString(formNamespace & tStr)
                        Else
                            cArr.Item(i).Caption = getResString(formNamespace & tStr)
                        End If

                        ' The header font is looked up under the key taken from the caption, not
                        ' under a Tag.
                        If Not AdjustLabelFontSizesByTag Is Nothing Then AdjustFont(cArr.Item(i).AppearanceHeader, tStr, AdjustLabelFontSizesByTag)
                    ElseIf Not cArr.Item(i).Tag Is Nothing Then

                        ' For the listed types the Tag is the key; tab pages and dock panels take
                        ' the text as Text, the others as Caption.
                        If ctlType = "DevExpress.XtraBars.BarSubItem" Or ctlType = "DevExpress.XtraBars.BarButtonItem" Or ctlType = "DevExpress.XtraBars.BarCheckItem" Or ctlType = "DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn" Or ctlType = "DevExpress.XtraNavBar.NavBarGroup" _
                        Or ctlType = "DevExpress.XtraNavBar.NavBarItem" Or ctlType = "DevExpress.XtraTab.XtraTabPage" Or ctlType = "DevExpress.XtraGrid.Columns.GridColumn" Or ctlType = "DevExpress.XtraTreeList.Columns.TreeListColumn" Or ctlType = "DevExpress.XtraBars.Docking.DockPanel" Then
                            If ctlType = "DevExpress.XtraTab.XtraTabPage" Or ctlType = "DevExpress.XtraBars.Docking.DockPanel" Then
                                cArr.Item(i).Text = getResString(formNamespace & cArr.Item(i).Tag)
                            Else
                                cArr.Item(i).caption = getResString(formNamespace & cArr.Item(i).Tag)
                            End If

                            ' Bar buttons, check items and navigation items show the "_tt"
                            ' resource as a Hint, and grid columns as a ToolTip; tree list columns
                            ' get no tooltip.
                            If ctlType = "DevExpress.XtraBars.BarButtonItem" Or ctlType = "DevExpress.XtraNavBar.NavBarGroup" Or ctlType = "DevExpress.XtraBars.BarCheckItem" Or ctlType = "DevExpress.XtraNavBar.NavBarItem" Then
                                str = getResString(formNamespace & cArr.Item(i).Tag & "_tt")
                                cArr.Item(i).Hint = IIf(str Is Nothing, "", str)
                            ElseIf ctlType = "DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn" Or ctlType = "DevExpress.XtraGrid.Columns.GridColumn" Then
                                str = getResString(formNamespace & cArr.Item(i).Tag & "_tt")
                                cArr.Item(i).ToolTip = IIf(str Is Nothing, "", str)
                            End If

                            If Not AdjustLabelFontSizesByTag Is Nothing Then AdjustFont(cArr.Item(i), cArr.Item(i).Tag, AdjustLabelFontSizesByTag)
                        End If
                    End If
                Catch ex As Exception

                End Try

            End If
        Next i
    End Sub

    '-----------------------------------------------------------
    'Description: messagebox with yes/no
    '   settings: what, param(array)
    'Returns    : true/false (yes/no)
    'Date       : 2013/08/30
    '-----------------------------------------------------------
    Public Function Confirm(ByVal what As ConfirmTypes, Optional ByRef param As Object() = Nothing) As Boolean
        Dim str As String
        Dim i As Integer
        ' The enum is concatenated as its number, so ConfirmTypes.SyncData reads key
        ' "msg_confirm_1". [param1], [param2] and so on are replaced by the trimmed param(0),
        ' param(1) and so on, and [NL] by a line break. Returns True only when the user answers
        ' Yes.
        str = getResString("msg_confirm_" & what)
        With what
            If Not param Is Nothing Then
                For i = 0 To param.Length - 1
                    str = Replace(str, "[param" & i + 1 & "]", Trim(param.GetValue(i)))
                Next i
            End If
        End With
        str = Replace(str, "[NL]", ControlChars.NewLine)
        Confirm = (MsgBox(str, MsgBoxStyle.Question + MsgBoxStyle.YesNo, getResString("msg_confirm")) = MsgBoxResult.Yes)
    End Function

    '-----------------------------------------------------------
    'Description: show an alert type message
    '   settings: what, param(array)
    'Returns    : none
    'Date       : 2013/08/30
    '-----------------------------------------------------------
    Public Function ShowMessage(ByVal what As MessageTypes, Optional ByRef param As Object() = Nothing) As Boolean
        Dim str As String
        Dim i As Integer
        ' The key is "msg_" plus the enum's number, so MessageTypes.SaveSuccess reads "msg_1".
        ' Parameters are inserted untrimmed, unlike in Confirm.
        str = getResString("msg_" & what)
        If Not param Is Nothing Then
            For i = 0 To param.Length - 1
                str = Replace(str, "[param" & i + 1 & "]", param.GetValue(i))
            Next i
        End If
        str = Replace(str, "[NL]", ControlChars.NewLine)
        ' The box has only an OK button, and CBool turns its nonzero MsgBoxResult into True.
        ShowMessage = CBool(MsgBox(str, MsgBoxStyle.Information, "GenePro"))
    End Function

    '-----------------------------------------------------------
    'Description: raise an error
    '   settings: what, param(array)
    'Returns    : none
    'Date       : 2013/08/30
    '-----------------------------------------------------------
    Public Sub ThrowErrMsg(ByVal what As ErrMsgTypes, Optional ByRef param As Object() = Nothing)
        Dim str As String
        Dim i As Integer
        ' The key is "errmsg_" plus the enum number; since the list starts at 1,
        ' ErrMsgTypes.DateInFuture reads "errmsg_3". The localized text becomes the message of a
        ' plain Exception, which ShowError(Exception) can later display unchanged.
        str = getResString("errmsg_" & what)
        If Not param Is Nothing Then
            If Not param Is Nothing Then
                For i = 0 To param.Length - 1
                    str = Replace(str, "[param" & i + 1 & "]", param.GetValue(i))
                Next i
            End If
        End If
        str = Replace(str, "[NL]", ControlChars.NewLine)
        Throw (New Exception(str))
    End Sub

    '-----------------------------------------------------------
    'Description: Shows a message box with an error message - used in try/catch statements
    '   settings: ex
    'Returns    : none
    'Date       : 2013/08/30
    '-----------------------------------------------------------
    Public Sub ShowError(ByVal err As Exception)
        ' The title comes from resource "errmsg" with [NL] markers expanded; a Nothing exception
        ' shows nothing.
        If Not err Is Nothing Then MsgBox(err.Message, MsgBoxStyle.Exclamation, Replace(getResString("errmsg"), "[NL]", ControlChars.NewLine))
    End Sub

    '-----------------------------------------------------------
    'Description: Shows a message box with an error message
    '   settings: what, param(array)
    'Returns    : none
    'Date       : 2013/08/30
    '-----------------------------------------------------------
    Public Sub ShowError(ByVal what As ErrMsgTypes, Optional ByRef param As Object() = Nothing)
        Dim str As String
        Dim i As Integer
        ' Builds the same "errmsg_" key as ThrowErrMsg but shows the text instead of throwing;
        ' CheatCheckOK uses this overload for DateInFuture.
        str = getResString("errmsg_" & what)
        With what
            If Not param Is Nothing Then
                For i = 0 To param.Length - 1
                    str = Replace(str, "[param" & i + 1 & "]", param.GetValue(i))
                Next i
            End If
        End With
        MsgBox(Replace(str, "[NL]", ControlChars.NewLine), MsgBoxStyle.Exclamation, getResString("errmsg"))
    End Sub

#Region "DataOperations"

    ''' <summary>
    ''' Returns the index into Rows, where deleted rows still take up positions, so the result can
    ''' be passed straight back to Rows(i). Deleted rows are skipped because reading their fields
    ''' throws. Returns -1 when no live row matches; the comparison is late bound under Option
    ''' Strict Off.
    ''' </summary>
    Public Function GetDSItemPos(ByRef ds As DataSet, ByVal LookupValue As Object, Optional ByVal LookupField As String = "ID", Optional ByVal TableNum As Integer = 0) As Long
        Dim i As Integer
        For i = 0 To ds.Tables(TableNum).Rows.Count - 1
            With ds.Tables(TableNum).Rows(i)
                If .RowState = DataRowState.Deleted Then GoTo SkipRow
                If .Item(LookupField) = LookupValue Then Return i
            End With
SkipRow:
        Next i
        Return -1
    End Function

    ''' <summary>
    ''' The first pass without SelectVal takes the first row whose value differs from
    ''' NotSelectValue; with SelectVal it takes the row holding SelectVal. The second pass runs only
    ''' when SelectVal matched nothing and falls back to the first non-excluded row. With values
    ''' -999, 5 and 7, SelectVal 7 selects 7 and SelectVal 9 selects 5. An empty table leaves
    ''' EditValue unchanged, and any exception is swallowed.
    ''' </summary>
    Public Sub SelectFirstxLU(ByRef xLU As Object, ByRef ds As DataSet, Optional ByVal ValueField As String = "ID", Optional ByVal TableNum As Integer = 0, Optional ByVal NotSelectValue As Object = -999, Optional ByVal SelectVal As Object = Nothing)
        'selects the first non-blank option in this lookup - assumes that the first item on the list is blank, if any
        Try
            Dim i As Integer
            For i = 0 To ds.Tables(TableNum).Rows.Count - 1
                If ds.Tables(TableNum).Rows(i).Item(ValueField) <> NotSelectValue Then
                    If SelectVal Is Nothing Then
                        xLU.EditValue = ds.Tables(TableNum).Rows(i).Item(ValueField)
                        Exit Sub
                    Else
                        If ds.Tables(TableNum).Rows(i).Item(ValueField) = SelectVal Then
                            xLU.EditValue = SelectVal
                            Exit Sub
                        End If
                    End If
                End If
            Next i
            For i = 0 To ds.Tables(TableNum).Rows.Count - 1
                If ds.Tables(TableNum).Rows(i).Item(ValueField) <> NotSelectValue Then
                    xLU.EditValue = ds.Tables(TableNum).Rows(i).Item(ValueField)
                    Exit Sub
                End If
            Next i
        Catch ex As Exception

        End Try
    End Sub

    Public Function GetYesNO(ByVal Yes As Boolean) As String
        ' Reads the yes text from resource key "20" and the no text from key "21".
        Return IIf(Yes, getResString("20"), getResString("21"))
    End Function

    ''' <summary>
    ''' Emits traits in ViewPos order: the outer loop walks positions 1 to the trait count, and the
    ''' inner loop adds every trait at that position. With ViewPos 2, 1, 3, the rows come out as the
    ''' second, first and third traits. A ViewPos of 0 or above the count is never reached, and two
    ''' traits sharing a position both appear in list order. Rows are appended, so the caller clears
    ''' ds if needed.
    ''' </summary>
    Public Sub LoadQuickTraitList(ByRef ds As dsLists, Optional ByVal IncludeNonVisisble As Boolean = False)
        Dim i, j As Integer
        Dim row As DataRow
        Dim pos As Integer = 1
        For i = 0 To UBound(TraitList)
            For j = 0 To UBound(TraitList)
                If TraitList(j).ViewPos = pos And (TraitList(j).Visible Or IncludeNonVisisble) Then
                    row = ds.Lists.NewRow
                    row.Item("ID") = TraitList(j).DBFieldPos
                    row.Item("DisplayOrder") = TraitList(j).ViewPos
                    row.Item("Code") = TraitList(j).Code
                    row.Item("Name") = TraitList(j).Name
                    row.Item("Description") = TraitList(j).Code & " - " & TraitList(j).Name
                    ds.Lists.Rows.Add(row)
                End If
            Next j
            pos = pos + 1
        Next i
    End Sub

    ''' <summary>
    ''' Reads the saved choice for this source and provider SubType from SavedStuff. Data holds
    ''' ";"-separated entries of the form "DBFieldPos,flag,ViewPos", where flag "Y" means visible
    ''' and anything else hidden; "3,Y,1;5,N,2" shows field 3 first and hides field 5. Only the
    ''' first matching row is used, entries for unknown fields are ignored, and each entry needs all
    ''' three parts. Without a row, the defaults from GetTraitDefs stay.
    ''' </summary>
    Public Sub ApplyUserTraitOptions()
        Dim dbCon As New OleDbCommand("SELECT ID, Data FROM SavedStuff WHERE Context=" & varGPMain.SourceType & " AND i1=" & varGPMain.data.SubType, varGPMain.GetNewCon)
        Dim dbRead As OleDbDataReader
        Dim traits() As String
        Dim traitI() As String
        Dim i, j As Integer

        For i = 0 To UBound(varGPMain.TraitList)
            varGPMain.TraitList(i).RealViewPos = varGPMain.TraitList(i).ViewPos 'assign real view position to be used for this specific match - is the number of lower ordered visible traits + 1
        Next

        dbRead = dbCon.ExecuteReader
        If dbRead.Read Then

            traits = Split(dbRead.GetString(1), ";")

            For i = 0 To UBound(varGPMain.TraitList)
                For j = 0 To UBound(traits)
                    traitI = Split(traits(j), ",")

                    If varGPMain.TraitList(i).DBFieldPos = traitI(0) Then
                        varGPMain.TraitList(i).Visible = (traitI(1) = "Y")
                        varGPMain.TraitList(i).ViewPos = traitI(2)
                    End If
                Next
            Next
        End If

        dbRead.Close()
        dbCon.Connection.Close()

        ' RealViewPos counts the visible traits whose ViewPos is at or below this trait's,
        ' including the trait itself if visible. With ViewPos 1 visible, 2 hidden and 3 visible,
        ' the results are 1, 1 and 2, so a hidden trait shares the place of the visible one before
        ' it. Two visible traits with the same ViewPos both get a count that includes both.
        Dim SmallerVisiblePos As Integer
        For i = 0 To UBound(varGPMain.TraitList)
            SmallerVisiblePos = 0
            For j = 0 To UBound(varGPMain.TraitList)
                If varGPMain.TraitList(j).ViewPos <= varGPMain.TraitList(i).ViewPos And varGPMain.TraitList(j).Visible Then
                    SmallerVisiblePos = SmallerVisiblePos + 1
                End If
            Next
            varGPMain.TraitList(i).RealViewPos = SmallerVisiblePos
        Next

    End Sub

    '----------------------------------------------------------------
    'Description: this sorts the position of traits bases on what was
    '   selected on the trait selection for displaying traits for GP beef
    '   see comments for the xfrmTraits class
    'Arguments  : dsBPTraits (the dataset to be sorted)
    'Returns    : none
    'Date       : 2013/08/30
    '----------------------------------------------------------------
    Public Sub SortPolicyTraits(ByRef dsBPTraits As dsBreedPolicyTraits)
        Dim i, j As Integer
        Dim drBPTraits As DataRow
        ' Copies the user's ViewPos and Visible into each policy trait row whose TraitNum equals a
        ' trait's DBFieldPos; rows without a matching trait keep their values.
        For i = 0 To dsBPTraits.BreedPolicyTraits.Rows.Count - 1
            drBPTraits = dsBPTraits.BreedPolicyTraits.Rows(i)
            For j = 0 To UBound(varGPMain.TraitList)
                If drBPTraits.Item("TraitNum") = varGPMain.TraitList(j).DBFieldPos Then
                    drBPTraits.Item("SortOrder") = varGPMain.TraitList(j).ViewPos
                    drBPTraits.Item("Visible") = varGPMain.TraitList(j).Visible
                End If
            Next j
        Next i
    End Sub

    '----------------------------------------------------------------
    'Description: this gets the trait definitions for the specified trait
    'Arguments  : dbFieldPos (integer indicating position)
    'Returns    : TraitDef (data type defined in clDataProvider)
    'Date       : 2013/08/30
    '----------------------------------------------------------------
    Public Function GetTraitByDBFieldPos(ByVal dbFieldPos As Integer) As clDataProvider.TraitDef
        Dim i As Integer
        Dim output As New clDataProvider.TraitDef
        ' The loop does not stop at a match, so with duplicates the last one wins; without any
        ' match, a new TraitDef with default members is returned.
        For i = 0 To UBound(TraitList)
            If TraitList(i).DBFieldPos = dbFieldPos Then output = TraitList(i)
        Next i

        Return output
    End Function

    '----------------------------------------------------------------
    'Description: this sorts the trait list to match the positions in
    '   GP beef's trait selection methodology
    '   see comments for the xfrmTraits class for more details
    'Arguments  : dsTraits (the dataset to sort)
    'Returns    : none
    'Date       : 2013/08/30
    '----------------------------------------------------------------
    Public Sub LinkBreedAVG(ByRef dsTraits As dsBreedPolicyTraits)
        Dim drTraits As DataRow
        Dim i, j As Integer
        ' For each policy row, copies the matching trait's averages rounded to its Decimals
        ' (HerdAvg 12.3456 with Decimals 2 becomes 12.35), plus its descriptive fields. D1 to D6
        ' are stored as ARGB integers: green when the flag is set and transparent when not.
        For i = 0 To dsTraits.BreedPolicyTraits.Rows.Count - 1
            drTraits = dsTraits.BreedPolicyTraits.Rows(i)
            For j = 0 To UBound(varGPMain.TraitList)
                If drTraits.Item("TraitNum") = varGPMain.TraitList(j).DBFieldPos Then

                    drTraits.Item("HasHerdAVG") = varGPMain.TraitList(j).HasHerdAvg

                    drTraits.Item("HerdAVG") = Math.Round(varGPMain.TraitList(j).HerdAvg, varGPMain.TraitList(j).Decimals)
                    drTraits.Item("HasBreedAVG") = varGPMain.TraitList(j).HasBreedAvg
                    drTraits.Item("BreedAVG") = Math.Round(varGPMain.TraitList(j).BreedAvg, varGPMain.TraitList(j).Decimals)
                    drTraits.Item("Category") = varGPMain.TraitList(j).Category
                    drTraits.Item("Description") = varGPMain.TraitList(j).Description
                    drTraits.Item("ExtremeNeg") = varGPMain.TraitList(j).ExtremeNeg
                    drTraits.Item("ExtremePos") = varGPMain.TraitList(j).ExtremePos
                    drTraits.Item("D1") = IIf(varGPMain.TraitList(j).D1, Color.Green.ToArgb, Color.Transparent.ToArgb)
                    drTraits.Item("D2") = IIf(varGPMain.TraitList(j).D2, Color.Green.ToArgb, Color.Transparent.ToArgb)
                    drTraits.Item("D3") = IIf(varGPMain.TraitList(j).D3, Color.Green.ToArgb, Color.Transparent.ToArgb)
                    drTraits.Item("D4") = IIf(varGPMain.TraitList(j).D4, Color.Green.ToArgb, Color.Transparent.ToArgb)
                    drTraits.Item("D5") = IIf(varGPMain.TraitList(j).D5, Color.Green.ToArgb, Color.Transparent.ToArgb)
                    drTraits.Item("D6") = IIf(varGPMain.TraitList(j).D6, Color.Green.ToArgb, Color.Transparent.ToArgb)
                    drTraits.Item("QuideLine") = varGPMain.TraitList(j).QuideLine
                End If
            Next j
        Next i
    End Sub

    '----------------------------------------------------------------
    'Description: this disables traits that were not selected to be
    '   included in the selection - i.e. if not in policy, and not available
    '   to be selected
    'Arguments  : dsBPTraits (dataset passed with all details)
    'Returns    : none
    'Date       : 2013/08/30
    '----------------------------------------------------------------
    Public Sub DisableNonPolicyTraits(ByRef dsBPTraits As dsBreedPolicyTraits)
        Dim Yes As Boolean
        Dim drTraits As DataRow
        Dim i As Integer
        ' Every row can be included except trait numbers 9 and 17 when the source is the beef
        ' provider and ShowTraitHelp is on. Those rows also have Used cleared, so an excluded
        ' trait cannot stay selected.
        For i = 0 To dsBPTraits.BreedPolicyTraits.Rows.Count - 1
            drTraits = dsBPTraits.BreedPolicyTraits.Rows(i)
            Yes = True
            If varGPMain.SourceType = xfrmMain.Provider.DorriFenBEEF And varGPMain.data.ShowTraitHelp Then
                Yes = (drTraits.Item("TraitNum") <> 9 And drTraits.Item("TraitNum") <> 17)
            End If
            drTraits.Item("CanInclude") = Yes
            If Yes = False Then drTraits.Item("Used") = False
            drTraits = Nothing
        Next i
    End Sub

    ''' <summary>
    ''' Shows only visible traits unless a row that is Used or Warn belongs to a hidden trait; the
    ''' filter is then cleared so that row stays in view. For example, one used hidden trait among
    ''' ten visible ones makes every row show.
    ''' </summary>
    Public Sub SetTraitVisibilityFilter(ByRef dsBPTraits As dsBreedPolicyTraits, ByRef bsBPTraits As BindingSource)
        Dim HasInvisible As Boolean = False
        Dim i, j As Integer
        For i = 0 To dsBPTraits.BreedPolicyTraits.Rows.Count - 1
            With dsBPTraits.BreedPolicyTraits.Rows(i)
                If .Item("Used") Or .Item("Warn") Then
                    For j = 0 To UBound(varGPMain.TraitList)
                        If .Item("TraitNum") = varGPMain.TraitList(j).DBFieldPos And Not varGPMain.TraitList(j).Visible Then HasInvisible = True
                    Next j
                End If
            End With
        Next i
        bsBPTraits.Filter = IIf(HasInvisible, "", "Visible=True")
    End Sub

    ''' <summary>
    ''' Puts each trait's columns (the prefixes' {prefix}{n}, n the trait's place in TraitList) into
    ''' the band in the traits' view order, showing the trait's field under its code; a form with
    ''' fewer columns than traits shows the traits it has columns for. Returns the trait numbers n
    ''' in that order.
    ''' </summary>
    Public Function AddTraitColumns(ByVal view As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView, ByVal band As DevExpress.XtraGrid.Views.BandedGrid.GridBand, ByVal prefixes() As String) As ICollection
        Dim col As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Dim order As New SortedList
        For t As Integer = 1 To UBound(TraitList) + 1
            ' The key ViewPos * 100 + t sorts by view position and breaks ties by list position.
            ' ViewPos 2, 1, 2 give keys 201, 102 and 203, so the order is traits 2, 1, 3. Keys
            ' stay distinct for up to 100 traits; beyond that, two traits can share a key and Add
            ' throws.
            order.Add(TraitList(t - 1).ViewPos * 100 + t, t)
        Next
        For Each t As Integer In order.Values
            For Each prefix As String In prefixes
                col = view.Columns.ColumnByName(prefix & t)
                If col Is Nothing Then Continue For
                ' Column names are the prefix plus the trait number, such as "colt3". The field
                ' name drops the first three characters of the prefix and adds DBFieldPos, so with
                ' DBFieldPos 12, "colt" binds "t12" and "cola" binds "a12". Only "colt" columns
                ' are captioned with the bare code; others get the code plus that suffix.
                col.FieldName = Mid(prefix, 4) & TraitList(t - 1).DBFieldPos
                col.Caption = TraitList(t - 1).Code & IIf(prefix = "colt", "", " " & Mid(prefix, 4))
                band.Columns.Add(col)
            Next
        Next
        ' Returns the SortedList's value collection, which holds the trait numbers in display
        ' order.
        Return order.Values
    End Function

#End Region

#Region "Access DB Functions"

    ''' <summary>
    ''' Each call opens a new connection that the caller owns and must close; the methods here close
    ''' it through cmd.Connection.Close().
    ''' </summary>
    Public Function GetNewCon() As OleDbConnection
        GetNewCon = New OleDbConnection(mvar_conString)
        GetNewCon.Open()
    End Function

    ''' <summary>
    ''' With no command, one is built from SQL on a new connection, and CloseCon is forced True so
    ''' that connection is not left open. The table mapping sends the adapter's default "Table"
    ''' result into the chosen table, and MissingSchemaAction.Add lets result columns missing from
    ''' the typed table be added. Fill errors are swallowed, so a failed query can leave the table
    ''' empty or partly filled.
    ''' </summary>
    Public Sub LoadDataset(ByRef ds As DataSet, Optional ByRef cmd As OleDbCommand = Nothing, Optional ByVal TableNum As Integer = 0, Optional ByVal CloseCon As Boolean = True, Optional ByVal ClearTableFirst As Boolean = True, Optional ByVal SQL As String = "")
        If cmd Is Nothing Then
            CloseCon = True
            cmd = New OleDbCommand(SQL, GetNewCon())
        End If
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)

        da.MissingSchemaAction = MissingSchemaAction.Add
        da.TableMappings.Add("Table", ds.Tables(TableNum).TableName)

        If ClearTableFirst Then ds.Tables(TableNum).Rows.Clear()

        Try
            da.Fill(ds, ds.Tables(TableNum).TableName)
        Catch ex As Exception

        End Try
        ' Fill leaves an already open connection open, so it is closed here unless the caller
        ' wants to reuse it.
        If CloseCon Then cmd.Connection.Close()
    End Sub

    ''' <summary>
    ''' Counts the rows of the first table that are not marked Deleted, unlike Rows.Count, which
    ''' includes them.
    ''' </summary>
    Public Function NumInDS(ByRef ds As DataSet) As Integer
        Dim i As Integer
        Dim total As Integer = 0
        For i = 0 To ds.Tables(0).Rows.Count - 1
            If ds.Tables(0).Rows(i).RowState <> DataRowState.Deleted Then total = total + 1
        Next
        Return total
    End Function

    ''' <summary>
    ''' Sets Field to newValue in every live row that holds oldValue; deleted rows are skipped
    ''' because their fields cannot be read.
    ''' </summary>
    Public Sub ReplaceDSField(ByRef ds As DataSet, ByVal Field As String, ByVal oldValue As Object, ByVal newValue As Object, Optional ByVal TableNum As Integer = 0)
        Dim i As Integer
        For i = 0 To ds.Tables(TableNum).Rows.Count - 1
            With ds.Tables(TableNum).Rows(i)
                If .RowState = DataRowState.Deleted Then GoTo SkipRow
                If .Item(Field) = oldValue Then .Item(Field) = newValue
            End With
SkipRow:
        Next i
    End Sub

    Public Sub LoadQuickBreedPolicies(ByRef ds As dsBreedPolicies)
        ' The Boolean is concatenated into the SQL as True or False. The EBV filter applies only
        ' when Settings.FilterEBVType is set, so LoadSettings must have run for it to take effect.
        Dim dbCon As New OleDbCommand("SELECT ID, Name, Modified, UseEBVIndexes FROM BreedPolicies WHERE SourceType=" & SourceType & IIf(Settings.FilterEBVType, " AND UseEBVIndexes=" & data.UseEBVIndexes, "") & " " & "ORDER BY Name ASC", varGPMain.GetNewCon)
        LoadDataset(ds, dbCon)
    End Sub

    Public Sub LoadQuickPolicyRuns(ByRef ds As dsBreedPolicies)
        ' CalcDate is aliased to Modified so the run list fills the same dsBreedPolicies columns
        ' as the policy list; runs are limited to the active herd and to policies of this source.
        Dim dbCon As New OleDbCommand("SELECT R.ID, R.Name, R.CalcDate AS Modified FROM BreedPolicies P, PolicyRuns R WHERE R.PolicyID=P.ID AND P.SourceType=" & SourceType & IIf(Settings.FilterEBVType, " AND P.UseEBVIndexes=" & data.UseEBVIndexes, "") & " AND HerdID=" & ActiveDB & " " & "ORDER BY R.Name ASC", varGPMain.GetNewCon)
        LoadDataset(ds, dbCon)
    End Sub

    Public Sub LoadQuickPriorities(ByRef ds As dsLists)
        Dim i As Integer
        Dim dRow As DataRow
        ' Clears every table of ds, then adds priorities 1 to 5 with names from resources "pr1" to
        ' "pr5".
        ds.Clear()
        For i = 1 To 5
            dRow = ds.Lists.NewListsRow
            dRow.Item("ID") = i
            dRow.Item("Name") = Me.GetResString("pr" & i)
            ds.Lists.Rows.Add(dRow)
        Next i
    End Sub

    ''' <summary>
    ''' All animals of the herd and the external ones: both sexes, active or not.
    ''' </summary>
    Public Sub LoadQuickAnimals(ByRef ds As dsQuickAnimals)
        LoadQuickAnimals(ds, True, True, True, True)
    End Sub

    ''' <summary>
    ''' With cows only and active only, Where becomes " AND D.Male=False AND (D.Active=True OR
    ''' A.DBID&lt;0)", and the AnimalDetails join is added in front of it. With both sexes and both
    ''' states, Where stays empty and no join is made; passing False for both flags of a pair
    ''' likewise applies no filter for that pair. Animals with a negative DBID are kept whatever
    ''' their herd or activity but are still filtered by sex. BreedingBulls replaces the active
    ''' choice with active animals plus breeding bulls.
    ''' </summary>
    Public Sub LoadQuickAnimals(ByRef ds As dsQuickAnimals, ByVal Cows As Boolean, ByVal Bulls As Boolean, ByVal Active As Boolean, ByVal NonActive As Boolean, Optional ByVal BreedingBulls As Boolean = False)
        Dim Where As String = ""
        Dim dbCon As New OleDbCommand("", GetNewCon)

        If Bulls And Not Cows Then Where = " AND D.Male=True"
        If Cows And Not Bulls Then Where = " AND D.Male=False"

        If BreedingBulls Then
            Where = Where & " AND (D.Active=True or D.BreedingBull=True or A.DBID<0)"
        Else
            If Active And Not NonActive Then Where = Where & " AND (D.Active=True OR A.DBID<0)"
            If NonActive And Not Active Then Where = Where & " AND (D.Active=False OR A.DBID<0)"
        End If

        If Where <> "" Then Where = " AND A.ID=D.Animal " & Where
        dbCon.CommandText = "SELECT A.ID, A.IDNr FROM Animals A " & IIf(Where = "", "", ", AnimalDetails D") & " WHERE (HerdID=" & ActiveDB & " OR A.DBID<0)" & Where & " ORDER BY IDnr ASC"

        LoadDataset(ds, dbCon)
    End Sub

#End Region

    ''' <summary>
    ''' Copies the database to .BAK before compacting into .TMP. File.Copy does not overwrite, so an
    ''' existing .BAK makes the method stop in the Catch without compacting. The original is
    ''' replaced only when .TMP was produced, and .BAK is deleted at the end. Every exception is
    ''' swallowed, so a failure part way leaves .BAK, and possibly .TMP, on disk. Jet needs the file
    ''' closed by all connections to compact it.
    ''' </summary>
    Public Sub CompactAndRepairDB()
        Try
            Dim bakFile As String = mvar_dbFile & ".BAK"
            Dim JetEng As New JRO.JetEngine
            File.Copy(mvar_dbFile, bakFile)
            If File.Exists(mvar_dbFile & ".TMP") Then File.Delete(mvar_dbFile & ".TMP")
            JetEng.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mvar_dbFile & ";JET OLEDB:Database Password=", "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mvar_dbFile & ".TMP;Jet OLEDB:Engine Type=5;JET OLEDB:Database Password=")
            JetEng = Nothing
            If File.Exists(mvar_dbFile & ".TMP") Then
                File.Delete(mvar_dbFile)
                File.Move(mvar_dbFile & ".TMP", mvar_dbFile)
            End If
            File.Delete(bakFile)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The dialog does the work; the result is True only when it closes with OK.
    ''' </summary>
    Public Function CompactDatabase(ByVal ShowConfirmation As Boolean, Optional ByVal ShowError As Boolean = True) As Boolean
        Dim frm As New xfrmCompactAndRepair(ShowConfirmation, ShowError)
        CompactDatabase = frm.ShowDialog() = Windows.Forms.DialogResult.OK
        frm.Dispose()
        frm = Nothing
    End Function

#Region "DB Conversions"

    ''' <summary>
    ''' Shared by GetDBVer and every upgrade step during UpdateDB, which sets it to a command on a
    ''' new connection and clears it afterwards.
    ''' </summary>
    Private cmd As OleDbCommand
    ''' <summary>
    ''' Each step begins its own transaction here; EndDBVerUpdate commits it, and UpdateDB rolls
    ''' back the open one on failure.
    ''' </summary>
    Private trans As OleDbTransaction
    ''' <summary>
    ''' Set by the version 1 step and cleared by the constructor once the runs have been moved to
    ''' the real herd.
    ''' </summary>
    Private policyRunsNeedHerd As Boolean = False

    ''' <summary>
    ''' Reads OwnerAnimal first as a probe. That column and GPSysInfo exist only from version 1 on,
    ''' so on an older file either query fails and the result stays 0, which sends UpdateDB into the
    ''' version 1 step.
    ''' </summary>
    Private Function GetDBVer() As Integer
        GetDBVer = 0
        Try
            cmd.CommandText = "SELECT OwnerAnimal FROM AnimalDetails"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "SELECT DBVer FROM GPSysInfo WHERE ID=1"
            GetDBVer = cmd.ExecuteScalar()
        Catch e As Exception

        End Try
    End Function

    ''' <summary>
    ''' Writes the version number inside the step's transaction and commits it with the step's
    ''' statements. There is no WHERE, so every GPSysInfo row gets the number.
    ''' </summary>
    Private Sub EndDBVerUpdate(ByVal ver As Integer)
        cmd.CommandText = "UPDATE GPSysInfo SET DBVer=" & ver
        cmd.ExecuteNonQuery()
        trans.Commit()
    End Sub

    ''' <summary>
    ''' Creates GPSysInfo with its single row (ID 1, version 0) and adds the owner and inbreeding
    ''' columns. It stamps every policy run with ActiveDB, which is still 0 during the constructor;
    ''' policyRunsNeedHerd lets the constructor replace that 0 later.
    ''' </summary>
    Private Sub UpdateDBToVer1()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'PRE FORMATTED DB - will only be used by some
        cmd.CommandText = "CREATE TABLE GPSysInfo (" & _
        "ID IDENTITY (1,1) CONSTRAINT pkGPSysInfo PRIMARY KEY," & _
        " DBVer INTEGER)"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "INSERT INTO GPSysInfo VALUES (1, 0)"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN OwnerAnimal BIT"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN BLUBInbreed DOUBLE"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE AnimalDetails SET OwnerAnimal=False, BLUBInbreed=0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN HerdID INTEGER"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET HerdID=" & ActiveDB
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(1)
        policyRunsNeedHerd = True
    End Sub

    Private Sub UpdateDBToVer2()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        ' Adds the block options of policy runs and gives existing runs their starting values
        ' (Algorihm 1, both factors 1, probability value 50), since new columns start empty.
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN Algorihm INTEGER"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockPolicyMin BIT"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockMinFactor DOUBLE"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockPolicyMax BIT"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockMaxFactor DOUBLE"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockPropability BIT"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockPropabilityVal DOUBLE"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET Algorihm=1, BlockPolicyMin=False, BlockMinFactor=1, BlockPolicyMax=False, BlockMaxFactor=1, BlockPropability=False, BlockPropabilityVal=50"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(2)
    End Sub

    Private Sub UpdateDBToVer3()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockTotalPropability BIT"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockTotalPropabilityVal DOUBLE"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET BlockTotalPropability=False, BlockTotalPropabilityVal=50"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(3)
    End Sub

    Private Sub UpdateDBToVer4()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockPregnant BIT"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockMaxChoice BIT"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN MaxChoice INTEGER"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET BlockPregnant=True, BlockMaxChoice=False, MaxChoice=5"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(4)
    End Sub

    Private Sub UpdateDBToVer5()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockInbreed BIT"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET BlockInbreed=True"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(5)
    End Sub

    Private Sub UpdateDBToVer6()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'create new animal groups table
        cmd.CommandText = "CREATE TABLE AnimalGroups " & _
        " (ID IDENTITY(1, 1) CONSTRAINT pkDiaryActivities PRIMARY KEY, " & _
        "  Animal INTEGER CONSTRAINT refGNAnimals REFERENCES Animals (ID), " & _
        "  GroupName TEXT(128))"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(6)
    End Sub

    Private Sub UpdateDBToVer7()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        ' One ALTER adds both columns; existing runs get MaxBulls 30 with the block off.
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockMaxBulls BIT, MaxBulls INTEGER"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET BlockMaxBulls=False, MaxBulls=30"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(7)
    End Sub

    Private Sub UpdateDBToVer8()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        ' Besides filling the new section columns, this resets the min, max and total probability
        ' blocks of every existing run to False.
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockSection BIT, BlockSectionMin TEXT(8), HighLowBlocks MEMO"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET BlockPolicyMin=False, BlockPolicyMax=False, BlockTotalPropability=False, BlockSection=False, BlockSectionMin='', HighLowBlocks=''"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(8)
    End Sub

    Private Sub UpdateDBToVer9()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN Function1 BIT, Function2 BIT"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET Function1=True, Function2=False"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(9)
    End Sub

    Private Sub UpdateDBToVer10()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN MateAll BIT"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET MateAll=True"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(10)
    End Sub

    Private Sub UpdateDBToVer11()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        ' Existing runs get weights 9, 7, 5, 3 and 1. GPSysInfo gains the default settings that
        ' LoadSettings and SaveSettings read and write, with matching starting values.
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN W1 DOUBLE, W2 DOUBLE, W3 DOUBLE, W4 DOUBLE, W5 DOUBLE"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRuns SET W1=9, W2=7, W3=5, W4=3, W5=1"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE GPSysInfo ADD COLUMN PriorityVeryHigh DOUBLE,PriorityHigh DOUBLE,PriorityNormal DOUBLE,PriorityLow DOUBLE,PriorityVeryLow DOUBLE,MaxBulls INTEGER, BlockInbreed BIT,MaxRelation DOUBLE,BlockSection BIT,BlockPregnant BIT,BlockPropability BIT,BlockPropabilityVal DOUBLE,BlockMaxChoice BIT,MaxChoice INTEGER"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "UPDATE GPSysInfo SET PriorityVeryHigh=9,PriorityHigh=7,PriorityNormal=5,PriorityLow=3,PriorityVeryLow=1,MaxBulls=4,BlockInbreed=True,MaxRelation=6.25,BlockSection=False,BlockPregnant=True,BlockPropability=True,BlockPropabilityVal=60,BlockMaxChoice=False,MaxChoice=5"
        cmd.ExecuteNonQuery()


        EndDBVerUpdate(11)
    End Sub

    Private Sub UpdateDBToVer12()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'Add the new column
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN CalcTicks DOUBLE"
        cmd.ExecuteNonQuery()

        'Update all to have a large date for last modified
        cmd.CommandText = "UPDATE PolicyRuns SET CalcTicks=" & Integer.MaxValue
        cmd.ExecuteNonQuery()

        'Add the new column
        cmd.CommandText = "ALTER TABLE BreedPolicies ADD COLUMN ModifiedTicks DOUBLE"
        cmd.ExecuteNonQuery()

        'Update all to have a large date for last modified
        cmd.CommandText = "UPDATE BreedPolicies SET ModifiedTicks=" & Integer.MaxValue
        cmd.ExecuteNonQuery()


        EndDBVerUpdate(12)
    End Sub

    Private Sub UpdateDBToVer13()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'Add the new column
        cmd.CommandText = "ALTER TABLE Herds ADD COLUMN DefaultPolicy INTEGER"
        cmd.ExecuteNonQuery()

        'set default to -1
        cmd.CommandText = "UPDATE Herds SET DefaultPolicy=-1"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(13)
    End Sub

    Private Sub UpdateDBToVer14()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'set new defaults
        cmd.CommandText = "UPDATE GPSysInfo SET BlockPropability=False,BlockPropabilityVal=40"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(14)
    End Sub

    Private Sub UpdateDBToVer15()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'Add the new column
        cmd.CommandText = "ALTER TABLE GPSysInfo ADD COLUMN BackupFolder MEMO"
        cmd.ExecuteNonQuery()

        'set default backup folder
        cmd.CommandText = "UPDATE GPSysInfo SET BackupFolder='C:\'"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(15)
    End Sub

    Private Sub UpdateDBToVer16()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'Add the new columns
        cmd.CommandText = "ALTER TABLE Animals ADD COLUMN DamCode TEXT(16), SireCode TEXT(16)"
        cmd.ExecuteNonQuery()

        'set default to blank
        cmd.CommandText = "UPDATE Animals SET DamCode='', SireCode=''"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(16)
    End Sub

    Private Sub UpdateDBToVer17()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'Add the new column
        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockCost BIT, MaxCost DOUBLE"
        cmd.ExecuteNonQuery()

        'set defaults
        cmd.CommandText = "UPDATE PolicyRuns SET BlockCost=False, MaxCost=0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRunBulls ADD COLUMN InsemCost DOUBLE"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE PolicyRunBulls SET InsemCost=0"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(17)
    End Sub

    Private Sub UpdateDBToVer18()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'Add the new column
        cmd.CommandText = "ALTER TABLE BreedPolicyTraits ADD COLUMN Warn BIT"
        cmd.ExecuteNonQuery()

        'set defaults
        cmd.CommandText = "UPDATE BreedPolicyTraits SET Warn=False"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(18)
    End Sub

    Private Sub UpdateDBToVer19()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        ' Removes trait 9 from every policy whose SourceType is 1, joining the trait rows to their
        ' policies.
        cmd.CommandText = "DELETE P.* FROM BreedPolicyTraits P INNER JOIN BreedPolicies BP ON P.PolicyID=BP.ID WHERE BP.SourceType=1 AND P.TraitNum=9"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(19)
    End Sub

    Private Sub UpdateDBToVer20()
        Dim IDs As New ArrayList
        Dim i, j As Integer

        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        ' The policy IDs are read first and the reader is closed, because the same command is
        ' reused for the inserts below.
        cmd.CommandText = "SELECT ID FROM BreedPolicies WHERE SourceType=1"
        Dim row As OleDbDataReader = cmd.ExecuteReader
        While row.Read
            IDs.Add(row.GetInt32(0))
        End While
        row.Close()

        For i = 0 To IDs.Count - 1
            For j = 22 To 27
                cmd.CommandText = "SELECT COUNT(*) FROM BreedPolicyTraits WHERE PolicyID=" & IDs(i) & " AND TraitNum=" & j
                ' Inserts trait rows 22 to 27 only where a policy lacks them, unused and with
                ' Priority 3 and MinPropability 30, so rows already present are left alone.
                If cmd.ExecuteScalar = 0 Then
                    cmd.CommandText = "INSERT INTO BreedPolicyTraits (PolicyID,TraitNum,Used,Optimal,MinVal,MaxVal,Priority,MinPropability,Warn) VALUES(" & IDs(i) & "," & j & ",False,0,0,0,3,30,False)"
                    cmd.ExecuteNonQuery()
                End If
            Next
        Next i

        EndDBVerUpdate(20)
    End Sub

    Private Sub UpdateDBToVer21()
        Dim IDs As New ArrayList
        Dim row As OleDbDataReader
        Dim i, j As Integer

        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        ' Ten pairs of trait value and accuracy columns, t31/a31 to t40/a40, are added below with
        ' default 0 and filled for existing rows.
        cmd.CommandText = "ALTER TABLE Herds ADD COLUMN UseEBVIndexes BIT DEFAULT FALSE"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE Herds SET UseEBVIndexes=False"
        cmd.ExecuteNonQuery()

        For i = 31 To 40
            cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN t" & i & " SINGLE DEFAULT 0"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN a" & i & " INTEGER DEFAULT 0"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE AnimalDetails SET t" & i & " = 0, a" & i & "=0"
            cmd.ExecuteNonQuery()
        Next

        cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN GenomPoll INTEGER DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN GenomBlack INTEGER DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN GenomRed INTEGER DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN GenomMyostatin INTEGER DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "UPDATE AnimalDetails SET GenomPoll=0, GenomBlack=0, GenomRed=0, GenomMyostatin=0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockPoll BIT DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockPollPerc INTEGER DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockRed BIT DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockRedPerc INTEGER DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockBlack BIT DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockBlackPerc INTEGER DEFAULT 0"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockMyostatin BIT DEFAULT 1"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockMyostatinPerc INTEGER DEFAULT 50"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "ALTER TABLE PolicyRuns ADD COLUMN BlockMyostatinHeifer BIT DEFAULT 1"
        cmd.ExecuteNonQuery()

        ' Existing runs get BlockMyostatin 0 and BlockMyostatinPerc 75, which differ from the
        ' DEFAULT values 1 and 50 declared above.
        cmd.CommandText = "UPDATE PolicyRuns SET BlockPoll=0, BlockPollPerc=0, BlockRed=0, BlockRedPerc=0, BlockBlack=0, BlockBlackPerc=0, BlockMyostatin=0, BlockMyostatinPerc=75, BlockMyostatinHeifer=0"
        cmd.ExecuteNonQuery()

        ' Only sheep-provider policies receive trait rows 28 to 34, with the same starting values
        ' as in the version 20 step.
        cmd.CommandText = "SELECT ID FROM BreedPolicies WHERE SourceType=" & xfrmMain.Provider.DorriFenSHEEP
        row = cmd.ExecuteReader
        While row.Read
            IDs.Add(row.GetInt32(0))
        End While
        row.Close()

        For i = 0 To IDs.Count - 1
            For j = 28 To 34
                cmd.CommandText = "SELECT COUNT(*) FROM BreedPolicyTraits WHERE PolicyID=" & IDs(i) & " AND TraitNum=" & j
                If cmd.ExecuteScalar = 0 Then
                    cmd.CommandText = "INSERT INTO BreedPolicyTraits (PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn) VALUES(" & IDs(i) & "," & j & ",false,0,0,0,3,30,false)"
                    cmd.ExecuteNonQuery()
                End If
            Next
        Next i

        EndDBVerUpdate(21)
    End Sub

    Private Sub UpdateDBToVer22()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        cmd.CommandText = "ALTER TABLE BreedPolicies ADD COLUMN UseEBVIndexes BIT DEFAULT FALSE"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "UPDATE BreedPolicies SET UseEBVIndexes=False"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(22)
    End Sub

    Private Sub UpdateDBToVer23()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'set them all to default
        cmd.CommandText = "UPDATE BreedPolicies SET UseEBVIndexes=False"
        cmd.ExecuteNonQuery()

        'check for standard traits at 100% and set the EBV checker
        cmd.CommandText = "UPDATE BreedPolicies P SET P.UseEBVIndexes=True WHERE P.SourceType=" & xfrmMain.Provider.DorriFenSHEEP & " AND  EXISTS (SELECT T.ID FROM BreedPolicyTraits T WHERE P.ID=T.PolicyID AND (T.TraitNum<9) AND T.Optimal BETWEEN 80 AND 120)"
        cmd.ExecuteNonQuery()

        'setup the filter option for saving the EBV type retriction
        cmd.CommandText = "ALTER TABLE GPSysInfo ADD COLUMN FilterEBVType BIT DEFAULT TRUE"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "UPDATE GPSysInfo SET FilterEBVType=True"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(23)
    End Sub

    Private Sub UpdateDBToVer24()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'add indexes to make searching for animals faster - should improve performance
        cmd.CommandText = "CREATE INDEX idxDBID ON Animals(DBID)"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "CREATE INDEX idxDAMDBID ON Animals(DamDBID)"
        cmd.ExecuteNonQuery()

        cmd.CommandText = "CREATE INDEX idxSireDBID ON Animals(SireDBID)"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(24)
    End Sub

    Private Sub UpdateDBToVer25()
        Dim i, j As Integer
        Dim IDs As New ArrayList

        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        'new traits
        For i = 41 To 50
            cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN t" & i & " SINGLE DEFAULT 0"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "ALTER TABLE AnimalDetails ADD COLUMN a" & i & " INTEGER DEFAULT 0"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE AnimalDetails SET t" & i & " = 0, a" & i & "=0"
            cmd.ExecuteNonQuery()
        Next i

        cmd.CommandText = "SELECT ID FROM BreedPolicies WHERE SourceType=" & xfrmMain.Provider.DorriFenSHEEP
        Dim row As OleDbDataReader = cmd.ExecuteReader
        While row.Read
            IDs.Add(row.GetInt32(0))
        End While
        row.Close()

        For i = 0 To IDs.Count - 1
            For j = 35 To 43
                cmd.CommandText = "SELECT COUNT(*) FROM BreedPolicyTraits WHERE PolicyID=" & IDs(i) & " AND TraitNum=" & j
                If cmd.ExecuteScalar = 0 Then
                    cmd.CommandText = "INSERT INTO BreedPolicyTraits (PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn) VALUES(" & IDs(i) & "," & j & ",false,0,0,0,3,30,false)"
                    cmd.ExecuteNonQuery()
                End If
            Next
        Next i

        EndDBVerUpdate(25)
    End Sub

    Private Sub UpdateDBToVer26()
        trans = cmd.Connection.BeginTransaction
        cmd.Transaction = trans

        ' ApplyUserTraitOptions looks up rows of this table by Context and i1 and reads their
        ' Data.
        cmd.CommandText = "CREATE TABLE SavedStuff (" & _
            "ID IDENTITY (1,1) CONSTRAINT pkGPSavedStuff PRIMARY KEY, " & _
            "Context INTEGER, " & _
            "i1 INTEGER, " & _
            "Data MEMO)"
        cmd.ExecuteNonQuery()

        EndDBVerUpdate(26)
    End Sub

    Private Sub UpdateDB()
        Dim i As Integer
        ' An exception from any step rolls back that step's transaction and closes the
        ' connection. It also propagates out of the constructor.
        cmd = New OleDbCommand("", GetNewCon)
        Try

            ' GetDBVer is read again before each step, so the steps chain from whatever version
            ' the file has: a file at version 20 runs steps 21 to 26 in one call, while a version
            ' above 26 matches no step. Each step's EndDBVerUpdate makes the next check see the
            ' new number.
            If GetDBVer() <> 26 Then
                If GetDBVer() = 0 Then UpdateDBToVer1()
                If GetDBVer() = 1 Then UpdateDBToVer2()
                If GetDBVer() = 2 Then UpdateDBToVer3()
                If GetDBVer() = 3 Then UpdateDBToVer4()
                If GetDBVer() = 4 Then UpdateDBToVer5()
                If GetDBVer() = 5 Then UpdateDBToVer6()
                If GetDBVer() = 6 Then UpdateDBToVer7()
                If GetDBVer() = 7 Then UpdateDBToVer8()
                If GetDBVer() = 8 Then UpdateDBToVer9()
                If GetDBVer() = 9 Then UpdateDBToVer10()
                If GetDBVer() = 10 Then UpdateDBToVer11()
                If GetDBVer() = 11 Then UpdateDBToVer12()
                If GetDBVer() = 12 Then UpdateDBToVer13()
                If GetDBVer() = 13 Then UpdateDBToVer14()
                If GetDBVer() = 14 Then UpdateDBToVer15()
                If GetDBVer() = 15 Then UpdateDBToVer16()
                If GetDBVer() = 16 Then UpdateDBToVer17()
                If GetDBVer() = 17 Then UpdateDBToVer18()
                If GetDBVer() = 18 Then UpdateDBToVer19()
                If GetDBVer() = 19 Then UpdateDBToVer20()
                If GetDBVer() = 20 Then UpdateDBToVer21()
                If GetDBVer() = 21 Then UpdateDBToVer22()
                If GetDBVer() = 22 Then UpdateDBToVer23()
                If GetDBVer() = 23 Then UpdateDBToVer24()
                If GetDBVer() = 24 Then UpdateDBToVer25()
                If GetDBVer() = 25 Then UpdateDBToVer26()
            End If

            ' Runs on every start, even when the schema is current: null values in t1 to t45 and
            ' a1 to a45 become 0.
            For i = 1 To 45
                cmd.CommandText = "UPDATE AnimalDetails SET t" & i & "=0 WHERE IsNull(t" & i & ")"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "UPDATE AnimalDetails SET a" & i & "=0 WHERE IsNull(a" & i & ")"
                cmd.ExecuteNonQuery()
            Next

        Catch
            ' After Commit, a transaction's Connection is Nothing, so only a step still in
            ' progress is rolled back; a failure before any step began leaves nothing to undo.
            If Not trans Is Nothing AndAlso Not trans.Connection Is Nothing Then trans.Rollback()
            Throw
        Finally
            ' Closes the upgrade connection on success and failure alike; cmd is cleared so later
            ' code cannot reuse it.
            cmd.Connection.Close()
            cmd = Nothing
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' With no argument, dt is regDate and the first test is never true, so only the second
    ''' applies: today must be no more than one day after the instance was created. Started on day
    ''' D, the check passes on D and D+1 and fails on D+2. A passed date, such as today, also fails
    ''' when it lies after regDate. A failure shows the DateInFuture error and returns False.
    ''' </summary>
    Public Function CheatCheckOK(Optional ByVal dt As Object = Nothing) As Boolean
        CheatCheckOK = True
        If dt Is Nothing Then dt = regDate 'default compare point - unless something else is passed - e.g. ToDay
        If dt > regDate Or (DateTime.Compare(Date.Today, DateAdd(DateInterval.Day, 1, progStartRunDate)) > 0) Then
            varGPMain.ShowError(ErrMsgTypes.DateInFuture)
            CheatCheckOK = False
        End If
    End Function

    ''' <summary>
    ''' Builds an eight-character code from the serial number of the drive holding DLLPath, read
    ''' through the Scripting FileSystemObject; a leading minus sign is dropped from the serial
    ''' string. Six characters come from arithmetic on digits and character codes, each reduced to a
    ''' letter with Chr(65 + n Mod 26); two copy an uppercased character of the serial chosen by
    ''' position. Finally "0" becomes "7" and "O" becomes "P", so neither appears in the result.
    ''' </summary>
    Public Function GetCompIDCode() As String
        Dim driveSerialNumber As Long
        Dim currentDrive As String
        Dim currentChar As Long
        Dim fsys As New FileSystemObject
        Dim SerialNum As String

        SerialNum = fsys.GetDrive(Left(DLLPath, 2)).SerialNumber
        If Mid(SerialNum, 1, 1) = "-" Then SerialNum = Mid(SerialNum, 2)

        driveSerialNumber = Val(Mid(SerialNum, 3, 1)) + 17
        For currentChar = 2 To 4 Step 2
            driveSerialNumber = driveSerialNumber + Math.Round((driveSerialNumber * Asc(Mid(SerialNum, currentChar - 1, 1))) / (1 + Asc(Mid(SerialNum, currentChar, 1))))
        Next currentChar

        currentDrive = Chr(65 + (driveSerialNumber Mod 26))

        driveSerialNumber = Val(Mid(SerialNum, 2, 4)) + 23
        For currentChar = 4 To 6
            driveSerialNumber = driveSerialNumber + (29 * (Asc(Mid(SerialNum, currentChar, 1)) / 37))
        Next currentChar

        currentDrive = currentDrive & Chr(65 + (Math.Abs(driveSerialNumber) Mod 26))

        driveSerialNumber = Val(Mid(SerialNum, 1, 3))
        For currentChar = 1 To 3
            driveSerialNumber = driveSerialNumber + Asc(Mid(SerialNum, currentChar, 1))
        Next currentChar

        currentDrive = currentDrive & Chr(65 + (Math.Abs(driveSerialNumber) Mod 26))
        currentDrive = currentDrive & UCase(Mid(SerialNum, (Asc(Mid(SerialNum, 4, 1)) + 5 + Asc(Mid(SerialNum, 7, 1))) Mod 5 + 1, 1))


        driveSerialNumber = 0
        For currentChar = 2 To Len(SerialNum) - 2
            driveSerialNumber = driveSerialNumber + (Val(Mid(SerialNum, currentChar, 1)) * Val(Mid(SerialNum, currentChar - 1, 1)))
        Next currentChar

        currentDrive = currentDrive & Chr(65 + (driveSerialNumber Mod 26))

        currentDrive = currentDrive & UCase(Mid(SerialNum, (Asc(Mid(SerialNum, 1, 1)) + 5 + Asc(Mid(SerialNum, 4, 1))) Mod 6 + 1, 1))

        driveSerialNumber = SerialNum Mod 59687
        For currentChar = 1 To 6
            driveSerialNumber = driveSerialNumber + (29 * (Asc(Mid(SerialNum, currentChar, 1)) / 37))
        Next currentChar
        currentDrive = currentDrive & Chr(65 + (Math.Abs(driveSerialNumber) Mod 26))

        driveSerialNumber = SerialNum Mod 7277
        For currentChar = 3 To Len(SerialNum)
            driveSerialNumber = driveSerialNumber + (29 * (Asc(Mid(SerialNum, currentChar, 1)) / 37))
        Next currentChar
        currentDrive = currentDrive & Chr(65 + (Math.Abs(driveSerialNumber) Mod 26))

        currentDrive = Replace(currentDrive, "0", "7")
        currentDrive = Replace(currentDrive, "O", "P")
        Return currentDrive
    End Function

    ''' <summary>
    ''' Without a regCode, the values come from an ini file in the system folder: the second line
    ''' holds the user name after "=", and the fourth holds "code,reg" after "=". Five intermediate
    ''' letters mixing reg with the machine code yield the seven letters expected as regCode. A
    ''' match sets regDate, and the result is then True only while today is not past it.
    ''' </summary>
    Public Function CheckRegistration(ByVal regCode As String, ByVal reg As String) As Boolean
        Dim strUserCode As String
        Dim strRegCode As String
        Dim user As String
        Dim fIn As String
        Dim tI() As String

        strUserCode = GetCompIDCode()

        regDate = Date.MinValue

        If regCode = "" Then
            'read the registration code from the GenePro.ini file in the system folder
            fIn = Environment.GetFolderPath(Environment.SpecialFolder.System)
            If Right(fIn, 1) <> "\" Then fIn = fIn & "\"
            fIn = fIn & "GenePro.ini"

            If File.Exists(fIn) = True Then
                'open file to retrive data
                Dim Sr As New StreamReader(fIn)

                ' open user name line
                Try
                    Sr.ReadLine()

                    ' user name line
                    regCode = Sr.ReadLine()
                    ' The user name is everything after the first "="; if there is no "=", InStr
                    ' returns 0 and the name is the whole line.
                    regUser = Mid(regCode, InStr(regCode, "=") + 1)

                    ' read codes line
                    Sr.ReadLine()

                    'codes line
                    regCode = Sr.ReadLine()
                    regCode = Mid(regCode, InStr(regCode, "=") + 1)
                    tI = Split(regCode, ",")
                    regCode = tI(0)
                    reg = tI(1)

                Catch e As Exception
                    ' Any read or split error, such as a codes line without a comma, clears
                    ' regCode, so the comparison below fails.
                    regCode = ""
                End Try
                ' Stream Reader will be closed after use.
                Sr.Close()
            End If
        End If

        ' Padding both strings with spaces lets every Mid call below find a character even for
        ' short inputs.
        strUserCode = strUserCode & "       "
        reg = reg & "      "

        user = Chr(65 + (Math.Abs(Asc(Mid(reg, 1, 1)) * Asc(Mid(strUserCode, 1, 1)) * Asc(Mid(strUserCode, 6, 1)) * 283 Mod (139 + Asc(Mid(strUserCode, 7, 1)))) Mod 26))

        user = user & Chr(65 + (Math.Abs(Asc(Mid(reg, 6, 1)) * (713 + Asc(Mid(reg, 3, 5))) * (1991 + Asc(Mid(strUserCode, 3, 1)))) Mod 26))

        user = user & Chr(65 + (Math.Abs((Asc(Mid(reg, 2, 1)) ^ 5) Mod (Asc(Mid(strUserCode, 6, 1)) * 83 - Asc(Mid(strUserCode, 2, 1)) * 11)) Mod 26))
        user = user & Chr(65 + (Math.Abs((Asc(Mid(reg, 2, 1)) * 8571 * Asc(Mid(reg, 4, 5))) / (2 + Asc(Mid(strUserCode, 3, 1))) + 193 * Asc(Mid(strUserCode, 5, 1))) Mod 26))
        user = user & Chr(65 + (Math.Abs(Asc(Mid(reg, 6, 1)) * Asc(Mid(reg, 1, 2)) * (Asc(Mid(reg, 1, 2)) + Asc(Mid(strUserCode, 4, 1))) / (3 + Asc(Mid(strUserCode, 4, 1)))) Mod 26))

        strRegCode = Chr(65 + ((3 + Asc(Mid(user, 3, 1))) * (1 + Asc(Mid(user, 3, 1))) Mod 26))
        strRegCode = strRegCode & Chr(65 + ((1 + Asc(Mid(user, 5, 1))) * (10 + Asc(Mid(user, 2, 1))) Mod 26))
        strRegCode = strRegCode & Chr(65 + ((2 + Asc(Mid(user, 3, 1))) * (1 + Asc(Mid(user, 4, 1))) Mod 26))
        strRegCode = strRegCode & Chr(65 + ((7 + Asc(Mid(user, 4, 1))) * (4 + Asc(Mid(user, 5, 1))) Mod 26))
        strRegCode = strRegCode & Chr(65 + ((19 + Asc(Mid(user, 2, 1))) * (7 + Asc(Mid(user, 3, 1))) Mod 26))
        strRegCode = strRegCode & Chr(65 + ((5 + Asc(Mid(user, 5, 1))) * (13 + Asc(Mid(user, 5, 1))) Mod 26))
        strRegCode = strRegCode & Chr(65 + ((2 + Asc(Mid(user, 3, 1))) * (11 + Asc(Mid(user, 5, 1))) Mod 26))

        ' Both sides are trimmed, so trailing spaces in the stored code do not matter.
        CheckRegistration = (Trim(regCode) = Trim(strRegCode))
        If CheckRegistration = True Then
            ' The first two characters of reg are the month and the next four the year; regDate
            ' becomes the first day of the following month, so registration covers the whole named
            ' month. Month 05 gives the first day of month 06 of the same year, and the check
            ' below holds up to and including that day.
            regDate = DateAdd(DateInterval.Month, 1, DateSerial(Mid(reg, 3, 4), Mid(reg, 1, 2), 1))
            CheckRegistration = (DateTime.Compare(regDate, Date.Today) >= 0)
        End If

    End Function

    ''' <summary>
    ''' Reads the first GPSysInfo row by ID, with the SELECT order matching the ordinals used below.
    ''' A priority of zero or below is replaced by 9, whichever priority it is. Without a row,
    ''' Settings keeps its previous values.
    ''' </summary>
    Public Sub LoadSettings()
        Dim dbCon As New OleDb.OleDbCommand("SELECT PriorityVeryHigh,PriorityHigh,PriorityNormal,PriorityLow,PriorityVeryLow,MaxBulls,BlockInbreed,MaxRelation,BlockSection,BlockPregnant,BlockPropability,BlockPropabilityVal,BlockMaxChoice,MaxChoice,FilterEBVType FROM GPSysInfo ORDER BY ID ASC", GetNewCon)
        Dim dbRead As OleDb.OleDbDataReader = dbCon.ExecuteReader

        If dbRead.Read Then
            Settings.PriorityVeryHigh = IIf(dbRead.GetDouble(0) <= 0, 9, dbRead.GetDouble(0))
            Settings.PriorityHigh = IIf(dbRead.GetDouble(1) <= 0, 9, dbRead.GetDouble(1))
            Settings.PriorityNormal = IIf(dbRead.GetDouble(2) <= 0, 9, dbRead.GetDouble(2))
            Settings.PriorityLow = IIf(dbRead.GetDouble(3) <= 0, 9, dbRead.GetDouble(3))
            Settings.PriorityVeryLow = IIf(dbRead.GetDouble(4) <= 0, 9, dbRead.GetDouble(4))
            Settings.MaxBulls = dbRead.GetInt32(5)
            Settings.BlockInbreed = dbRead.GetBoolean(6)
            Settings.MaxRelation = dbRead.GetDouble(7)
            Settings.BlockSection = dbRead.GetBoolean(8)
            Settings.BlockPregnant = dbRead.GetBoolean(9)
            Settings.BlockPropability = dbRead.GetBoolean(10)
            Settings.BlockPropabilityVal = dbRead.GetDouble(11)
            Settings.BlockMaxChoice = dbRead.GetBoolean(12)
            Settings.MaxChoice = dbRead.GetInt32(13)
            Settings.FilterEBVType = dbRead.GetBoolean(14)
        End If
        dbRead.Close()
        dbCon.Connection.Close()
    End Sub

    ''' <summary>
    ''' OLE DB ignores parameter names and binds by position, so the AddWithValue calls must follow
    ''' the ? order of the statement. Neither update has a WHERE, so each writes every GPSysInfo
    ''' row. Only the full save shows the success message; errors from either path are shown through
    ''' ShowError.
    ''' </summary>
    Public Sub SaveSettings(Optional OnlyFilterEBVType As Boolean = False)
        Dim dbCon As New OleDbCommand("", GetNewCon)
        Try
            If OnlyFilterEBVType = True Then
                dbCon.CommandText = "UPDATE GPSysInfo SET FilterEBVType=?"
                dbCon.Parameters.AddWithValue("@FilterEBVType", Settings.FilterEBVType)
                dbCon.ExecuteNonQuery()
            Else
                dbCon.CommandText = "UPDATE GPSysInfo SET PriorityVeryHigh=?, PriorityHigh=?, PriorityNormal=?, PriorityLow=?, PriorityVeryLow=?, MaxBulls=?, BlockInbreed=?, MaxRelation=?, BlockSection=?, BlockPregnant=?, BlockPropability=?, BlockPropabilityVal=?, BlockMaxChoice=?, MaxChoice=?, FilterEBVType=?"
                With dbCon.Parameters
                    .AddWithValue("@PriorityVeryHigh", Settings.PriorityVeryHigh)
                    .AddWithValue("@PriorityHigh", Settings.PriorityHigh)
                    .AddWithValue("@PriorityNormal", Settings.PriorityNormal)
                    .AddWithValue("@PriorityLow", Settings.PriorityLow)
                    .AddWithValue("@PriorityVeryLow", Settings.PriorityVeryLow)
                    .AddWithValue("@MaxBulls", Settings.MaxBulls)
                    .AddWithValue("@BlockInbreed", Settings.BlockInbreed)
                    .AddWithValue("@MaxRelation", Settings.MaxRelation)
                    .AddWithValue("@BlockSection", Settings.BlockSection)
                    .AddWithValue("@BlockPregnant", Settings.BlockPregnant)
                    .AddWithValue("@BlockPropability", Settings.BlockPropability)
                    .AddWithValue("@BlockPropabilityVal", Settings.BlockPropabilityVal)
                    .AddWithValue("@BlockMaxChoice", Settings.BlockMaxChoice)
                    .AddWithValue("@MaxChoice", Settings.MaxChoice)
                    .AddWithValue("@FilterEBVType", Settings.FilterEBVType)
                End With
                dbCon.ExecuteNonQuery()

                ShowMessage(MessageTypes.SaveSuccess)
            End If

        Catch spError As Exception
            ShowError(spError)
        End Try

        ' Placed after the Try, so it also runs when the update fails.
        dbCon.Connection.Close()
    End Sub

    ''' <summary>
    ''' ChangeLang maps each value to a resource set name; a new language needs a case there, or
    ''' English is loaded.
    ''' </summary>
    Public Enum LangTypes
        English
        Afrikaans
    End Enum

    ''' <summary>
    ''' Each member's number forms ShowMessage's "msg_" key, counting from 0 at ActionSuccessfull,
    ''' so inserting or reordering members changes which text is shown.
    ''' </summary>
    Public Enum MessageTypes
        none = -1
        ActionSuccessfull
        SaveSuccess
        InvalidRegistration
        LPStopped
        BackupMade
        BackupMadeNoCompact
        BackupRestored
        PolicyModifiedSinceLastMatingRunCalc
        MailSuccess
    End Enum

    ''' <summary>
    ''' The numbers feed Confirm's "msg_confirm_" keys, counting from 0 at DeleteBreedPolicy, so
    ''' members must keep their positions.
    ''' </summary>
    Public Enum ConfirmTypes
        none = -1
        DeleteBreedPolicy
        SyncData
        ContinueLPExecution
        CalcInbreedingNow
        NotSavedSaveNow
        DeletePolicyRun
        CalcMatings
        CalcAllRelationsNow
        RegistrationUpdateNow
        RestoreBackup
        ExitGeneProNow
        PolicyAtRunsContinueSave
        ReloadPolicyRun
        SaveMatingRun
        DeleteHerd
        EmptyDatabase
        Really100Sure
        PrintPregnantAnimals
        EmptyHerd
        RegisterUser
        LastSync
    End Enum

    ''' <summary>
    ''' LPSolveLibraryNotFound is pinned at 1, so the "errmsg_" keys run upward from 1 and no member
    ''' has the value 0.
    ''' </summary>
    Public Enum ErrMsgTypes
        none = -1
        LPSolveLibraryNotFound = 1
        OptimalSolutionNotFound
        DateInFuture
        NoAnimalsInLP
        FolderNotFound
        FileExistsUnableToOverwrite
        FolderIsReadOnly
        FileNotFound
        OptimalSolutionNotFound2
        DevisaPostMatingNotSupported
        NoAnimalsSelected
    End Enum

    ''' <summary>
    ''' The providers' MailType, from BBSysInfo's mail flags (clMAPIFileMailer sends 0 through
    ''' Simple MAPI, 1 through SMTP and 2 through Outlook).
    ''' </summary>
    Public Enum MailTypes
        NoMail = 0
        SMTPMail = 1
        OutLookMail = 2
    End Enum

    Public Enum BBSubType
        None
    End Enum

    ''' <summary>
    ''' Databanks.Service_BLUP values of the BLUP services whose values are in BLUBValues.
    ''' </summary>
    Public Enum Service_BLUPTypes
        ARC = 0
        NewZealand = -85000
    End Enum

    Public Enum Breeds
        SAMuttonMerino = 232
        Dorper = 213
        WhiteDorper = 246
    End Enum

    ''' <summary>
    ''' Has one member per GPSysInfo column read by LoadSettings and written by SaveSettings, in the
    ''' same order as their SQL.
    ''' </summary>
    Public Structure SettingsType
        Dim PriorityVeryHigh As Double
        Dim PriorityHigh As Double
        Dim PriorityNormal As Double
        Dim PriorityLow As Double
        Dim PriorityVeryLow As Double
        Dim MaxBulls As Integer
        Dim BlockInbreed As Boolean
        Dim MaxRelation As Double
        Dim BlockSection As Boolean
        Dim BlockPregnant As Boolean
        Dim BlockPropability As Boolean
        Dim BlockPropabilityVal As Double
        Dim BlockMaxChoice As Boolean
        Dim MaxChoice As Integer
        Dim FilterEBVType As Boolean
    End Structure

End Class
