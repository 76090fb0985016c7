''' <summary>
''' Shows a wait cursor while open, and refuses to close until the caller sets CanClose to True; a
''' close request made before that is cancelled.
''' </summary>
Public Class frmMessage
  Public CanClose As Boolean = False


  Private Sub frmMessage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    Me.Cursor = Cursors.WaitCursor
  End Sub

  Private Sub frmMessage_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    e.Cancel = Not CanClose
  End Sub
End Class
