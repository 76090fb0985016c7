Imports System.IO
Public Class xfrmCompactAndRepair

    'Error Message should be display if an error ocurr
    Dim ShowError As Boolean
    'Confirmation message at the end of the process?
    'It's mandatory to the end and require an user action, need
    'to be voluntary present.
    Dim ShowConfirmation As Boolean

    Public Sub New(ByVal ShowConfirm As Boolean, Optional ByVal ShowErrorMessage As Boolean = True)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.ShowConfirmation = ShowConfirm
        Me.ShowError = ShowErrorMessage
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub xfrmCompactAndRepair_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Result As Boolean = False
        Dim NewDBName As String

        Call varGPMain.LoadResStrings("", Me, Nothing)

        ' Show and repaint before compacting, because the work below runs inside Load on the UI
        ' thread and the wait label would not draw otherwise.
        Me.Show()
        Me.BringToFront()
        Me.Refresh()

        If File.Exists(varGPMain.DBLocation) Then
            Try
                'Add the Date & Time to the created BackUp DB
                NewDBName = varGPMain.DBLocation & Format(System.DateTime.Now(), "dd MMM yyyy hh.mm.ss") & ".BAK"
                Dim jeng As New JRO.JetEngine
                IO.File.Copy(varGPMain.DBLocation, NewDBName)
                ' The compact target must not exist, so a leftover temp file from an earlier run
                ' is removed first.
                If File.Exists(varGPMain.DBLocation & ".TMP") Then File.Delete(varGPMain.DBLocation & ".TMP")
                jeng.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & varGPMain.DBLocation & ";JET OLEDB:Database Password=" & varGPMain.dbPassword, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & varGPMain.DBLocation & ".TMP;Jet OLEDB:Engine Type=5;JET OLEDB:Database Password=" & varGPMain.dbPassword)
                jeng = Nothing
                If File.Exists(varGPMain.DBLocation & ".TMP") Then  'check if compact was successfull
                    File.Delete(varGPMain.DBLocation)
                    File.Move(varGPMain.DBLocation & ".TMP", varGPMain.DBLocation)
                End If
                ' This is reached only without an exception, so after a failure the timestamped
                ' backup copy is kept.
                File.Delete(NewDBName)
                Result = True
                If ShowConfirmation Then varGPMain.ShowMessage(clGPCommonMain.MessageTypes.ActionSuccessfull, Nothing)
            Catch ex As Exception
                If ShowError Then
                    varGPMain.ShowError(ex)
                End If
            End Try
        End If
        ' A missing database file or any exception ends with No rather than OK.
        Me.DialogResult = IIf(Result, DialogResult.OK, DialogResult.No)
        Me.Close()
    End Sub

End Class
