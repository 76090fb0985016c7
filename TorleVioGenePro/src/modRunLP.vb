' Loads a linear program from the file named in LPFile into lp_solve and solves it with a
' 60-second limit. Progress is posted to the dialog held in frm. The printed solution is then
' parsed into LPResult, keeping only variables whose names start with "M". Init must run before
' Test, and frm must be set before Test, because the message callback uses it. Other code
' communicates through public fields: setting StopLP asks the solver to abort, and LPDone becomes
' True when Test finishes.
Imports lpsolve55
Imports System.Math
Imports System.IO
Module modRunLP
    ''' <summary>
    ''' Polled by ctrlcfunc during the solve; setting it True makes lp_solve stop early.
    ''' </summary>
    Public StopLP As Boolean
    ''' <summary>
    ''' Set True as Test's last step, also after a failed solve whose exception was caught.
    ''' </summary>
    Public LPDone As Boolean
    Public LPStopValue As Double
    Public LPFile As String
    Dim lpsolve As lpsolve55
    Private lp As Integer
    Public frm As xfrmRunLP
    Public Structure StructLPResult
        Public LPRes As lpsolve55.lpsolve_return
        Public values() As Double
        Public colNames() As String
    End Structure
    ''' <summary>
    ''' LPRes holds the solve status. The values and colNames arrays are filled from index 1 only
    ''' when the status is OPTIMAL or SUBOPTIMAL, and index 0 stays unused.
    ''' </summary>
    Public LPResult As New StructLPResult
    ''' <summary>
    ''' Reset to 1 on the first feasible integer solution and incremented for each better one; the
    ''' count appears in the progress text.
    ''' </summary>
    Private SolutionCount As Integer
    ''' <summary>
    ''' CInt(True) is -1 in VB, a nonzero value that tells lp_solve to abort; False gives 0, which
    ''' lets the solve continue.
    ''' </summary>
    Private Function ctrlcfunc(ByVal lp As Integer, ByVal userhandle As Integer) As Integer
        ctrlcfunc = CInt(StopLP)
    End Function
    ''' <summary>
    ''' Only first-feasible, improved and LP-optimal messages change the text; the other registered
    ''' masks fall through with no action. Objective values are rounded to two decimals, and an
    ''' LP-optimal message clears the label.
    ''' </summary>
    Private Sub msgfunc(ByVal lp As Integer, ByVal userhandle As Integer, ByVal message As lpsolve_msgmask)
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        Select Case message
            Case lpsolve_msgmask.MSG_MILPFEASIBLE
                SolutionCount = 1
                ShowInfo(varGPMain.getResString(267) & " (" & Round(get_objective(lp), 2) & "), " & varGPMain.getResString(269))
            Case lpsolve_msgmask.MSG_MILPBETTER
                SolutionCount = SolutionCount + 1
                ShowInfo(varGPMain.getResString(268) & " (#" & SolutionCount & " = " & Round(get_objective(lp), 2) & "), " & varGPMain.getResString(269))
            Case lpsolve_msgmask.MSG_LPOPTIMAL
                ShowInfo("")
        End Select
    End Sub
    ''' <summary>
    ''' lp_solve calls msgfunc on the solve thread; the text goes to the dialog's own thread, which
    ''' owns the label. Set from the solve thread it raced the label's painting, and Mono answers an
    ''' exception in a paint by closing every form, the wizard whose calculation runs among them.
    ''' </summary>
    Private Sub ShowInfo(ByVal text As String)
        Dim dialog As xfrmRunLP = frm
        dialog.BeginInvoke(New MethodInvoker(Sub() If Not dialog.IsDisposed Then dialog.lblInfo.Text = text))
    End Sub
    ''' <summary>
    ''' Loads the lp_solve library from the current directory ("."); Test depends on the object
    ''' created here.
    ''' </summary>
    Public Sub Init()
        lpsolve = New lpsolve55
        lpsolve55.Init(".")
    End Sub
    Public Sub Test()
        Const OUTPUTFILE As String = "LPOutput.txt"
        Dim blnPrintStats As Boolean
        Dim i As Integer
        Dim s As String

        ' The output file is deleted before the solve and again after parsing, so an old solution
        ' is never read.
        Dim outFile As String = Application.StartupPath & "\" & OUTPUTFILE
        Dim myAbortFunc As lpsolve55.abortfunc = AddressOf ctrlcfunc
        Dim myMsgFunc As lpsolve55.msgfunc = AddressOf msgfunc

        blnPrintStats = True

        Try
            With lpsolve
                If IO.File.Exists(outFile) Then
                    IO.File.Delete(outFile)
                End If

                ' Preset so that if read_LP or solve throws, the status does not carry over from a
                ' previous run and the parsing step is skipped.
                LPResult.LPRes = lpsolve_return.NOFEASFOUND

                'Read LP From File and Create lp
                lp = lpsolve.read_LP(LPFile, 1, "GenePro")
                lpsolve.set_outputfile(lp, Nothing)
                lpsolve.set_timeout(lp, 60)

                lpsolve.put_msgfunc(lp, myMsgFunc, 0, lpsolve_msgmask.MSG_PRESOLVE Or lpsolve_msgmask.MSG_LPOPTIMAL _
                       Or lpsolve_msgmask.MSG_LPFEASIBLE _
                       Or lpsolve_msgmask.MSG_MILPEQUAL Or lpsolve_msgmask.MSG_MILPFEASIBLE _
                       Or lpsolve_msgmask.MSG_MILPBETTER)

                ' Registers ctrlcfunc, which lets StopLP end the solve before the 60-second
                ' timeout.
                lpsolve.put_abortfunc(lp, myAbortFunc, 0)

                LPResult.LPRes = lpsolve.solve(lp)

                If LPResult.LPRes = lpsolve_return.OPTIMAL Or LPResult.LPRes = lpsolve_return.SUBOPTIMAL Then
                    ' ReDim with the column count N gives N+1 elements, because VB arrays have an
                    ' upper bound of N. For example, 5 columns give indexes 0 to 5, which fits the
                    ' 1-based fill below.
                    ReDim LPResult.values(lpsolve.get_Ncolumns(lp))
                    ReDim LPResult.colNames(lpsolve.get_Ncolumns(lp))

                    lpsolve.set_outputfile(lp, outFile)
                    lpsolve.print_solution(lp, 1)
                End If

                lpsolve.delete_lp(lp)
            End With
        Catch e As Exception
            MsgBox("LPSolve error: Possible impossible constraints. Please redeine constraints and try again", MsgBoxStyle.Exclamation, "Error")
        End Try

        ' The first line of the printed solution is skipped as a header. Lines starting with "M"
        ' are split at the first space, for example "M12   3" gives colNames(i)="M12" and
        ' values(i)=3. Reading stops at the first blank line or at end of file, since a Nothing
        ' line compares equal to "". Entries past the last M variable keep their defaults.
        If blnPrintStats And (LPResult.LPRes = lpsolve_return.SUBOPTIMAL Or LPResult.LPRes = lpsolve_return.OPTIMAL) Then
            Dim objSR As New StreamReader(outFile)
            Dim endPos As Integer
            objSR.ReadLine()
            s = objSR.ReadLine()
            i = 1
            While Not s = "" ' Loop until string Is empty.
                If Mid(s, 1, 1) = "M" Then
                    endPos = InStr(s, " ")
                    LPResult.values(i) = Val(Mid(s, endPos))
                    LPResult.colNames(i) = Mid(s, 1, endPos - 1)
                    i = i + 1
                End If
                s = objSR.ReadLine()
            End While
            objSR.Close()
        End If

        If IO.File.Exists(outFile) Then
            IO.File.Delete(outFile)
        End If

        ' Keeps both delegates reachable until the native solve has finished, so the garbage
        ' collector does not reclaim callbacks that lp_solve still holds pointers to.
        GC.KeepAlive(myAbortFunc)
        GC.KeepAlive(myMsgFunc)

        LPDone = True
    End Sub
End Module
