' A user control for choosing a selection range for one trait. It loads breeding values for active
' females, either of the active herd or of a policy run, and for active or breeding males. It
' computes the female mean and population variance, then lets the user set a minimum, optimum and
' maximum through numeric editors, track bars, standard-deviation editors and percentile editors.
' ChangeTrait must run first: it fills the sorted value lists, sets every editor and bar limit,
' and seeds the values. After that the editor handlers keep min ≤ optimal ≤ max, mirror values
' onto the track bars in hundredths, refresh the std and percentile editors, and raise
' RangesChanged. Paint draws the values over the full range and over the chosen range, with marker
' lines for mean, standard deviations, averages and optimum.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Repository


Public Class xucTraitDistribution
    'Label10.Tag = "155"     Minimum aim
    'Label1.Tag = "157"      Maximum aim
    'lblOptimal1.Tag = "156" Breeding objective 
    'Label3.Tag = "149"      Weight in breed policy
    'Label4.Tag = "163"      Spread of breeding values
    'Label8.Tag = "153"      Active females minimum
    'Label9.Tag = "154"      Active females maximum 
    'Label13.Tag = "158"     Std
    'Label14.Tag = "158"     Std
    'Label16.Tag = "160"     %<
    'Label17.Tag = "159"     %>
    'Label5.Tag = "161"      Breeding values in range
    'Label11.Tag = "266"     Standard deviation 

    Private Updating As Boolean = False
    ''' <summary>
    ''' Set by ChangeTrait; Paint draws the herd-average line only when this is True, reading the
    ''' value back from lblPHerdAvg.
    ''' </summary>
    Private mHasHerdAvg As Boolean
    ''' <summary>
    ''' Set by ChangeTrait; Paint draws the breed-average line only when this is True, reading the
    ''' value back from lblPBreedAvg.
    ''' </summary>
    Private mHasBreedAvg As Boolean

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' dsPriorities is filled only when varGPMain already exists, so a control built without it
        ' gets no priorities loaded.
        If varGPMain IsNot Nothing Then varGPMain.LoadQuickPriorities(dsPriorities)
    End Sub
    ''' <summary>
    ''' Mean and population variance (sum of squares divided by n, not n-1) of the female values
    ''' from the last ChangeTrait. Both are 0 when no values were found, and SetStdANDPercentile,
    ''' SetValuesByVar and Paint all read them.
    ''' </summary>
    Dim vMean As Double = 0, vVariance As Double = 0
    ''' <summary>
    ''' BreedValues holds female values sorted ascending, and the percentile code treats an index as
    ''' a rank. BreedValuesBulls holds male values that are only drawn, never used in the
    ''' statistics.
    ''' </summary>
    Dim BreedValues As New ArrayList, BreedValuesBulls As New ArrayList
    '******************************************************
    'Property defned by Design
    '******************************************************
