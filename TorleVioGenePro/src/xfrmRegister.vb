Public Class xfrmRegister
    ''' <summary>
    ''' Full path of GenePro.ini in the system folder; Load sets it before LoadRegisInfo reads the
    ''' file, and a successful registration overwrites that same file.
    ''' </summary>
    Private RegisFile As String

    Private Sub xfrmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RegisFile = System.Environment.GetFolderPath(Environment.SpecialFolder.System)
        ' Adds a trailing backslash only when one is missing, so the file name always joins as its
        ' own path part.
        If Microsoft.VisualBasic.Right(RegisFile, 1) <> "\" Then RegisFile &= "\"
        RegisFile &= "GenePro.ini"
        LoadRegisInfo()
        varGPMain.LoadResStrings("", Me, Nothing)

        lblMyCode.Text = varGPMain.GetCompIDCode()
    End Sub

    Private Sub xbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExit.Click
        Me.Close()
    End Sub

#Region "Registration Information"
    Private Sub LoadRegisInfo()
        Try
            If System.IO.File.Exists(RegisFile) Then
                Dim Filer As System.IO.StreamReader : Dim sLine As String
                Filer = New System.IO.StreamReader(RegisFile)
                ' Skips the first line, which xbtnRegister_Click writes as varGPMain.DLLPath, so
                ' the next read gets the "Registered User=" line.
                Filer.ReadLine()
                sLine = Filer.ReadLine
                ' Takes the text after the first "="; with no "=" InStr returns 0 and Mid starts
                ' at 1, so the whole line is kept.
                xtxtRegUser.Text = Mid(sLine, InStr(sLine, "=") + 1)
                sLine = Filer.ReadLine
                Filer.Close()
            End If
        Catch ex As Exception
            varGPMain.ShowError(ex)
            Me.Close()
        End Try
        ' A name loaded from the file locks the user box, and an empty name leaves it editable.
        xtxtRegUser.Enabled = (xtxtRegUser.EditValue = "")
    End Sub
#End Region

    Private Sub xbtnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnRegister.Click
        Dim bDoIt As Boolean = True

        Try
            'Save information & send back for reload.
            If xtxtRegUser.Enabled Then
                ' Asks for confirmation only when the user box is editable, that is when no
                ' registered name was loaded.
                bDoIt = varGPMain.Confirm(clGPCommonMain.ConfirmTypes.RegisterUser, Nothing)
            End If
            If bDoIt = True Then
                If varGPMain.CheckRegistration(xtxtRegCode.Text, xtxtRegDate.Text) = True Then
                    'Registration Code is correct.
                    Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(RegisFile)
                    sw.WriteLine(varGPMain.DLLPath)
                    sw.WriteLine("Registered User=" & UCase(Trim(xtxtRegUser.Text)))
                    sw.WriteLine("Installed By=-")
                    ' Stores the trimmed, upper-cased code and date joined by a comma.
                    sw.WriteLine("Registration Code=" & UCase(Trim(xtxtRegCode.Text)) & "," & UCase(Trim(xtxtRegDate.Text)))
                    sw.Close()

                    varGPMain.regUser = xtxtRegUser.Text

                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    'Registration Code incorrect send back
                    varGPMain.ShowMessage(clGPCommonMain.MessageTypes.InvalidRegistration, Nothing)
                End If
            End If
        Catch ex As Exception
            varGPMain.ShowError(ex)
        End Try
        xtxtRegCode.Visible = True
    End Sub

    Private Sub xtxtRegCode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xtxtRegCode.EditValueChanged
        ' Register stays disabled until both code and date hold non-blank text; the
        ' non-short-circuit And still checks both.
        xbtnRegister.Enabled = (Trim(xtxtRegCode.Text) <> "" And Trim(xtxtRegDate.Text) <> "")
    End Sub

    Private Sub xtxtRegDate_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xtxtRegDate.EditValueChanged
        ' Date edits rerun the same check, so either box can enable the button.
        xtxtRegCode_EditValueChanged(Nothing, Nothing)
    End Sub
End Class
