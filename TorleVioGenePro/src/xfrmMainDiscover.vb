Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars

Partial Public Class xfrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub xbbiManual_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiManual.ItemClick

        Dim strPath As String = Application.StartupPath
        Dim cDir As String
        Dim strModuleName As String = "Genetics"

        Dim wb As New clDorriFenWebClient(Me)
        Dim strParamList As String = "&module=gn&lang=eng"

        Dim strReturns As String() = wb.ExecuteHTTPFunction("getmanualname" & strParamList)
        Dim blnDownloaded As Boolean = False
        If strReturns(0) = "ok" AndAlso IsManualFileName(strReturns(1)) Then
            ''check if file in program folder
            If Not IO.File.Exists(strPath & "\" & strReturns(1)) Then
                blnDownloaded = wb.DownloadFile("getmanual" & strParamList, strPath & "\" & strReturns(1), "Manual")
                If blnDownloaded Then
                    'Delete other files
                    cDir = Dir(strPath & "\" & "*" & Mid(strModuleName, 1, 4) & "*" & IIf(sender Is Nothing, "Handleiding", "Manual") & "*.pdf")    ' Retrieve the first entry.
                    Do While cDir <> ""   ' Start the loop.
                        ' Case-insensitive, so the file just downloaded is never deleted.
                        If UCase(Trim(cDir)) <> UCase(Trim(strReturns(1))) Then
                            IO.File.Delete(strPath & "\" & cDir)
                        End If
                        cDir = Dir()   ' Get next entry.
                    Loop
                Else
                    MsgBox(varGPMain.getResString("428"), MsgBoxStyle.Exclamation, varGPMain.getResString("427"))
                End If
            Else
                ' A file already present with the server's name counts as current and is opened
                ' without downloading.
                blnDownloaded = True
            End If
            If blnDownloaded Then
                OpenDocument(strPath & "\" & strReturns(1))
            End If
            blnDownloaded = False
        Else
            ''If there is no internet try loading the local file
            cDir = Dir(strPath & "\" & "*" & Mid(strModuleName, 1, 4) & "*" & IIf(sender Is Nothing, "Handleiding", "Manual") & "*.pdf")    ' Retrieve the first entry.
            If cDir <> "" Then
                OpenDocument(strPath & "\" & cDir)
            End If
        End If

    End Sub

    ' Hands a document to the desktop to open. Mono's Process.Start no longer passes a file on to
    ' xdg-open, so on Linux xdg-open is called itself, with the path's "\" made "/".
    Private Shared Sub OpenDocument(ByVal strFile As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start(New ProcessStartInfo("xdg-open", """" & strFile.Replace("\", "/") & """") With {.UseShellExecute = False})
        Else
            Process.Start(strFile)
        End If
    End Sub

    Private Shared Function IsManualFileName(ByVal strName As String) As Boolean
        ' The returned name is joined to the program folder, so any invalid file-name character
        ' (path separators included, and "\", which joins paths here on every system), a "." or
        ' ".." name, or a non-.pdf name is rejected.
        If String.IsNullOrEmpty(strName) OrElse strName.IndexOfAny(IO.Path.GetInvalidFileNameChars()) >= 0 OrElse strName.Contains("\") Then
            Return False
        End If
        Return strName.Trim() <> "." AndAlso strName.Trim() <> ".." AndAlso strName.EndsWith(".pdf", StringComparison.OrdinalIgnoreCase)
    End Function

    Private Sub xbciFilterEBVs_ItemClick(sender As Object, e As ItemClickEventArgs) Handles xbciFilterEBVs.ItemClick

        Dim xFrm As New xfrmEBVFilterOptions
        xFrm.ShowDialog(Me)

        If xFrm.DidSave Then
            ' Clear first so traits no longer allowed by the filter do not remain.
            dsTraitList.Clear()
            varGPMain.LoadQuickTraitList(dsTraitList, False)
            ' Both grids stay locked until the columns are rebuilt, then are released in reverse
            ' order.
            xabgvMain.BeginUpdate()
            xGVAvgs.BeginUpdate()
            SetupBreedingValueColumns()
            xGVAvgs.EndUpdate()
            xabgvMain.EndUpdate()
            xluPolicies_EditValueChanged(Nothing, Nothing)
        End If
        ' A form shown with ShowDialog is not disposed on close.
        xFrm.Dispose()

    End Sub

    Public Enum Provider As Integer
        DorriFenBEEF = 1
        Shepherd = 2
        DevisaMilk = 3
        DorriFenSHEEP = 4
    End Enum

End Class
