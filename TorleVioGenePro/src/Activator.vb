''' <summary>
''' Prepares the application's data store from command-line style arguments and then opens the main
''' form. Init cleans the arguments and checks args(7) against the expected key. When it matches,
''' Init builds the GenePro folder tree under the data path, picks a data provider and a .GPD file
''' name by database type, and seeds the file from a template if it is missing. It then creates the
''' shared varGPMain with an OLE DB connection string. SetObjRef uses varGPMain, so Init must have
''' succeeded before it is called.
''' </summary>
Public Class Activator
    Public Sub New()

    End Sub

    Public Sub Init(args() As String)

        Dim intC As Integer
        Dim ProvString As String = ""
        Dim Provider As clDataProvider = Nothing

        'Arguments
        '0  App Language 
        '1  DB Type 
        '2  Data Path
        '3  DB Name 
        '4  Short Name
        '8  Company / Farm / Organization Name

        For intC = 0 To UBound(args)
            ' Asterisks stand in for spaces so a value can travel as one argument, e.g. "My*Farm"
            ' becomes "My Farm"; outer spaces are then trimmed.
            args(intC) = Trim(Replace(args(intC), "*", " "))
        Next

        ' Pads a short list to nine entries. The new entries are Nothing, which compares equal to
        ' "", so args(8) falls back to args(6). A list that already has nine or more entries keeps
        ' its own args(8).
        If UBound(args) < 8 Then
            ReDim Preserve args(8)
            If args(8) = "" Then args(8) = args(6)
        End If

        ' All setup below runs only when args(7) holds the expected key; otherwise Init returns
        ' without creating varGPMain.
        If args(7) = "ACTIVATION-KEY-PLACEHOLDER" Then
            ' Ensures the data path ends in a separator so folder names can be appended directly,
            ' e.g. C:\Farm becomes C:\Farm\.
            If ((Right(args(2), 1) <> "\") And Right(args(2), 1) <> "/") Then args(2) = args(2) & "\"
            If Not System.IO.Directory.Exists(args(2) & "GenePro\") Then System.IO.Directory.CreateDirectory(args(2) & "GenePro\")
            If Not System.IO.Directory.Exists(args(2) & "GenePro\Data\") Then System.IO.Directory.CreateDirectory(args(2) & "GenePro\Data\")
            If Not System.IO.Directory.Exists(args(2) & "GenePro\Layouts\") Then System.IO.Directory.CreateDirectory(args(2) & "GenePro\Layouts\")
            If Not System.IO.Directory.Exists(args(2) & "GenePro\Layouts\AutoSave\") Then System.IO.Directory.CreateDirectory(args(2) & "GenePro\Layouts\AutoSave\")
            ' A type with no case here, such as Shepherd, leaves Provider as Nothing while a file
            ' name is still chosen below.
            Select Case args(1)
                Case xfrmMain.Provider.DorriFenBEEF
                    Provider = New clDorriFenBEEFDataProvider(args(2), args(3), args(4), args(5))
                Case xfrmMain.Provider.DevisaMilk
                    ' A "-" in args(4) means no value and is passed on as an empty string.
                    Provider = New clDevisaDataProvider(args(3), IIf(args(4) <> "-", args(4), ""), args(5))
                Case xfrmMain.Provider.DorriFenSHEEP
                    Provider = New clDorriFenSHEEPDataProvider(args(2), args(3), args(4), args(5))
            End Select

            Select Case args(1)
                Case xfrmMain.Provider.DorriFenBEEF ' access
                    ProvString = "BeefPro.GPD"
                Case xfrmMain.Provider.DevisaMilk
                    ProvString = "Devisa.GPD"
                Case xfrmMain.Provider.Shepherd
                    ProvString = "Shepherd.GPD"
                Case xfrmMain.Provider.DorriFenSHEEP
                    ProvString = "DorriFenSHEEP.GPD"
            End Select

            ProvString = args(2) & "GenePro\Data\" & ProvString

            ' An existing database is kept as it is, and only a missing one is seeded from
            ' template1.GPD. The template comes from the first location that has it: the
            ' application folder, then the data path's Templates folder, then several Program
            ' Files install folders. The error message lists only the first two paths.
            If Not System.IO.File.Exists(ProvString) Then
                If (System.IO.File.Exists(Application.StartupPath & "\templates\template1.GPD")) Then
                    IO.File.Copy(Application.StartupPath & "\templates\template1.GPD", ProvString)
                ElseIf (System.IO.File.Exists(args(2) & "Templates\GenePro\template1.GPD")) Then
                    IO.File.Copy(args(2) & "Templates\GenePro\template1.GPD", ProvString)
                ElseIf (System.IO.File.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\TorleVio\Genetics\Templates\template1.GPD")) Then
                    IO.File.Copy(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\TorleVio\Genetics\Templates\template1.GPD", ProvString)
                ElseIf (System.IO.File.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\TorleVio (Pty) Ltd\Genetics\Templates\template1.GPD")) Then
                    IO.File.Copy(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\TorleVio (Pty) Ltd\Genetics\Templates\template1.GPD", ProvString)
                ElseIf (System.IO.File.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\TorleVio CC\GenePro\Templates\template1.GPD")) Then
                    IO.File.Copy(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\TorleVio CC\GenePro\Templates\template1.GPD", ProvString)
                ElseIf (System.IO.File.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\TorleVio CC\GenePro Mating Optimizer\Templates\template1.GPD")) Then
                    IO.File.Copy(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\TorleVio CC\GenePro Mating Optimizer\Templates\template1.GPD", ProvString)
                Else
                    Throw (New Exception("GenePro Template Database not Found" & vbNewLine & Application.StartupPath & "\templates\template1.GPD" & vbNewLine & args(2) & "Templates\GenePro\template1.GPD"))
                End If
            End If


            ' A 64-bit process cannot load the Jet 4.0 provider, so ACE 12.0 is used there; both
            ' open the same Access-format file. The type, language and organisation name, the
            ' provider (possibly Nothing) and the file path all go to clGPCommonMain.
            varGPMain = New clGPCommonMain(args(1), args(0), args(8), "Provider=" & IIf(Environment.Is64BitProcess, "Microsoft.ACE.OLEDB.12.0", "Microsoft.Jet.OLEDB.4.0") & ";Password='';User ID=Admin;Data Source=" & ProvString & "; " &
                                "Mode=ReadWrite;Extended Properties='';Jet OLEDB:System database='';" &
                                "Jet OLEDB:Registry Path='';Jet OLEDB:Database Password='" & "" & "';" &
                                "Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;" &
                                "Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;" &
                                "Jet OLEDB:New Database Password='';Jet OLEDB:Create System Database=False;" &
                                "Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;" &
                                "Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False", Provider, ProvString)
        End If

    End Sub

    Public Sub SetObjRef(ByVal num As Integer, ByRef obj As Object)
        varGPMain.data.SetObjRef(num, obj)
    End Sub
    Public Sub Show(ByVal dialog As Boolean)
        Dim frm As New xfrmMain
        ' A modal form is disposed here once it closes; a modeless form returns at once and
        ' disposes itself when closed.
        If dialog Then
            frm.ShowDialog()
            frm.Dispose()
        Else
            frm.Show()
        End If
    End Sub

End Class
