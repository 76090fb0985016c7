' Draws a multi-series range chart on a user control: each data row becomes a vertical bar from
' its low to its high value, with a dot at its middle value, and consecutive rows of one series
' are joined by a line. Callers pass in a dataset with SetChartData and set per-series colors,
' legends and optional policy bands through properties; many setters call Refresh so the change
' shows at once. The Paint handler scans the first table for the X and Y extremes, writes the axis
' labels, then walks the sorted view row by row, using each row's series number to pick its color
' and policy values. Resize positions the axis labels and grid markers. BeginUpdate and EndUpdate
' bracket batches of changes so that series drawing waits until the batch ends.
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' Relies on child controls lblL1 to lblL40 for legends, x1 to x6 and y1 to y5 for axis labels, px2
''' to px5 and py2 to py5 for grid markers, and pL, pR and pB, whose positions and sizes define the
''' plot area.
''' </summary>
Public Class ucChart
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds the caller's dataset object itself, so later edits to its rows appear on the next
    ''' paint; while it is Nothing, paint draws no series at all.
    ''' </summary>
    Dim mD As dsChartData

    Public Sub SetChartData(ByRef ChartData As dsChartData)
        mD = ChartData
        ' The paint loop starts a new line whenever the Series value changes, so this sort keeps
        ' each series' rows together and ordered by X; unsorted rows would split one series into
        ' several disconnected lines.
        mD.ChartData.DefaultView.Sort = "Series ASC, X ASC"
    End Sub

    ''' <summary>
    ''' While False, the Paint handler skips all scaling and series drawing, so Refresh calls made
    ''' by property setters draw nothing but the child controls.
    ''' </summary>
    Dim mRedraw As Boolean = True

    Dim xLabels As Integer
    Dim yLabels As Integer

    '
    'Number of Series Property 
    '
    Dim mSeriesCnt As Integer
    <Category("Data")> _
    Public Property NumSeries() As Integer
        Set(ByVal Value As Integer)
            ' Only shows or hides legend labels; lblL1 is never hidden, and the paint pass draws
            ' every series found in the data whatever this count is. For example, 3 shows lblL1 to
            ' lblL3, zero or a negative value hides lblL2 onward, and anything above 40 shows all
            ' forty.
            mSeriesCnt = Value
            lblL2.Visible = (Value >= 2)
            lblL3.Visible = (Value >= 3)
            lblL4.Visible = (Value >= 4)
            lblL5.Visible = (Value >= 5)
            lblL6.Visible = (Value >= 6)
            lblL7.Visible = (Value >= 7)
            lblL8.Visible = (Value >= 8)
            lblL9.Visible = (Value >= 9)
            lblL10.Visible = (Value >= 10)
            lblL11.Visible = (Value >= 11)
            lblL12.Visible = (Value >= 12)
            lblL13.Visible = (Value >= 13)
            lblL14.Visible = (Value >= 14)
            lblL15.Visible = (Value >= 15)
            lblL16.Visible = (Value >= 16)
            lblL17.Visible = (Value >= 17)
            lblL18.Visible = (Value >= 18)
            lblL19.Visible = (Value >= 19)
            lblL20.Visible = (Value >= 20)
            lblL21.Visible = (Value >= 21)
            lblL22.Visible = (Value >= 22)
            lblL23.Visible = (Value >= 23)
            lblL24.Visible = (Value >= 24)
            lblL25.Visible = (Value >= 25)
            lblL26.Visible = (Value >= 26)
            lblL27.Visible = (Value >= 27)
            lblL28.Visible = (Value >= 28)
            lblL29.Visible = (Value >= 29)
            lblL30.Visible = (Value >= 30)
            lblL31.Visible = (Value >= 31)
            lblL32.Visible = (Value >= 32)
            lblL33.Visible = (Value >= 33)
            lblL34.Visible = (Value >= 34)
            lblL35.Visible = (Value >= 35)
            lblL36.Visible = (Value >= 36)
            lblL37.Visible = (Value >= 37)
            lblL38.Visible = (Value >= 38)
            lblL39.Visible = (Value >= 39)
            lblL40.Visible = (Value >= 40)
        End Set
        Get
            Return mSeriesCnt
        End Get
    End Property

    '
    'Chart Legends
    '
    Dim mSeriesName(45) As String
    <Category("Data")> _
    Default Public Property Legend(ByVal SeriesNum As Integer) As String
        Set(ByVal Value As String)
            ' Indexes 0 to 45 are stored, but only 0 to 39 also reach a label; 40 to 45 live only
            ' in the array. An index outside 0 to 45 raises IndexOutOfRangeException before any
            ' label changes. The getter returns the stored text, not the label's.
            mSeriesName(SeriesNum) = Value
            Select Case SeriesNum
                Case 0 : lblL1.Text = Value
                Case 1 : lblL2.Text = Value
                Case 2 : lblL3.Text = Value
                Case 3 : lblL4.Text = Value
                Case 4 : lblL5.Text = Value
                Case 5 : lblL6.Text = Value
                Case 6 : lblL7.Text = Value
                Case 7 : lblL8.Text = Value
                Case 8 : lblL9.Text = Value
                Case 9 : lblL10.Text = Value
                Case 10 : lblL11.Text = Value
                Case 11 : lblL12.Text = Value
                Case 12 : lblL13.Text = Value
                Case 13 : lblL14.Text = Value
                Case 14 : lblL15.Text = Value
                Case 15 : lblL16.Text = Value
                Case 16 : lblL17.Text = Value
                Case 17 : lblL18.Text = Value
                Case 18 : lblL19.Text = Value
                Case 19 : lblL20.Text = Value
                Case 20 : lblL21.Text = Value
                Case 21 : lblL22.Text = Value
                Case 22 : lblL23.Text = Value
                Case 23 : lblL24.Text = Value
                Case 24 : lblL25.Text = Value
                Case 25 : lblL26.Text = Value
                Case 26 : lblL27.Text = Value
                Case 27 : lblL28.Text = Value
                Case 28 : lblL29.Text = Value
                Case 29 : lblL30.Text = Value
                Case 30 : lblL31.Text = Value
                Case 31 : lblL32.Text = Value
                Case 32 : lblL33.Text = Value
                Case 33 : lblL34.Text = Value
                Case 34 : lblL35.Text = Value
                Case 35 : lblL36.Text = Value
                Case 36 : lblL37.Text = Value
                Case 37 : lblL38.Text = Value
                Case 38 : lblL39.Text = Value
                Case 39 : lblL40.Text = Value
            End Select
        End Set
        Get
            Return mSeriesName(SeriesNum)
        End Get
    End Property

    '
    'Draw Policy Range Property (YES or NO)
    '
    Dim mDrawPolicy As Boolean = False
    <Category("Layout")> _
    Public Property DrawPolicy() As Boolean
        Set(ByVal Value As Boolean)
            mDrawPolicy = Value
            ' Repaints at once so the bands appear or vanish without waiting for another refresh.
            Refresh()
        End Set
        Get
            Return mDrawPolicy
        End Get
    End Property

    '
    'Policy range Min,Opt,Max
    '
    Enum PolicyValType
        Minimum = 0
        Optimal = 1
        Maximum = 2
    End Enum

    ''' <summary>
    ''' Rows are series numbers 0 to 45 and columns are PolicyValType values. Every entry starts at
    ''' 0, and paint skips a band whose maximum equals its minimum, so a series whose range is never
    ''' set draws no band.
    ''' </summary>
    Dim mPolicy(45, 2) As Double
    Public WriteOnly Property PolicyRange(ByVal Series As Integer, ByVal what As PolicyValType) As Double
        Set(ByVal Value As Double)
            ' No Refresh here, so new values show only on the next paint; an out-of-range series
            ' or kind raises IndexOutOfRangeException.
            mPolicy(Series, what) = Value
        End Set
    End Property

    'The Serie Array
    Dim mColor(45) As Color

    '
    'Colors indicator
    '
    Dim mColS1 As Color = Color.Black
    <Category("Appearance")> _
    Public Property Series1Col() As Color
        Set(ByVal Value As Color)
            ' Besides storing the series color, series 1 also colors the five Y-axis labels and
            ' updates mColS1, which is the color Pen1 starts with in paint.
            mColor(0) = Value
            mColS1 = Value
            y1.ForeColor = Value
            y2.ForeColor = Value
            y3.ForeColor = Value
            y4.ForeColor = Value
            y5.ForeColor = Value
            lblL1.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(0)
        End Get
    End Property

    Dim mColS2 As Color = Color.Black
    <Category("Appearance")> _
    Public Property Series2Col() As Color
        Set(ByVal Value As Color)
            ' Each SeriesNCol stores at mColor index N minus 1, the value paint looks up by the
            ' row's series number; entries 40 to 45 have no property and keep the default Color
            ' value.
            mColor(1) = Value
            lblL2.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(1)
        End Get
    End Property

    <Category("Appearance")> _
    Public Property Series3Col() As Color
        Set(ByVal Value As Color)
            mColor(2) = Value
            lblL3.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(2)
        End Get
    End Property

    <Category("Appearance")> _
    Public Property Series4Col() As Color
        Set(ByVal Value As Color)
            mColor(3) = Value
            lblL4.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(3)
        End Get
    End Property

    <Category("Appearance")> _
    Public Property Series5Col() As Color
        Set(ByVal Value As Color)
            mColor(4) = Value
            lblL5.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(4)
        End Get
    End Property

    <Category("Appearance")> _
    Public Property Series6Col() As Color
        Set(ByVal Value As Color)
            mColor(5) = Value
            lblL6.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(5)
        End Get
    End Property

    <Category("Appearance")> _
    Public Property Series7Col() As Color
        Set(ByVal Value As Color)
            mColor(6) = Value
            lblL7.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(6)
        End Get
    End Property

    <Category("Appearance")> _
    Public Property Series8Col() As Color
        Set(ByVal Value As Color)
            mColor(7) = Value
            lblL8.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(7)
        End Get
    End Property

    <Category("Appearance")> _
    Public Property Series9Col() As Color
        Set(ByVal Value As Color)
            mColor(8) = Value
            lblL9.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(8)
        End Get
    End Property

    <Category("Appearance")> _
    Public Property Series10Col() As Color
        Set(ByVal Value As Color)
            mColor(9) = Value
            lblL10.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(9)
        End Get
    End Property
    <Category("Appearance")> _
    Public Property Series11Col() As Color
        Set(ByVal Value As Color)
            mColor(10) = Value
            lblL11.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(10)
        End Get
    End Property
    <Category("Appearance")> _
    Public Property Series12Col() As Color
        Set(ByVal Value As Color)
            mColor(11) = Value
            lblL12.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(11)
        End Get
    End Property
    <Category("Appearance")> _
    Public Property Series13Col() As Color
        Set(ByVal Value As Color)
            mColor(12) = Value
            lblL13.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(12)
        End Get
    End Property
    <Category("Appearance")> _
    Public Property Series14Col() As Color
        Set(ByVal Value As Color)
            mColor(13) = Value
            lblL14.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(13)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series15Col() As Color
        Set(ByVal Value As Color)
            mColor(14) = Value
            lblL15.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(14)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series16Col() As Color
        Set(ByVal Value As Color)
            mColor(15) = Value
            lblL16.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(15)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series17Col() As Color
        Set(ByVal Value As Color)
            mColor(16) = Value
            lblL17.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(16)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series18Col() As Color
        Set(ByVal Value As Color)
            mColor(17) = Value
            lblL18.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(17)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series19Col() As Color
        Set(ByVal Value As Color)
            mColor(18) = Value
            lblL19.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(18)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series20Col() As Color
        Set(ByVal Value As Color)
            mColor(19) = Value
            lblL20.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(19)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series21Col() As Color
        Set(ByVal Value As Color)
            mColor(20) = Value
            lblL21.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(20)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series22Col() As Color
        Set(ByVal Value As Color)
            mColor(21) = Value
            lblL22.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(21)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series23Col() As Color
        Set(ByVal Value As Color)
            mColor(22) = Value
            lblL23.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(22)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series24Col() As Color
        Set(ByVal Value As Color)
            mColor(23) = Value
            lblL24.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(23)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series25Col() As Color
        Set(ByVal Value As Color)
            mColor(24) = Value
            lblL25.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(24)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series26Col() As Color
        Set(ByVal Value As Color)
            mColor(25) = Value
            lblL26.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(25)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series27Col() As Color
        Set(ByVal Value As Color)
            mColor(26) = Value
            lblL27.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(26)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series28Col() As Color
        Set(ByVal Value As Color)
            mColor(27) = Value
            lblL28.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(27)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series29Col() As Color
        Set(ByVal Value As Color)
            mColor(28) = Value
            lblL29.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(28)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series30Col() As Color
        Set(ByVal Value As Color)
            mColor(29) = Value
            lblL30.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(29)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series32Col() As Color
        Set(ByVal Value As Color)
            mColor(31) = Value
            lblL32.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(31)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series33Col() As Color
        Set(ByVal Value As Color)
            mColor(32) = Value
            lblL33.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(32)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series34Col() As Color
        Set(ByVal Value As Color)
            mColor(33) = Value
            lblL34.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(33)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series35Col() As Color
        Set(ByVal Value As Color)
            mColor(34) = Value
            lblL35.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(34)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series36Col() As Color
        Set(ByVal Value As Color)
            mColor(35) = Value
            lblL36.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(35)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series37Col() As Color
        Set(ByVal Value As Color)
            mColor(36) = Value
            lblL37.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(36)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series38Col() As Color
        Set(ByVal Value As Color)
            mColor(37) = Value
            lblL38.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(37)
        End Get
    End Property
    <Category("Appearance")> _
   Public Property Series39Col() As Color
        Set(ByVal Value As Color)
            mColor(38) = Value
            lblL39.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(38)
        End Get
    End Property
    <Category("Appearance")> _
 Public Property Series40Col() As Color
        Set(ByVal Value As Color)
            mColor(39) = Value
            lblL40.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(39)
        End Get
    End Property

    <Category("Appearance")> _
   Public Property Series31Col() As Color
        Set(ByVal Value As Color)
            mColor(30) = Value
            lblL31.ForeColor = Value
            Refresh()
        End Set
        Get
            Return mColor(30)
        End Get
    End Property

    '
    'Label Color indicator
    '
    <Category("Appearance")> _
    Public Property LabelColor() As Color
        Set(ByVal Value As Color)
            ' Colors only the six X-axis labels; the Y-axis labels take their color from
            ' Series1Col instead.
            x1.ForeColor = Value
            x2.ForeColor = Value
            x3.ForeColor = Value
            x4.ForeColor = Value
            x5.ForeColor = Value
            x6.ForeColor = Value
        End Set
        Get
            Return x1.ForeColor
        End Get
    End Property

    '
    'Grid Color indicator
    '

    <Category("Appearance")> _
    Public Property GridColor() As Color
        Set(ByVal Value As Color)
            ' Colors the eight grid marker controls; the getter reports only px2, so mixed colors
            ' set elsewhere would not show here.
            px2.BackColor = Value
            px3.BackColor = Value
            px4.BackColor = Value
            px5.BackColor = Value
            py2.BackColor = Value
            py3.BackColor = Value
            py4.BackColor = Value
            py5.BackColor = Value
        End Set
        Get
            Return px2.BackColor()
        End Get
    End Property

    '
    'Chart Scale Properties
    '
    Dim mHScale As Integer = 100
    <Category("Behaviour")> _
    Public Property XScaleRounding() As Integer
        Set(ByVal Value As Integer)
            ' Paint rounds the data's largest X up to a multiple of this value, e.g. a maximum X
            ' of 237 with rounding 100 gives Ceiling(2.37) times 100 = 300. It must be non-zero,
            ' since zero turns the maximum into NaN.
            mHScale = Value
        End Set
        Get
            Return mHScale
        End Get
    End Property

    Dim mVScale As Integer = 100
    <Category("Behaviour")> _
    Public Property YScaleRounding() As Integer
        Set(ByVal Value As Integer)
            ' Same rounding for the Y maximum: a largest yMax of 41 with rounding 20 becomes
            ' Ceiling(2.05) times 20 = 60.
            mVScale = Value
        End Set
        Get
            Return mVScale
        End Get
    End Property

    Dim mUseXUserScale As Boolean = False
    <Category("Behaviour")> _
    Public Property UseXUserScale() As Boolean
        Set(ByVal Value As Boolean)
            ' When True, paint lowers a positive X minimum to 0 and replaces the X maximum with
            ' ScaleXMax outright, even if data lies beyond it.
            mUseXUserScale = Value
        End Set
        Get
            Return mUseXUserScale
        End Get
    End Property

    Dim mUseY1UserScale As Boolean = False
    <Category("Behaviour")> _
    Public Property UseY1UserScale() As Boolean
        Set(ByVal Value As Boolean)
            ' When True, paint lowers a positive Y minimum to 0 and raises the Y maximum to
            ' ScaleY1Max only when that is larger, so the Y scale never cuts off data at the top.
            mUseY1UserScale = Value
        End Set
        Get
            Return mUseY1UserScale
        End Get
    End Property

    Dim mXMax As Double
    <Category("Behaviour")> _
    Public Property ScaleXMax() As Double
        Set(ByVal Value As Double)
            mXMax = Value
            ' Setting a maximum switches the user X scale on; setting UseXUserScale to False
            ' afterwards returns to the data-driven maximum while keeping this value.
            mUseXUserScale = True
            Refresh()
        End Set
        Get
            Return mXMax
        End Get
    End Property

    Dim mYMax As Double
    <Category("Behaviour")> _
    Public Property ScaleY1Max() As Double
        Set(ByVal Value As Double)
            mYMax = Value
            ' Like ScaleXMax, this turns the user Y scale on and repaints.
            mUseY1UserScale = True
            Refresh()
        End Set
        Get
            Return mYMax
        End Get
    End Property

    ''' <summary>
    ''' Calls are not counted: one EndUpdate re-enables drawing even after several BeginUpdate
    ''' calls.
    ''' </summary>
    Public Sub BeginUpdate()
        mRedraw = False
    End Sub

    Public Sub EndUpdate()
        mRedraw = True
        ' A single repaint covers every change made since BeginUpdate.
        Refresh()
    End Sub

    ''' <summary>
    ''' Runs in three passes: find extremes and apply rounding and user scales, write the axis label
    ''' texts, then draw each row in view order, adding policy bands at the first row of each
    ''' series.
    ''' </summary>
    Private Sub ucChart_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        'Paint if allowed after actual datachart has been refreshed

        If mRedraw Then

            Dim IsNewLine As Boolean
            Dim I As Integer, j As Integer, sc As Integer = -1
            Dim p As System.Data.DataRowView, p1 As System.Data.DataRowView

            Dim stT As PointF, stI As PointF
            Dim stxB As Single, styT As Single, styM As Single, styB As Single

            Dim varXMin As Double, varXMax As Double, varX As Double
            Dim varY1Min As Double, varY1Max As Double

            Dim g As System.Drawing.Graphics = e.Graphics
            ' Any exception, such as a missing column or a series number beyond 45, ends drawing
            ' for this paint silently, leaving whatever was already drawn.
            Try
                If Not mD Is Nothing Then

                    'Loop actual data to find Series extremes

                    For j = 0 To mD.Tables(I).Rows.Count - 1
                        With mD.Tables(I).Rows(j)
                            If j = 0 Then
                                varY1Min = .Item("yMin") : varY1Max = .Item("yMax")
                                varXMin = .Item("X") : varXMax = varXMin
                            End If
                            If .Item("yMin") < varY1Min Then varY1Min = .Item("yMin")
                            If .Item("yMax") > varY1Max Then varY1Max = .Item("yMax")
                            If .Item("X") < varXMin Then varXMin = .Item("X")
                            If .Item("X") > varXMax Then varXMax = .Item("X")
                        End With
                    Next

                    ' Only the maximum is rounded; the X minimum stays the smallest X found, so a
                    ' range of 12 to 237 becomes 12 to 300.
                    varXMax = Math.Ceiling(varXMax / mHScale) * mHScale

                    ' The user scale is applied after rounding, so mXMax is used exactly as set,
                    ' without rounding.
                    If mUseXUserScale Then
                        If varXMin > 0 Then varXMin = 0
                        varXMax = mXMax
                    End If

                    ' Rounding happens before the user maximum comparison, so a user maximum
                    ' smaller than the rounded value has no effect.
                    varY1Max = Math.Ceiling(varY1Max / mVScale) * mVScale
                    If mUseY1UserScale Then
                        If varY1Min > 0 Then varY1Min = 0
                        If varY1Max < mYMax Then varY1Max = mYMax
                    End If

                    'Axis Labels

                    varX = (varXMax - varXMin) / 5

                    ' The X range is split into five equal steps, giving six labels; Fix truncates
                    ' toward zero, so 0 to 300 labels as 0, 60, 120, 180, 240, 300, and 0 to 100
                    ' gives 0, 20, 40, 60, 80, 100.
                    x1.Text = Fix(varXMin)
                    x2.Text = Fix(varXMin + varX)
                    x3.Text = Fix(varXMin + (2 * varX))
                    x4.Text = Fix(varXMin + (3 * varX))
                    x5.Text = Fix(varXMin + (4 * varX))
                    x6.Text = Fix(varXMax)

                    ' The Y range uses four steps for five labels, reusing varX as the step; 0 to
                    ' 200 labels y5 down to y1 as 200, 150, 100, 50, 0.
                    varX = (varY1Max - varY1Min) / 4

                    y5.Text = Fix(varY1Max)
                    y4.Text = Fix(varY1Max - varX)
                    y3.Text = Fix(varY1Max - (2 * varX))
                    y2.Text = Fix(varY1Max - (3 * varX))
                    y1.Text = Fix(varY1Min)

                    Dim lgBrush As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(New Rectangle(stT.X, stT.Y, 5, pB.Top - stT.Y), Color.Gold, Color.Firebrick, Drawing2D.LinearGradientMode.Vertical)

                    Dim Pen1 As New Pen(mColS1, 3)
                    Dim Pen2 As New Pen(lgBrush)
                    Pen2.Width = 5
                    Pen2.Color = System.Drawing.Color.Black

                    ' The width of pB sets the pixel span of the full X range and the height of pL
                    ' the span of the full Y range.
                    Dim varXScale As Double = pB.Width
                    Dim varYScale As Double = pL.Height

                    ' Pen1 draws bars, connecting lines and bands at width 4, and Pen2 draws the
                    ' dots at width 7; each pen's color is replaced per series below.
                    Pen1.Width = 4
                    Pen2.Width = 7

                    For I = 0 To mD.Tables(0).Rows.Count - 1

                        ' Reads through DefaultView so rows come in the Series, X order set by
                        ' SetChartData, not the raw order used for the extremes.
                        p = mD.Tables(0).DefaultView.Item(I)

                        '
                        'A New Line or Shape in the chart
                        '
                        If p("Series") <> sc Then
                            ' sc starts at -1, so the first row always begins a new line; a row
                            ' whose series differs from the previous one is never joined to it.
                            IsNewLine = True
                            sc = p("series")
                            ' sc indexes mColor and mPolicy, so series numbers must lie between 0
                            ' and 45.
                            ' Both pens stroke in the series color. A pen given a brush keeps no
                            ' reference to it, so a collected brush would leave the pen pointing at
                            ' freed memory.
                            Pen1.Color = mColor(sc)
                            Pen2.Color = mColor(sc)
                            ' Drawn once per series at its first row: top and bottom limits as
                            ' thin dash-dot-dot lines, the optimal value as a thicker dashed line,
                            ' each spanning from just inside pL to just inside pR. styT, styM and
                            ' styB are reused here and recomputed for the point below.
                            If mDrawPolicy And Not (mPolicy(sc, 2) = mPolicy(sc, 0)) Then
                                styT = (pB.Top - (((mPolicy(sc, 2) - varY1Min) / (varY1Max - varY1Min)) * varYScale))
                                styM = (pB.Top - (((mPolicy(sc, 1) - varY1Min) / (varY1Max - varY1Min)) * varYScale))
                                styB = (pB.Top - (((mPolicy(sc, 0) - varY1Min) / (varY1Max - varY1Min)) * varYScale))
                                Pen1.Width = 2
                                Pen1.DashStyle = Drawing2D.DashStyle.DashDotDot
                                g.DrawLine(Pen1, pL.Left + 1, styT, pR.Left - 1, styT)
                                g.DrawLine(Pen1, pL.Left + 1, styB, pR.Left - 1, styB)
                                ' The pen is restored to width 4 and solid style, so bars and
                                ' lines drawn afterwards look the same whether or not a band was
                                ' drawn.
                                Pen1.Width = 3
                                Pen1.DashStyle = Drawing2D.DashStyle.Dash
                                g.DrawLine(Pen1, pL.Left + 1, styM, pR.Left - 1, styM)
                                Pen1.Width = 4
                                Pen1.DashStyle = Drawing2D.DashStyle.Solid
                            End If
                        End If

                        '
                        'Calculate the actual position in the chart
                        '
                        stxB = CSng(pL.Left + (((p("X") - varXMin) / (varXMax - varXMin)) * varXScale)) + (sc * 5)
                        ' Values map upward from pB.Top by their fraction of the Y range, e.g.
                        ' YMid 50 on a 0 to 200 scale with pB.Top 300 and pL height 240 gives 300
                        ' minus 60 = 240. The X position is computed the same way across pB's
                        ' width, plus 5 pixels per series number so bars at the same X do not
                        ' overlap. A zero-width range makes these divisions yield NaN or infinity.
                        styT = (pB.Top - (((p("YMax") - varY1Min) / (varY1Max - varY1Min)) * varYScale))
                        styM = (pB.Top - (((p("YMid") - varY1Min) / (varY1Max - varY1Min)) * varYScale))
                        styB = (pB.Top - (((p("YMin") - varY1Min) / (varY1Max - varY1Min)) * varYScale))
                        stT = New PointF(stxB, styM)

                        '
                        'Draw a line from the previous point  
                        '
                        If Not IsNewLine Then
                            ' Because IsNewLine is False, the previous view row belongs to the
                            ' same series, so its midpoint, recomputed with the same offset, is
                            ' where the connecting line starts.
                            p1 = mD.Tables(0).DefaultView.Item(I - 1)
                            stI = New PointF(CSng(pL.Left + (((p1("X") - varXMin) / (varXMax - varXMin)) * varXScale)) + (sc * 5), (pB.Top - (((p1("YMid") - varY1Min) / (varY1Max - varY1Min)) * varYScale)))
                            g.DrawLine(Pen1, stT, stI)
                        End If

                        '
                        'Draw a bar 
                        '
                        g.DrawLine(Pen1, stT.X, CInt(styT), stT.X + 10, CInt(styT))
                        ' The bar is three strokes: a 10-pixel tick to the right at YMax, the
                        ' vertical span from YMax down to YMin, and a matching tick at YMin; the Y
                        ' values are rounded to whole pixels.
                        g.DrawLine(Pen1, stT.X, CInt(styT), stT.X, CInt(styB))
                        g.DrawLine(Pen1, stT.X, CInt(styB), stT.X + 10, CInt(styB))

                        'Thick Point
                        g.DrawArc(Pen2, stT.X - 1, stT.Y - 1, 5, 5, 0, 360)

                        ' Cleared after the first row of a series so every following row of that
                        ' series draws its connecting line.
                        IsNewLine = False
                    Next I
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ucChart_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The X gap between pL and pR is split into five whole-pixel steps and the height of pL
        ' into four, matching the label counts in paint; e.g. a 503-pixel gap gives steps of 100.
        Dim stxD As Double = Fix((pR.Left - pL.Left) / 5)
        Dim styD As Double = Fix(pL.Height / 4)
        ' Each inner X label and its grid marker share one left edge; x1 and x6 at the ends are
        ' not moved here.
        x2.Left = pL.Left + stxD
        px2.Left = x2.Left
        x3.Left = pL.Left + (2 * stxD)
        px3.Left = x3.Left
        x4.Left = pL.Left + (3 * stxD)
        px4.Left = x4.Left
        x5.Left = pL.Left + (4 * stxD)
        px5.Left = x5.Left
        ' Y labels run downward from the top of pL, y5 first, each grid marker sharing its label's
        ' top; y1 is left in place.
        y5.Top = Fix(pL.Top)
        py5.Top = y5.Top
        y4.Top = pL.Top + styD
        py4.Top = y4.Top
        y3.Top = pL.Top + (2 * styD)
        py3.Top = y3.Top
        y2.Top = pL.Top + (3 * styD)
        py2.Top = y2.Top
        ' Repaints so the series drawing matches the new plot size.
        Refresh()
    End Sub
End Class