#Region "Properties"
    ''' <summary>
    ''' Only rewrites the label; mHasHerdAvg is not touched, so Paint shows this value only if the
    ''' last ChangeTrait flagged a herd average.
    ''' </summary>
    Public WriteOnly Property HerdAvg() As Double
        Set(ByVal Value As Double)
            lblPHerdAvg.Text = Math.Round(Value, 2)
        End Set
    End Property
    Public WriteOnly Property BreedAvg() As Double
        Set(ByVal Value As Double)
            lblPBreedAvg.Text = Math.Round(Value, 2)
        End Set
    End Property



    ''' <summary>
    ''' The setter applies the same lower bound to all three track bars, keeping their scales
    ''' aligned for Paint.
    ''' </summary>
    Public Property MinValue() As Double
        Get
            Return tbMin.Value
        End Get
        Set(ByVal Value As Double)
            lblMin.Text = Value
            tbMin.Minimum = Value
            tbOptimal.Minimum = Value
            tbMax.Minimum = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter applies the same upper bound to all three track bars.
    ''' </summary>
    Public Property MaxValue() As Double
        Get
            Return tbMin.Maximum
        End Get
        Set(ByVal Value As Double)
            lblMax.Text = Value
            tbMin.Maximum = Value
            tbOptimal.Maximum = Value
            tbMax.Maximum = Value
        End Set
    End Property
    ''' <summary>
    ''' Assigning Value fires xnumMin_EditValueChanged unless Updating is set, so the bar, ordering
    ''' and RangesChanged follow automatically.
    ''' </summary>
    Public Property MinSelectValue() As Double
        Get
            Return xnumMin.EditValue
        End Get
        Set(ByVal Value As Double)
            xnumMin.Value = Value
        End Set
    End Property
    Public Property MaxSelectValue() As Double
        Get
            Return xnumMax.EditValue
        End Get
        Set(ByVal Value As Double)
            xnumMax.Value = Value
        End Set
    End Property
    ''' <summary>
    ''' Raised by every editor and checkbox handler with the current include/warn flags, priority
    ''' and the min/optimal/max values.
    ''' </summary>
    Public Event RangesChanged(ByVal Use As Boolean, ByVal Warn As Boolean, ByVal Priority As Integer, ByVal min As Double, ByVal Optimal As Double, ByVal max As Double)
    ''' <summary>
    ''' Raised at the end of ChangeTrait from the label texts, so both numbers arrive rounded to 2
    ''' decimals. The second argument is the standard deviation shown in lblPStd.
    ''' </summary>
    Public Event PopulationValsCalced(mean As Double, variances As Double)
#End Region

    ''' <summary>
    ''' Entry point per trait, reading columns t{TraitNum} and a{TraitNum}. A PolicyRunID above 0
    ''' switches the female query to the cows of that run. The male query always uses the active
    ''' herd.
    ''' </summary>
    Public Sub ChangeTrait(ByVal TraitName As String, ByVal TraitNum As Integer, ByVal Use As Boolean, ByVal Warn As Boolean, ByVal Priority As Integer, ByVal minimum As Double, ByVal Optimal As Double, ByVal maximum As Double, ByVal HasHerdAvg As Boolean, ByVal HerdAvg As Double, ByVal HasBreedAvg As Boolean, ByVal BreedAvg As Double, ByVal PolicyRunID As Integer)
        Dim i As Integer
        Dim Temp As Double
        ' MinData and MaxData start at the opposite extremes so the first kept value replaces
        ' both; with no rows they are reset to 0 further down.
        Dim MinData As Double = Double.MaxValue
        Dim MaxData As Double = Double.MinValue
        Dim com As New OleDbCommand("SELECT t" & TraitNum & ", a" & TraitNum & " FROM AnimalDetails D, Animals A WHERE A.ID=D.Animal AND D.Male=False AND D.Active=TRUE AND A.HerdID=" & varGPMain.ActiveDB, varGPMain.GetNewCon())
        If PolicyRunID > 0 Then com.CommandText = "SELECT t" & TraitNum & ", a" & TraitNum & " FROM AnimalDetails D, PolicyRunCows R WHERE D.Animal=R.Animal AND R.PolicyRunID=" & PolicyRunID
        ' While set, the three value editors' handlers exit at once, so rewriting limits and
        ' labels does not raise RangesChanged with half-set values.
        Updating = True
        lblTraitName.Text = TraitName
        mHasHerdAvg = HasHerdAvg
        ' IIf evaluates both branches; "-" is shown when the caller has no herd average.
        lblPHerdAvg.Text = IIf(mHasHerdAvg, Math.Round(HerdAvg, 2), "-")
        mHasBreedAvg = HasBreedAvg
        lblPBreedAvg.Text = IIf(mHasBreedAvg, Math.Round(BreedAvg, 2), "-")
        xchkWarn.Checked = Warn
        Try
            xchkInclude.Checked = Use
            xluPriority.EditValue = Priority

            BreedValues = New ArrayList
            ' This reader is closed without closing the connection, so the same connection serves
            ' the male query. That second reader uses CloseConnection, so closing it releases the
            ' connection.
            Dim rd As OleDbDataReader = com.ExecuteReader
            While rd.Read
                ' A row is kept when its value is nonzero or its second column is positive, so a
                ' zero value with a non-positive second column is skipped.
                If rd.GetFloat(0) <> 0 Or rd.GetInt32(1) > 0 Then
                    If MinData > rd.GetFloat(0) Then MinData = rd.GetFloat(0)
                    If MaxData < rd.GetFloat(0) Then MaxData = rd.GetFloat(0)
                    BreedValues.Add(rd.GetFloat(0))
                End If
            End While
            rd.Close()
            ' Ascending order is required: SetStdANDPercentile and SetPersentile read positions in
            ' this list as percentiles.
            BreedValues.Sort()

            BreedValuesBulls = New ArrayList
            com.CommandText = "SELECT t" & TraitNum & ", a" & TraitNum & " FROM AnimalDetails D, Animals A WHERE A.ID=D.Animal AND D.Male=True AND (D.Active=TRUE OR D.BreedingBull=TRUE) AND A.HerdID=" & varGPMain.ActiveDB
            rd = com.ExecuteReader(CommandBehavior.CloseConnection)
            While rd.Read
                If rd.GetFloat(0) <> 0 Or rd.GetInt32(1) > 0 Then
                    BreedValuesBulls.Add(rd.GetFloat(0))
                End If
            End While
            rd.Close()

            BreedValuesBulls.Sort()

            ' Worked example: values 1, 2, 3, 4 give mean 2.5 and variance (2.25+0.25+0.25+2.25)/4
            ' = 1.25, so std ≈ 1.12.
            vMean = 0 : vVariance = 0
            If BreedValues.Count > 0 Then
                Temp = 0
                For i = 0 To BreedValues.Count - 1
                    Temp += BreedValues(i)
                Next
                vMean = Temp / BreedValues.Count

                Temp = 0
                For i = 0 To BreedValues.Count - 1
                    Temp += (BreedValues(i) - vMean) ^ 2
                Next
                vVariance = Temp / BreedValues.Count
            End If
            ' With no female values, the displayed range collapses to 0..0.
            If BreedValues.Count = 0 Then MinData = 0 : MaxData = 0


            lblPAvg.Text = Math.Round(vMean, 2)
            lblPStd.Text = Math.Round(Math.Sqrt(vVariance), 2)
            ' The range is widened to at least mean ± 3 std. In the example, 2.5 − 3.35 = −0.85 is
            ' below the data minimum 1, so MinData becomes −0.85; MaxData becomes 5.85 rather than
            ' 4.
            MinData = Math.Round(IIf(MinData < vMean - 3 * Math.Sqrt(vVariance), MinData, vMean - 3 * Math.Sqrt(vVariance)), 2)
            MaxData = Math.Round(IIf(MaxData > vMean + 3 * Math.Sqrt(vVariance), MaxData, vMean + 3 * Math.Sqrt(vVariance)), 2)
            ' Positive bounds get a leading "+"; zero and negative values are shown as they are.
            lblPMin.Text = IIf(MinData > 0, "+", "") & MinData
            lblMin.Text = lblPMin.Text
            lblPMax.Text = IIf(MaxData > 0, "+", "") & MaxData
            lblMax.Text = lblPMax.Text


            '********
            tbMin.Minimum = MinData * 100
            ' Track bars hold integers, so the 2-decimal bounds are scaled by 100; −0.85 becomes
            ' −85. Every later bar value and every Paint position uses this scale.
            tbMin.Maximum = MaxData * 100
            tbOptimal.Minimum = MinData * 100
            tbOptimal.Maximum = MaxData * 100
            tbMax.Minimum = MinData * 100
            tbMax.Maximum = MaxData * 100

            ' The numeric editors keep the unscaled bounds, matching the track bars divided by
            ' 100.
            xnumMin.Properties.MinValue = MinData
            xnumMin.Properties.MaxValue = MaxData
            xnumMax.Properties.MinValue = MinData
            xnumMax.Properties.MaxValue = MaxData


            ' Cleared before the editors are set so their handlers run: they sync the bars,
            ' enforce ordering, refresh the std and percentile editors and raise RangesChanged.
            Updating = False
            ' A stored minimum below the range is replaced by mean − 1 std, then clamped. Example:
            ' minimum −5 with mean 2.5 and std 1.12 gives 1.38.
            xnumMin.Value = Math.Round(IIf(minimum < MinData, vMean - Math.Sqrt(vVariance), minimum), 2)
            If xnumMin.Value < MinData Then xnumMin.Value = MinData
            ' A stored maximum above the range is replaced by mean + 1 std (3.62 in the example),
            ' then clamped to MaxData.
            xnumMax.Value = Math.Round(IIf(maximum > MaxData, vMean + Math.Sqrt(vVariance), maximum), 2)
            If xnumMax.Value > MaxData Then xnumMax.Value = MaxData
            ' Set after min and max, so its handler can pull min or max out to the optimum if it
            ' lies outside them.
            xnumOptimal.Value = Optimal
            ' The label texts are converted implicitly to the Double parameters.
            RaiseEvent PopulationValsCalced(lblPAvg.Text, lblPStd.Text)

        Catch ex As Exception
        End Try
        ' Reached after success or after any exception caught above, so the handlers are
        ' re-enabled either way.
        Updating = False

        ' Refresh forces Paint to redraw with the new lists and limits.
        Me.Refresh()
    End Sub

    '******************************************************
    'Event Handling
    '******************************************************
