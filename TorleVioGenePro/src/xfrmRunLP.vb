' Runs modRunLP.Test once on a background thread, after the LP file and stop value are handed over
' through modRunLP's shared fields. The form and that thread talk only through the StopLP and
' LPDone flags. A timer shows the elapsed time and polls LPDone, closing the form once it is set,
' and any other close is refused until then.
Imports System.Threading

Public Class xfrmRunLP

    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Version:            1.1
    ' Description:        Run LP Assign
    '''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private StopPressed As Boolean = False
    Private Started As Boolean = False
    Private canClose As Boolean = False
    ''' <summary>
    ''' Goes up by 0.1 on each tick, so it shows real seconds only when Timer1's interval is 100 ms.
    ''' </summary>
    Private TimeRun As Double
    Private RunLPThread As Thread

    Public Sub New(ByVal LPFile As String, ByVal LPStopValue As Double)
        MyBase.New()
        InitializeComponent()
        modRunLP.LPFile = LPFile
        modRunLP.LPStopValue = LPStopValue
    End Sub


    Private Sub xfrmRunLP_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        varGPMain.LoadResStrings("", Me, Nothing)
    End Sub

    Private Sub xfrmRunLP_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated

        ' Activated fires every time the form gets focus again, and this flag keeps the run from
        ' starting twice.
        If Started Then Exit Sub
        Started = True

        ' Init LP run info
        modRunLP.Init()

        ' Start run
        modRunLP.frm = Me
        ' Reset before the thread starts so that flags left over from an earlier run cannot end
        ' this run at once.
        modRunLP.StopLP = False
        modRunLP.LPDone = False
        RunLPThread = New Threading.Thread(AddressOf modRunLP.Test)
        RunLPThread.Start()

        ' Start timer
        Timer1.Start()

    End Sub

    Private Sub xbtnStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xbtnStop.Click

        modRunLP.StopLP = True

        ' The first press only asks the run to stop through StopLP. A second press also sets
        ' LPDone, so the timer closes the form without waiting for the thread.
        If StopPressed Then  'Button pushed twice = quit
            modRunLP.LPDone = True
            varGPMain.ShowMessage(clGPCommonMain.MessageTypes.LPStopped, Nothing)
        End If

        StopPressed = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        ' Show time running
        TimeRun += 0.1
        lblTime.Text = Format(TimeRun, "0.0") & " s"
        Application.DoEvents()

        ' Check if we are finished
        If modRunLP.LPDone Then
            Timer1.Stop()
            ' Must be set before Close, or OnClosing cancels it.
            canClose = True
            Try
                RunLPThread.Abort()
            Catch ex As Exception
            End Try
            RunLPThread = Nothing
            Me.Close()
        End If

    End Sub


    ' Forces the use of x button
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)

        ' Allow closing of window from here, but not from taskbar, etc
        e.Cancel = Not canClose

    End Sub

End Class
