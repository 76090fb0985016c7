' A DevExpress form, built from a setup form, a bull data set and a maximum inbreeding value, that
' copies the given calculation rows into dsCalc.Calc.
Partial Public Class xfrmPolicyRunTable
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New(ByRef caller As xfrmPolicyRunSetup, ByRef calc As dsCalc, ByRef bulls As dsAnimalDetails, ByVal MaxInbreed As Double)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        pCallWin = caller
        pBulls = bulls
        pInbreedMax = MaxInbreed
        ' Pausing the grid's data updates around the loop makes it refresh once instead of after
        ' each added row.
        xabgvCalc.BeginDataUpdate()
        For i As Integer = 0 To calc.Calc.Rows.Count - 1
            ' Adding the ItemArray values creates new rows, so later edits to these rows do not
            ' touch the caller's table.
            dsCalc.Calc.Rows.Add(calc.Calc.Rows(i).ItemArray)
        Next
        xabgvCalc.EndDataUpdate()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
