' Installs an update for a desktop application. The update is carried inside this program's own
' executable file. On first activation the form starts a one-shot timer. The timer looks for the
' install folder, first in the first line of an .ini file in the Windows system folder and then in
' a fixed list of candidate paths. If a folder is found, the timer runs the install handler
' directly. The handler copies this executable, splits it into an extractor program and an
' archive, extracts the archive into the temp folder, checks that every listed file came out, and
' copies the files into the install folder.
Imports System.IO

Public Class frmMain

    ''' <summary>
    ''' Makes sure the Activated handler starts the timer only once, since a form is activated each
    ''' time it regains focus.
    ''' </summary>
    Private didLoad As Boolean = False
    ''' <summary>
    ''' Number of bytes at the start of the executable that are read and discarded before the
    ''' embedded extractor.
    ''' </summary>
    Const EXESize = 34304
    ''' <summary>
    ''' Number of bytes that follow the skipped block and are written out as 7za.exe; whatever
    ''' remains after these two blocks is the archive.
    ''' </summary>
    Const EXE7ZSize = 476672
    ''' <summary>
    ''' Shared by the timer tick, which fills it from the search, and the install handler, which
    ''' overwrites it from the folder text box.
    ''' </summary>
    Private InstallDir As String = ""

    Private Sub frmMain_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If didLoad = False Then

            didLoad = True

            ' Paints the form and pumps messages before the timer fires, because the search and
            ' install block the UI thread.
            Refresh()
            Me.BringToFront()
            System.Windows.Forms.Application.DoEvents()
            Timer1.Enabled = True

        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Disables the timer straight away, so the search and install run on one tick only.
        Timer1.Enabled = False

        Try
            Dim path As String
            path = System.Environment.GetFolderPath(System.Environment.SpecialFolder.System)
            path = path & "\GenePro.ini"

            If File.Exists(path) = True Then
                Dim objReader As System.IO.StreamReader = New System.IO.StreamReader(path)

                InstallDir = objReader.ReadLine

                objReader.Close()

            End If

        Catch ex As Exception
            ' Any read error counts as no recorded folder. An empty string fails the
            ' Directory.Exists test below, which sends control to the fallback paths.
            InstallDir = ""
        End Try

        If Directory.Exists(InstallDir) = False Then

            Try

                ' Candidates are tried in order, and the first existing one wins. If none exist,
                ' InstallDir keeps the last candidate, which fails the check below, so no
                ' automatic install takes place.
                InstallDir = "C:\Program Files\TorleVio\GenePro Mating Optimizer\"

                If Directory.Exists(InstallDir) = False Then
                    InstallDir = "C:\Program Files (x86)\TorleVio\GenePro Mating Optimizer\"
                End If

                If Directory.Exists(InstallDir) = False Then
                    InstallDir = "C:\Program Files\TorleVio\Genetics\"
                End If

                If Directory.Exists(InstallDir) = False Then
                    InstallDir = "C:\Program Files (x86)\TorleVio\Genetics\"
                End If

                If Directory.Exists(InstallDir) = False Then
                    InstallDir = "C:\Program Files\TorleVio CC\GenePro Mating Optimizer\"
                End If

                If Directory.Exists(InstallDir) = False Then
                    InstallDir = "D:\Program Files\TorleVio CC\GenePro Mating Optimizer\"
                End If


                If Directory.Exists(InstallDir) = False Then
                    InstallDir = "C:\Program Files (x86)\TorleVio CC\GenePro Mating Optimizer\"
                End If

                If Directory.Exists(InstallDir) = False Then
                    InstallDir = "D:\Program Files (x86)\TorleVio CC\GenePro Mating Optimizer\"
                End If

            Catch ex As Exception

            End Try

        End If

        lblSearch.Visible = False

        ' Removes surrounding spaces, such as trailing blanks on the line read from the .ini file.
        InstallDir = Trim(InstallDir)

        If Directory.Exists(InstallDir) = True Then

            ' Adds a trailing separator, for example "C:\App" becomes "C:\App\", because file
            ' names are later joined to this path directly.
            If Strings.Right(InstallDir, 1) <> "/" And Strings.Right(InstallDir, 1) <> "\" Then
                InstallDir = InstallDir & "\"
            End If

            xtxtFolder.Text = InstallDir

            System.Windows.Forms.Application.DoEvents()

            ' Calls the handler directly, which works because it ignores sender and e. A full
            ' success ends the application there; otherwise control returns here.
            xbtnInstall_Click(Nothing, Nothing)

        End If

        ' Enables the controls in every case, so the user can pick a folder by hand after a
        ' failed, declined or skipped automatic attempt.
        lbl1.Enabled = True
        xtxtFolder.Enabled = True
        xbtnBrowse.Enabled = True
        xbtnInstall.Enabled = True

    End Sub

    Private Sub xbtnInstall_Click(sender As Object, e As EventArgs) Handles xbtnInstall.Click

        Me.TopMost = True

        xbtnInstall.Enabled = False

        ' Takes the folder text box as the source of truth, so edits and Browse choices are
        ' applied.
        InstallDir = Trim(xtxtFolder.Text)

        If Strings.Right(InstallDir, 1) <> "/" And Strings.Right(InstallDir, 1) <> "\" Then
            InstallDir = InstallDir & "\"
        End If

        Dim doit As Boolean
        doit = Directory.Exists(InstallDir)

        If doit = True Then
            ' Asks for confirmation only when none of the three marker files is present. Answering
            ' No leaves doit False, and the handler skips straight to re-enabling the button.
            If File.Exists(InstallDir & "GenePro.exe") = False And File.Exists(InstallDir & "DorriFen [Genetics].exe") = False And File.Exists(InstallDir & "GPLib.dll") = False Then
                doit = (MsgBox("This does not seem to be the directory where DorriFen GENETICS is installed. Are you sure you want to continue to install the DorriFen GENETICS update to this folder?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmation") = MsgBoxResult.Yes)
            End If
        End If

        If doit = True Then

            Dim bCopy As Boolean = True
            Dim bMoveSuccess As Boolean = True

            Dim i As Integer

            ' Lists the files expected from the archive. Only these are copied, and if any one of
            ' them is missing after extraction, the copy is cancelled.
            Dim MyList As New ArrayList

            lblSearch.Text = "Installing Update. Please Wait..."

            lblSearch.Visible = True
            System.Windows.Forms.Application.DoEvents()

            MyList.Add("GPLib.dll")
            MyList.Add("GPNormalDist.dll")
            MyList.Add("GPResources.dll")
            MyList.Add("Interop.ADODB.dll")
            MyList.Add("Interop.JRO.dll")
            MyList.Add("Interop.Scripting.dll")
            MyList.Add("lpsolve55.dll")
            MyList.Add("SimpleMapi.NET.dll")
            MyList.Add("System.Memory.dll")
            MyList.Add("System.Numerics.Vectors.dll")
            MyList.Add("DorriFen [Genetics].exe")
            MyList.Add("GPRegister.exe")

            MyList.Add("DevExpress.Charts.v24.2.Core.dll")
            MyList.Add("DevExpress.CodeParser.v24.2.dll")
            MyList.Add("DevExpress.Data.Desktop.v24.2.dll")
            MyList.Add("DevExpress.Data.v24.2.dll")
            MyList.Add("DevExpress.DataAccess.v24.2.dll")
            MyList.Add("DevExpress.DataVisualization.v24.2.Core.dll")
            MyList.Add("DevExpress.Drawing.v24.2.dll")
            MyList.Add("DevExpress.Images.v24.2.dll")
            MyList.Add("DevExpress.Office.v24.2.Core.dll")
            MyList.Add("DevExpress.Pdf.v24.2.Core.dll")
            MyList.Add("DevExpress.Pdf.v24.2.Drawing.dll")
            MyList.Add("DevExpress.Printing.v24.2.Core.dll")
            MyList.Add("DevExpress.RichEdit.v24.2.Core.dll")
            MyList.Add("DevExpress.Sparkline.v24.2.Core.dll")
            MyList.Add("DevExpress.Utils.v24.2.dll")
            MyList.Add("DevExpress.Utils.v24.2.UI.dll")
            MyList.Add("DevExpress.Xpo.v24.2.dll")
            MyList.Add("DevExpress.XtraBars.v24.2.dll")
            MyList.Add("DevExpress.XtraCharts.v24.2.dll")
            MyList.Add("DevExpress.XtraCharts.v24.2.UI.dll")
            MyList.Add("DevExpress.XtraCharts.v24.2.Wizard.dll")
            MyList.Add("DevExpress.XtraEditors.v24.2.dll")
            MyList.Add("DevExpress.XtraGrid.v24.2.dll")
            MyList.Add("DevExpress.XtraLayout.v24.2.dll")
            MyList.Add("DevExpress.XtraNavBar.v24.2.dll")
            MyList.Add("DevExpress.XtraPrinting.v24.2.dll")
            MyList.Add("DevExpress.XtraRichEdit.v24.2.dll")
            MyList.Add("DevExpress.XtraTreeList.v24.2.dll")
            MyList.Add("DevExpress.XtraVerticalGrid.v24.2.dll")

            Me.Cursor = Cursors.WaitCursor

            ' The extractor and archive are read from this copy rather than from the running file.
            ' The copy is deleted after extraction.
            File.Copy(Application.ExecutablePath, Application.ExecutablePath & ".tmp", True)

            ' MyData receives the archive bytes and MyData2 receives the extractor bytes.
            Dim MyData(), MyData2() As Byte

            ' Open stream for reading ...
            Dim EXEStream As Stream = File.Open(Application.ExecutablePath & ".tmp", FileMode.Open, FileAccess.Read)

            ' attach reader to stream
            Dim EXEReader As New BinaryReader(EXEStream)

            ' Read EXE ...
            EXEReader.ReadBytes(EXESize)

            ' Read EXE7ZSize
            MyData2 = EXEReader.ReadBytes(EXE7ZSize)

            ' Read EXE data
            MyData = EXEReader.ReadBytes(CType(EXEStream.Length - EXESize - EXE7ZSize, Integer))

            ' Close EXE data file
            EXEReader.Close()

            ' Create exe7zfile in temp
            Dim EXE7ZFile As String = System.IO.Path.GetTempPath & "7za.exe"

            ' Open stream for writing ...
            EXEStream = File.Open(EXE7ZFile, FileMode.Create)

            ' Attach writer to stream
            Dim EXEWriter As New BinaryWriter(EXEStream)

            ' Write EXE data ...
            EXEWriter.Write(MyData2)

            ' Close file
            EXEWriter.Close()

            ' Random filename in temp
            Dim MyDataFile As String = Replace(Mid(Guid.NewGuid.ToString(), 1, 10), "-", "X")

            ' Open stream for writing ...
            EXEStream = File.Open(System.IO.Path.GetTempPath & MyDataFile, FileMode.Create)

            ' Attach writer to stream
            EXEWriter = New BinaryWriter(EXEStream)

            ' Write EXE data ...
            EXEWriter.Write(MyData)

            ' Close file
            EXEWriter.Close()

            ' Makes the temp folder the current directory, so the relative names used by Shell and
            ' File.Delete below resolve there.
            ChDir(System.IO.Path.GetTempPath)

            ' Deletes stale copies first, so the existence check after extraction reflects only
            ' this run.
            For i = 0 To (MyList.Count - 1)

                If File.Exists(System.IO.Path.GetTempPath & MyList.Item(i)) = True Then

                    File.Delete(System.IO.Path.GetTempPath & MyList.Item(i))
                End If

            Next

            ' Runs 7za with "e", which extracts without folder paths, and with -y, which answers
            ' yes to prompts. Wait=True blocks until it finishes, so the files exist before they
            ' are checked.
            Shell("7za e " & MyDataFile & " -y", AppWinStyle.MinimizedNoFocus, True)

            Try
                File.Delete(Application.ExecutablePath & ".tmp")
            Catch ex As Exception

            End Try

            Try
                ' MyDataFile is a relative name, so it resolves against the temp folder set by
                ' ChDir.
                File.Delete(MyDataFile)
            Catch ex As Exception

            End Try

            ' Reports every missing file separately, then clears bCopy, which stops all copying.
            For i = 0 To (MyList.Count - 1)

                If File.Exists(System.IO.Path.GetTempPath & MyList.Item(i)) = False Then
                    MsgBox(System.IO.Path.GetTempPath & MyList.Item(i), MsgBoxStyle.Question, "File not Extracted!")
                    bCopy = False
                End If

            Next

            If (bCopy = True) Then
                For i = 0 To (MyList.Count - 1)

                    Try
                        ' Overwrites existing files. A failure on one file is recorded and the
                        ' loop moves on to the rest.
                        File.Copy(System.IO.Path.GetTempPath & MyList.Item(i), InstallDir & MyList.Item(i), True)
                    Catch ex As Exception
                        bMoveSuccess = False
                    End Try

                Next

            End If

            lblSearch.Visible = False

            Me.Cursor = Cursors.Default

            ' Exits only on full success. On failure the form stays open with the button
            ' re-enabled, so the user can retry after closing the application.
            If (bCopy = True) Then
                If (bMoveSuccess = True) Then

                    MsgBox("DorriFen GENETICS updated.", MsgBoxStyle.Information, "Confirmation")
                    Application.Exit()

                Else
                    MsgBox("Unable to copy all the new update files to DorriFen GENETICS installation directory (" & InstallDir & "). Please make sure DorriFen GENETICS is closed and try again.", MsgBoxStyle.Exclamation, "Error")
                End If
            Else
                MsgBox("Unable to extract update file to temp folder", MsgBoxStyle.Exclamation, "Error")
            End If


        End If

        Me.TopMost = False

        xbtnInstall.Enabled = True

    End Sub

    Private Sub xbtnExit_Click(sender As Object, e As EventArgs) Handles xbtnExit.Click

        Me.Close()

    End Sub

    Private Sub xbtnBrowse_Click(sender As Object, e As EventArgs) Handles xbtnBrowse.Click

        ' Starts the folder dialog at the current text only when that folder exists; otherwise the
        ' dialog's own default is used.
        If Directory.Exists(xtxtFolder.Text) = True Then

            fb.SelectedPath = xtxtFolder.Text

        End If

        ' The text box changes only when the dialog returns OK, so Cancel leaves the current entry
        ' as it is.
        If fb.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            xtxtFolder.Text = fb.SelectedPath

        End If

    End Sub

End Class