#Region "Event Handling"
    ''' <summary>
    ''' Include and warn exclude each other. Checking one clears the other, whose handler raises
    ''' RangesChanged a second time. These handlers ignore Updating.
    ''' </summary>
    Private Sub xchkInclude_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xchkInclude.CheckedChanged
        If xchkInclude.Checked Then xchkWarn.Checked = False
        RaiseEvent RangesChanged(xchkInclude.Checked, xchkWarn.Checked, xluPriority.EditValue, xnumMin.Value, xnumOptimal.Value, xnumMax.Value)
    End Sub
    Private Sub xluPriority_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xluPriority.EditValueChanged
        RaiseEvent RangesChanged(xchkInclude.Checked, xchkWarn.Checked, xluPriority.EditValue, xnumMin.Value, xnumOptimal.Value, xnumMax.Value)
    End Sub
    Private Sub xchkWarn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xchkWarn.CheckedChanged
        If xchkWarn.Checked Then xchkInclude.Checked = False
        RaiseEvent RangesChanged(xchkInclude.Checked, xchkWarn.Checked, xluPriority.EditValue, xnumMin.Value, xnumOptimal.Value, xnumMax.Value)
    End Sub

    ''' <summary>
    ''' Mirrors the minimum onto tbMin in hundredths, then pushes optimum and maximum up if they
    ''' fell below it. Each push fires that editor's own handler.
    ''' </summary>
    Private Sub xnumMin_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xnumMin.EditValueChanged
        If Updating Then Exit Sub


        tbMin.Value = xnumMin.Value * 100

        ' Example: min 3, optimal 2, max 2.5 sets optimal to 3; its handler then raises max to 3
        ' before this line tests max.
        If xnumMin.Value > xnumOptimal.Value Then xnumOptimal.Value = xnumMin.Value
        If xnumMin.Value > xnumMax.Value Then xnumMax.Value = xnumMin.Value
        SetStdANDPercentile()

        RaiseEvent RangesChanged(xchkInclude.Checked, xchkWarn.Checked, xluPriority.EditValue, xnumMin.Value, xnumOptimal.Value, xnumMax.Value)
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Mirrors the optimum onto tbOptimal and widens min or max so the optimum stays between them.
    ''' </summary>
    Private Sub xnumOptimal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xnumOptimal.EditValueChanged
        If Updating Then Exit Sub

        tbOptimal.Value = xnumOptimal.Value * 100

        If xnumOptimal.Value < xnumMin.Value Then xnumMin.Value = xnumOptimal.Value
        If xnumOptimal.Value > xnumMax.Value Then xnumMax.Value = xnumOptimal.Value
        SetStdANDPercentile()

        RaiseEvent RangesChanged(xchkInclude.Checked, xchkWarn.Checked, xluPriority.EditValue, xnumMin.Value, xnumOptimal.Value, xnumMax.Value)
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Mirrors the maximum onto tbMax and pulls optimum and minimum down if they now exceed it.
    ''' </summary>
    Private Sub xnumMax_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xnumMax.EditValueChanged
        If Updating Then Exit Sub

        tbMax.Value = xnumMax.Value * 100

        If xnumMax.Value < xnumOptimal.Value Then xnumOptimal.Value = xnumMax.Value
        If xnumMax.Value < xnumMin.Value Then xnumMin.Value = xnumMax.Value

        SetStdANDPercentile()

        RaiseEvent RangesChanged(xchkInclude.Checked, xchkWarn.Checked, xluPriority.EditValue, xnumMin.Value, xnumOptimal.Value, xnumMax.Value)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Bar positions are hundredths, so 137 becomes 1.37 and flows through the editor handler.
    ''' Taking focus moves it off the std and percentile editors, which SetStdANDPercentile skips
    ''' while they hold focus.
    ''' </summary>
    Private Sub tbMin_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles tbMin.Scroll
        tbMin.Focus()
        xnumMin.Value = e.NewValue / 100
    End Sub
    Private Sub tbOptimal_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles tbOptimal.Scroll
        tbOptimal.Focus()
        xnumOptimal.Value = e.NewValue / 100

    End Sub
    Private Sub tbMax_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles tbMax.Scroll
        tbMax.Focus()
        xnumMax.Value = e.NewValue / 100

    End Sub


    ''' <summary>
    ''' Only typing by the user counts. Values written by SetStdANDPercentile arrive while another
    ''' control has focus and do not feed back here.
    ''' </summary>
    Private Sub xnumMinStd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xnumMinStd.EditValueChanged
        If xnumMinStd.ContainsFocus Then SetValuesByVar(True, xnumMinStd.Value)
    End Sub
    Private Sub xnumMaxStd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xnumMaxStd.EditValueChanged
        If xnumMaxStd.ContainsFocus Then SetValuesByVar(False, xnumMaxStd.Value)
    End Sub
    ''' <summary>
    ''' Same focus guard as the std editors, preventing a loop between SetPersentile and
    ''' SetStdANDPercentile.
    ''' </summary>
    Private Sub xnumMinPersentile_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xnumMinPersentile.EditValueChanged
        If xnumMinPersentile.ContainsFocus Then SetPersentile(True, xnumMinPersentile.Value)
    End Sub
    Private Sub xnumMaxPersentile_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xnumMaxPersentile.EditValueChanged
        If xnumMaxPersentile.ContainsFocus Then SetPersentile(False, xnumMaxPersentile.Value)
    End Sub
    ''' <summary>
    ''' Walks the sorted female values, and the last index below each bound wins. With values 1, 2,
    ''' 3, 4, min 2.5 ends at i=1, giving (4−1)/4 = 75%. Max 3.5 ends at i=2, giving 2/4 = 50%. If
    ''' no value lies below a bound, that editor keeps its previous number.
    ''' </summary>
    Public Sub SetStdANDPercentile()
        Dim SetMin = False, SetMax = False

        If BreedValues.Count > 0 Then
            For i As Integer = 0 To BreedValues.Count - 1
                If Not SetMin And xnumMin.Value > BreedValues(i) AndAlso Not xnumMinPersentile.ContainsFocus Then xnumMinPersentile.Value = Math.Round((BreedValues.Count - i) / BreedValues.Count * 100, 0)
                If Not SetMax And xnumMax.Value > BreedValues(i) AndAlso Not xnumMaxPersentile.ContainsFocus Then xnumMaxPersentile.Value = Math.Round((i) / BreedValues.Count * 100, 0)

            Next
            ' The share between the bounds is the max percentage minus the share below min; in the
            ' example 50 − (100 − 75) = 25.
            lblPersentile.Text = (xnumMaxPersentile.Value - (100 - xnumMinPersentile.Value)) & varGPMain(2)

            ' Bounds are expressed in std units to 1 decimal, e.g. (2.5 − 1.38)/1.12 ≈ 1.0. Both
            ' are skipped when variance is 0, avoiding a division by zero.
            If vVariance > 0 AndAlso Not xnumMinStd.ContainsFocus Then xnumMinStd.Value = Math.Round((vMean - xnumMin.Value) / Math.Sqrt(vVariance), 1)
            If vVariance > 0 AndAlso Not xnumMaxStd.ContainsFocus Then xnumMaxStd.Value = Math.Round((xnumMax.Value - vMean) / Math.Sqrt(vVariance), 1)


        End If

    End Sub
    ''' <summary>
    ''' Turns a std count back into a value, clamped to the track-bar limits divided by 100.
    ''' Example: mean 2.5, std 1.12, count 2 gives a minimum of 0.26. All three bars share limits,
    ''' so tbMin serves both branches.
    ''' </summary>
    Private Sub SetValuesByVar(ByVal Minimum As Boolean, ByVal Value As Double)
        Dim Temp As Double
        If Minimum Then
            Temp = Math.Round(vMean - (Math.Sqrt(vVariance) * Value), 2)
            xnumMin.Value = IIf(Temp >= tbMin.Minimum / 100, Temp, tbMin.Minimum / 100)
        Else
            Temp = Math.Round(vMean + (Math.Sqrt(vVariance) * Value), 2)
            xnumMax.Value = IIf(Temp <= tbMin.Maximum / 100, Temp, tbMin.Maximum / 100)
        End If

    End Sub
    ''' <summary>
    ''' Picks a female value by rank. For 4 values, a min of 30% takes index floor(1.2) = 1, value
    ''' 2; a max of 30% takes index floor(2.8) = 2, value 3. The clamp covers 100% for min and 0%
    ''' for max, which would index one past the end.
    ''' </summary>
    Private Sub SetPersentile(ByVal Minimum As Boolean, ByVal Value As Double)
        If BreedValues.Count > 0 Then
            Dim Temp As Integer
            If Minimum Then
                Temp = Math.Floor((Value / 100) * BreedValues.Count)
                If Temp > BreedValues.Count - 1 Then Temp = BreedValues.Count - 1
                xnumMin.EditValue = BreedValues(Temp)
            Else
                Temp = Math.Floor((100 - Value) / 100 * BreedValues.Count)
                If Temp > BreedValues.Count - 1 Then Temp = BreedValues.Count - 1
                xnumMax.EditValue = BreedValues(Temp)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Full-range x positions map value×100 against the track-bar limits across panAll;
    ''' selected-range positions map value against min..max across panSelect.
    ''' </summary>
    Private Sub xucTraitDistribution_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim G As Drawing.Graphics = e.Graphics
        Dim Data As Double
        Dim X As Single
        Dim P As Drawing.Pen
        Dim Pred As New Drawing.Pen(Drawing.Color.Maroon)
        Dim Bol As New Drawing.Pen(Drawing.Brushes.Black, 2)
        Dim DataRange, TraitRang As Double 'Range for the bar and the trait (w/o red lines)

        ' DataRange is in value units and TraitRang in hundredths; each is tested for > 0 before
        ' dividing.
        DataRange = xnumMax.Value - xnumMin.Value
        TraitRang = (tbMin.Maximum - tbMin.Minimum)

        'clear out
        'Class
        G.FillRectangle(Brushes.Gold, Me.panSelect.Left, Me.panSelect.Top, Me.panSelect.Width, Me.panSelect.Height)
        G.DrawRectangle(New Drawing.Pen(Drawing.Color.Black), Me.panSelect.Left, Me.panSelect.Top, Me.panSelect.Width, Me.panSelect.Height)
        'All
        G.FillRectangle(Brushes.Yellow, panAll.Left, panAll.Top, panAll.Width, panAll.Height)
        G.DrawRectangle(New Drawing.Pen(Drawing.Color.Black), panAll.Left, panAll.Top, panAll.Width, panAll.Height)


        Dim i As Integer
        ' Female ticks fill panAll except its bottom 8 pixels, and male ticks use that strip.
        ' panSelect uses a 13-pixel strip the same way, showing only values above min and up to
        ' max.
        If Not BreedValues Is Nothing Then
            'All:
            P = New Drawing.Pen(Drawing.Color.Navy)
            For i = 0 To BreedValues.Count - 1
                Data = BreedValues(i)
                If TraitRang > 0 Then
                    X = panAll.Left + (((Data * 100) - tbMin.Minimum) / TraitRang) * panAll.Width
                    G.DrawLine(P, X, panAll.Top + 1, X, panAll.Top + panAll.Height - 8)
                End If


                'Class
                If Data > xnumMin.Value And Data <= xnumMax.Value And DataRange > 0 Then
                    X = Me.panSelect.Left + (((Data) - xnumMin.Value) / DataRange) * Me.panSelect.Width
                    G.DrawLine(Pred, X, Me.panSelect.Top + 1, X, Me.panSelect.Top + Me.panSelect.Height - 13)
                End If

            Next
            For i = 0 To BreedValuesBulls.Count - 1
                Data = BreedValuesBulls(i)
                If TraitRang > 0 Then
                    X = panAll.Left + (((Data * 100) - tbMin.Minimum) / TraitRang) * panAll.Width
                    G.DrawLine(P, X, panAll.Top + panAll.Height - 8, X, panAll.Top + panAll.Height - 1)
                End If


                'Class
                If Data > xnumMin.Value And Data <= xnumMax.Value And DataRange > 0 Then
                    X = Me.panSelect.Left + (((Data) - xnumMin.Value) / DataRange) * Me.panSelect.Width
                    G.DrawLine(Pred, X, Me.panSelect.Top + Me.panSelect.Height - 13, X, Me.panSelect.Top + Me.panSelect.Height - 1)
                End If

            Next
            'Cut off
            'All
            G.DrawLine(P, panAll.Left + 1, panAll.Top + panAll.Height - 8, panAll.Left + panAll.Width - 1, panAll.Top + panAll.Height - 8)
            'Class
            G.DrawLine(Pred, Me.panSelect.Left + 1, Me.panSelect.Top + Me.panSelect.Height - 13, Me.panSelect.Left + Me.panSelect.Width - 1, Me.panSelect.Top + Me.panSelect.Height - 13)

            'Link bars
            If TraitRang > 0 Then
                'Link bars
                picLinkMin.Left = CInt(CSng(panAll.Left - 10 + CDbl(((xnumMin.Value * 100) - tbMin.Minimum)) / TraitRang * panAll.Width))
                ' The link markers follow the min and max positions with a 10-pixel offset. The
                ' connector lines at the end of Paint read these Left values, so they must be set
                ' first.
                picLinkMax.Left = CInt(CSng(panAll.Left - 10 + CDbl(((xnumMax.Value * 100) - tbMin.Minimum)) / TraitRang * panAll.Width))

                'Population
                X = (panAll.Left - 2) + (((vMean * 100) - tbMin.Minimum) / TraitRang * panAll.Width)
                ' The mean line, like the other marker lines, is shifted 2 pixels left and starts
                ' above panAll so it stands out over the ticks.
                G.DrawLine(New Drawing.Pen(Drawing.Brushes.DeepPink, 5), X, panAll.Top - 20, X, panAll.Top + panAll.Height)

                P = New Drawing.Pen(Drawing.Brushes.Blue, 5)
                ' Lines at mean ± 1, 2 and 3 std; ChangeTrait widened the range to cover ± 3 std,
                ' up to rounding, so they fall within panAll.
                For i = 1 To 3 'Std
                    X = (panAll.Left - 2) + ((((vMean - Math.Sqrt(vVariance) * i) * 100) - tbMin.Minimum) / TraitRang * panAll.Width)
                    G.DrawLine(P, X, panAll.Top - 8, X, panAll.Top + panAll.Height)
                    X = (panAll.Left - 2) + ((((vMean + Math.Sqrt(vVariance) * i) * 100) - tbMin.Minimum) / TraitRang * panAll.Width)
                    G.DrawLine(P, X, panAll.Top - 8, X, panAll.Top + panAll.Height)
                Next

                If mHasHerdAvg Then
                    ' The average is parsed back from the label with Val, so the line uses the
                    ' 2-decimal rounded value.
                    X = (panAll.Left - 2) + ((Val(lblPHerdAvg.Text) * 100 - tbMin.Minimum) / TraitRang * panAll.Width)
                    G.DrawLine(New Drawing.Pen(Drawing.Brushes.Black, 5), X, panAll.Top - 20, X, panAll.Top + panAll.Height)
                End If
                If mHasBreedAvg Then
                    X = (panAll.Left - 2) + ((Val(lblPBreedAvg.Text) * 100 - tbMin.Minimum) / TraitRang * panAll.Width)
                    G.DrawLine(New Drawing.Pen(Drawing.Brushes.Maroon, 5), X, panAll.Top - 20, X, panAll.Top + panAll.Height)
                End If

                ' The optimum is drawn in green over the full range only, since panSelect shows no
                ' marker lines.
                X = (panAll.Left - 2) + ((((xnumOptimal.EditValue * 100) - tbMin.Minimum) / TraitRang * panAll.Width))
                G.DrawLine(New Drawing.Pen(Drawing.Brushes.Green, 5), X, panAll.Top - 20, X, panAll.Top + panAll.Height)
            End If
        End If

        'Source section bars
        'Left
        G.DrawLine(Bol, picSourceMin.Left + 8, picSourceMin.Top + picSourceMin.Height - 2, picLinkMin.Left + 7, picLinkMin.Top + 1)
        'Right
        G.DrawLine(Bol, picSourceMax.Left + 8, picSourceMax.Top + picSourceMax.Height - 2, picLinkMax.Left + 7, picLinkMax.Top + 1)

    End Sub
#End Region

    ''' <summary>
    ''' Reruns the minimum handler to resync the bar, ordering and statistics, then repaint. It does
    ''' nothing while Updating is set.
    ''' </summary>
    Private Sub xucTraitDistribution_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        xnumMin_EditValueChanged(Nothing, Nothing)
    End Sub
End Class
