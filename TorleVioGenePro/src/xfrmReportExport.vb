' Lets the user export a Crystal report to a disk file, or export it and pass the file to
' clMAPIFileMailer for mailing. Each format radio button sets the save dialog's filter index and
' calls SetExtension to rewrite the file name's extension. Browse works the other way: it maps the
' chosen filter back to a radio button and then starts the export itself. Report types of 100 or
' more use a four-entry filter list, so Word and HTML 3.2 are disabled and the HTML page options
' are hidden.
Imports System.IO
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class xfrmReportExport

  Private pID As Integer
  Private pRepType As frmShowCrystal.ReportTypes
  ''' <summary>
  ''' The report to export; the constructor replaces this instance with the caller's Rpt.
  ''' </summary>
  Private WithEvents oRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = New CrystalDecisions.CrystalReports.Engine.ReportDocument

  Public Sub New(ByVal repType As frmShowCrystal.ReportTypes, ByVal ID As Integer, Optional ByRef Rpt As ReportDocument = Nothing)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Me.pRepType = repType
    Me.pID = ID
    Me.oRpt = Rpt

    Me.sf.FilterIndex = 0
    Me.sf.AddExtension = True

    ' Report types of 100 or more get a filter list with only PDF, RTF, Excel and HTML. Every
    ' filter index set later must match this list.
    If repType >= 100 Then
      Me.rdoWord.Enabled = False
      Me.rdoHTML32.Enabled = False
      Me.xchkHTMLPages.Visible = False
      Me.xchkHTMLNav.Visible = False
      Me.sf.Filter = "PDF Files (*.pdf)|*.pdf|Rich Text (*.rtf)|*.rtf|Microsoft Excel (*.xls)|*.xls|HTML (*.html,*.htm,*.htmls)|*.html;*.htm;*.htmls"
    End If

  End Sub
  Private Sub xfrmReportExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Dim s As String

    s = My.Settings.DefExportFolder
    If Directory.Exists(s) Then
      Me.xtxtFileName.Text = s
    End If

  End Sub

  Private Sub xbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExit.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' Keeps the disk and mail check boxes mutually exclusive. Setting the other box raises its
  ''' handler, which sets this box to the value it already has, so CheckedChanged does not fire
  ''' again and the loop stops.
  ''' </summary>
  Private Sub xchkDiskFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xchkDiskFile.CheckedChanged

    Me.xchkEMail.Checked = Not Me.xchkDiskFile.Checked
    Me.xgrDiskFile.Enabled = Me.xchkDiskFile.Checked

  End Sub

  Private Sub xchkEMail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xchkEMail.CheckedChanged
    Me.xchkDiskFile.Checked = Not Me.xchkEMail.Checked
    Me.xgrEMail.Enabled = Me.xchkEMail.Checked
  End Sub

  Private Sub rdoPDF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPDF.CheckedChanged
    If Me.rdoPDF.Checked Then
      Me.sf.FilterIndex = 1
    End If
    Me.SetExtension()
  End Sub

  Private Sub rdoWord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWord.CheckedChanged
    If Me.rdoWord.Checked Then
      Me.sf.FilterIndex = 2
    End If
    Me.SetExtension()
  End Sub

  Private Sub rdoRich_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRich.CheckedChanged
    If Me.rdoRich.Checked Then
      ' In the four-entry list, RTF is entry 2, Excel entry 3 and HTML entry 4. In the full list
      ' each is one entry later.
      Me.sf.FilterIndex = IIf(Me.pRepType >= 100, 2, 3)
    End If
    Me.SetExtension()
  End Sub

  Private Sub rdoExcel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoExcel.CheckedChanged
    If Me.rdoExcel.Checked Then
      Me.sf.FilterIndex = IIf(Me.pRepType >= 100, 3, 4)
    End If
    Me.SetExtension()
  End Sub

  Private Sub rdoHTML32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoHTML32.CheckedChanged
    If Me.rdoHTML32.Checked Then
      Me.sf.FilterIndex = 5
    End If
    Me.SetExtension()
  End Sub

  Private Sub rdoHTML40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoHTML40.CheckedChanged
    If Me.rdoHTML40.Checked Then
      Me.sf.FilterIndex = IIf(Me.pRepType >= 100, 4, 5)
    End If
    Me.SetExtension()
  End Sub

  ''' <summary>
  ''' Makes the file name end in the selected format's extension. For example, with Excel checked,
  ''' "C:\out\report.pdf" contains no ".xls", so it is cut at its last dot to "C:\out\report" and
  ''' becomes "C:\out\report.xls".
  ''' </summary>
  Private Sub SetExtension()

    Dim s() As String = New String() {}
    Dim i, l As Integer
    Dim hasExt As Boolean = False

    If Me.rdoPDF.Checked Then s = New String() {".pdf"}
    If Me.rdoWord.Checked Then s = New String() {".doc"}
    If Me.rdoRich.Checked Then s = New String() {".rtf"}
    If Me.rdoExcel.Checked Then s = New String() {".xls"}
    If Me.rdoHTML32.Checked Or Me.rdoHTML40.Checked Then s = New String() {".html", ".htm", ".htmls"}

    For i = 0 To s.Length - 1
      ' The match is a case-insensitive substring test anywhere in the name, so any of the three
      ' HTML spellings counts as present.
      If InStr(LCase(Me.xtxtFileName.Text), s(i)) Then hasExt = True
    Next
    If hasExt = False Then
      l = InStrRev(Me.xtxtFileName.Text, ".")
      ' A dot at position 1 is not cut, and a name with no dot just gets the extension appended.
      If l > 1 Then
        Me.xtxtFileName.Text = Mid(Me.xtxtFileName.Text, 1, l - 1)
      End If

      Me.xtxtFileName.Text &= s(0)
    End If

  End Sub

  Private Sub xbtnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnBrowse.Click

    ' The dialog is pre-filled only with a file that exists, not with a bare folder.
    If File.Exists(Me.xtxtFileName.Text) Then Me.sf.FileName = Me.xtxtFileName.Text
    If Me.sf.ShowDialog(Me) = DialogResult.OK Then
      Me.xtxtFileName.Text = Me.sf.FileName
      Dim fi As Integer = Me.sf.FilterIndex
      ' The four-entry list has no Word entry, so its indices after PDF sit one lower.
      If Me.pRepType >= 100 AndAlso fi > 1 Then fi += 1
      Select Case fi
        Case 1
          Me.rdoPDF.Checked = True
        Case 2
          Me.rdoWord.Checked = True
        Case 3
          Me.rdoRich.Checked = True
        Case 4
          Me.rdoExcel.Checked = True
        Case 5
          Me.rdoHTML40.Checked = True
      End Select
      ' Runs SetExtension again in case the dialog returned a name without the selected format's
      ' extension.
      Me.SetExtension()
      If File.Exists(Me.xtxtFileName.Text) Then
        If MsgBox("The file allready exists. Do you wish to overwrite the existing file?", MsgBoxStyle.YesNo, "Overwrite Existing File?") = MsgBoxResult.Yes Then
          ' Calls the export handler directly with no sender or event args, so choosing a file in
          ' Browse also exports it.
          Me.xbtnExport_Click(Nothing, Nothing)
        End If
      Else
        Me.xbtnExport_Click(Nothing, Nothing)
      End If

    End If

  End Sub

  ''' <summary>
  ''' Gives the separator to put before the next address: empty while the list is blank, otherwise
  ''' ";".
  ''' </summary>
  Private Function seperator(ByVal maillist As String) As String
    If Trim(maillist) = "" Then Return ""
    Return ";"
  End Function
  Private Function isValidEMail(ByVal address As String) As Boolean

    Dim b As Boolean = False

    address = Trim(address)
    ' An address is accepted when its first "@" is neither the first nor the last character. For
    ' example, "a@b" passes, while "@b" and "a@" fail.
    b = InStr(address, "@") > 1
    If b = True Then b = InStr(address, "@") < Len(address)

    Return b

  End Function

  Private Sub xbtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExport.Click

    Dim cnt As Integer
    Dim s As String
    Dim ms As String = ""
    Dim sa() As String
    Dim addr As ArrayList = New ArrayList()

    Dim CrHTMLFOpt As CrystalDecisions.Shared.HTMLFormatOptions = New CrystalDecisions.Shared.HTMLFormatOptions()
    Dim CrPdfRtfWordFOpt As New CrystalDecisions.Shared.PdfRtfWordFormatOptions()
    Dim CrDiskFileDestOptions As CrystalDecisions.Shared.DiskFileDestinationOptions = New DiskFileDestinationOptions()
    Dim CrEMailMAPIDestOptions As New MicrosoftMailDestinationOptions()

    Try
      ' Remembers the target folder as the next default. GetDirectoryName can throw for an invalid
      ' or too-long path; those cases only skip saving the setting.
      s = Path.GetDirectoryName(Me.xtxtFileName.Text)
      If Directory.Exists(s) Then
        My.Settings.DefExportFolder = s
        My.Settings.Save()
      End If
    Catch ex As ArgumentException
    Catch ex As PathTooLongException
    End Try

    If Me.xchkEMail.Checked Then
      Dim Cmmd As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand("", varGPMain.GetNewCon)
      ' Addresses are split on ";", and only entries that pass isValidEMail are kept, trimmed.
      sa = Split(Me.xtxtAddr.Text, ";")
      For cnt = 0 To UBound(sa)
        If Me.isValidEMail(sa(cnt)) Then addr.Add(Trim(sa(cnt)))
      Next
      Cmmd.Connection.Close()
      ' The mail body is the trimmed message, a blank line, a rule line and the application name.
      ms = Trim(Me.xtxtMessage.Text) & vbCrLf & vbCrLf & "=========================================================" & vbCrLf & varGPMain.appName
    End If

    If Me.rdoPDF.Checked Then oRpt.ExportOptions.ExportFormatType = ExportFormatType.PortableDocFormat
    If Me.rdoWord.Checked Then oRpt.ExportOptions.ExportFormatType = ExportFormatType.WordForWindows
    If Me.rdoRich.Checked Then oRpt.ExportOptions.ExportFormatType = ExportFormatType.RichText
    If Me.rdoExcel.Checked Then oRpt.ExportOptions.ExportFormatType = ExportFormatType.Excel
    If Me.rdoHTML32.Checked Then oRpt.ExportOptions.ExportFormatType = ExportFormatType.HTML32
    If Me.rdoHTML40.Checked Then oRpt.ExportOptions.ExportFormatType = ExportFormatType.HTML40

    If Me.rdoHTML32.Checked Or Me.rdoHTML40.Checked Then
      CrHTMLFOpt.HTMLFileName = Me.xtxtFileName.Text
      CrHTMLFOpt.HTMLEnableSeparatedPages = Me.xchkHTMLPages.Checked
      CrHTMLFOpt.HTMLHasPageNavigator = Me.xchkHTMLNav.Checked
      ' Only the HTML formats get format options, carrying the file name and page settings. For
      ' every other format, FormatOptions is cleared so options from an earlier export are not
      ' reused.
      oRpt.ExportOptions.FormatOptions = CrHTMLFOpt
    Else
      oRpt.ExportOptions.FormatOptions = Nothing
    End If

    Try
      If Me.xchkDiskFile.Checked Then
        CrDiskFileDestOptions.DiskFileName = Me.xtxtFileName.Text
        oRpt.ExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
        oRpt.ExportOptions.DestinationOptions = CrDiskFileDestOptions
        oRpt.Export()
        MsgBox("File Created.")
      Else
        ' Copies the collected addresses into a string array sized to their count for the mailer.
        ReDim sa(addr.Count - 1)
        Dim mt As clMAPIFileMailer
        For cnt = 0 To addr.Count - 1
          sa(cnt) = addr.Item(cnt)
        Next

        ' The mail path also exports to the disk file first, because that file is then passed as
        ' the attachment.
        CrDiskFileDestOptions.DiskFileName = Me.xtxtFileName.Text
        oRpt.ExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
        oRpt.ExportOptions.DestinationOptions = CrDiskFileDestOptions
        oRpt.Export()

        mt = New clMAPIFileMailer(sa, Trim(Me.xtxtSubject.Text), ms, New String() {Me.xtxtFileName.Text})

        MsgBox("Mail Send.")

      End If

    Catch ex As Exception
      ' Any failure during export or mailing is reported through varGPMain.ShowError instead of
      ' escaping the click handler.
      varGPMain.ShowError(ex)
    End Try

  End Sub
End Class
