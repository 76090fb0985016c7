' Stands in for DevExpress.XtraCharts: a chart whose series are bound to the rows of a
' DataSource, drawn with GDI+.
Imports System.ComponentModel

Namespace DevExpress.XtraCharts

    Public Class AxisRange
        Friend Owner As SeriesViewBase
        Private mAuto As Boolean = True
        Private mMin, mMax As Double
        Public Property SideMarginsEnabled As Boolean = True

        Public Property Auto As Boolean
            Get
                Return mAuto
            End Get
            Set(ByVal value As Boolean)
                mAuto = value : Owner.Changed()
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return mMin
            End Get
            Set(ByVal value As Double)
                mMin = value : mAuto = False : Owner.Changed()
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return mMax
            End Get
            Set(ByVal value As Double)
                mMax = value : mAuto = False : Owner.Changed()
            End Set
        End Property
    End Class

    Public Class Axis
        Public ReadOnly Property Range As New AxisRange
        Friend Owner As SeriesViewBase
        Private mVisible As Boolean = True

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value : Owner.Changed()
            End Set
        End Property
    End Class

    ''' <summary>How a series is drawn; its AxisY settings go to the chart's Y axis.</summary>
    Public MustInherit Class SeriesViewBase
        Public ReadOnly Property AxisY As New Axis
        Public Property Color As Color = Color.Empty
        Friend Chart As ChartControl

        Public Sub New()
            AxisY.Owner = Me
            AxisY.Range.Owner = Me
        End Sub


        Friend Sub Changed()
            If Chart IsNot Nothing Then Chart.RefreshData()
        End Sub
    End Class

    Public Class BarSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class SideBySideBarSeriesView
        Inherits BarSeriesView
    End Class

    Public Class LineSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class PointSeriesView
        Inherits SeriesViewBase
    End Class

    ''' <summary>
    ''' An area series is drawn here the same way as a line series, as joined segments with nothing
    ''' filled below them, whereas a DevExpress area series fills the region under its line.
    ''' </summary>
    Public Class AreaSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class ValueDataMemberCollection
        Inherits System.Collections.ObjectModel.Collection(Of String)

        Public Sub AddRange(ByVal members As String())
            For Each m In members
                Add(m)
            Next
        End Sub
    End Class

    ''' <summary>A series: points from the rows of DataSource (else the chart's), X from
    ''' ArgumentDataMember, Y from the first ValueDataMember, only rows matching FilterExpression.</summary>
    Public Class Series
        Public Property Name As String = ""
        Public Property LegendText As String = ""
        Public Property DataSource As Object
        Public Property ArgumentDataMember As String = ""
        Public ReadOnly Property ValueDataMembers As New ValueDataMemberCollection
        Public Property FilterExpression As String = ""
        Public Property Visible As Boolean = True
        Private mView As SeriesViewBase = New BarSeriesView

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal view As SeriesViewBase)
            Me.Name = name
            mView = view
        End Sub

        Public Property View As SeriesViewBase
            Get
                Return mView
            End Get
            Set(ByVal value As SeriesViewBase)
                mView = value
            End Set
        End Property

        Friend Function Clone(ByVal name As String) As Series
            Dim s As New Series(name, DirectCast(Activator.CreateInstance(mView.GetType), SeriesViewBase))
            s.ArgumentDataMember = ArgumentDataMember
            s.ValueDataMembers.AddRange(ValueDataMembers.ToArray)
            s.View.Color = mView.Color
            Return s
        End Function
    End Class

    Public Class SeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Series)
        Friend Owner As ChartControl

        Public Sub AddRange(ByVal series As Series())
            For Each s In series
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            MyBase.InsertItem(index, item)
            item.View.Chart = Owner
            Owner.RefreshData()
        End Sub
    End Class

    ''' <summary>Draws Series, plus one series per distinct SeriesDataMember value made from
    ''' SeriesTemplate, with GDI+ (Mono's DataVisualization Chart is not implemented). The X
    ''' values are shown as ordered categories. Redrawn when the data changes.</summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.DarkOrange, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.SlateGray, Color.OliveDrab, Color.Crimson}
        Private mSource As Object
        Private mList As IBindingList
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property SeriesTemplate As New Series
        Public Property SeriesDataMember As String = ""
        Public Property DataMember As String = ""

        Public Sub New()
            Series.Owner = Me
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(ByVal value As Object)
                mSource = value
                If mList IsNot Nothing Then RemoveHandler mList.ListChanged, AddressOf ListChanged
                mList = TryCast(ListBindingHelper.GetList(value, DataMember), IBindingList)
                If mList IsNot Nothing Then AddHandler mList.ListChanged, AddressOf ListChanged
                RefreshData()
            End Set
        End Property

        Private Sub ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            RefreshData()
        End Sub

        ''' <summary>Redraws the chart from its data.</summary>
        Public Sub RefreshData()
            Invalidate()
        End Sub

        ''' <summary>Each shown series with its (X, Y) points.</summary>
        Private Function Collect() As List(Of Tuple(Of Series, List(Of KeyValuePair(Of Object, Double))))
            Dim src As New List(Of Tuple(Of Series, IList))
            For Each s In Series
                src.Add(Tuple.Create(s, TryCast(ListBindingHelper.GetList(If(s.DataSource, mSource), If(s.DataSource Is Nothing, DataMember, "")), IList)))
            Next
            Dim rows = TryCast(ListBindingHelper.GetList(mSource, DataMember), IList)
            If SeriesDataMember <> "" AndAlso rows IsNot Nothing AndAlso rows.Count > 0 Then
                Dim sp = ListBindingHelper.GetListItemProperties(rows).Find(SeriesDataMember, True)
                Dim groups As New Dictionary(Of String, List(Of Object))
                For Each r In rows
                    Dim k = Convert.ToString(sp?.GetValue(r))
                    If Not groups.ContainsKey(k) Then groups(k) = New List(Of Object)
                    groups(k).Add(r)
                Next
                For Each g In groups
                    src.Add(Tuple.Create(SeriesTemplate.Clone(g.Key), CType(g.Value, IList)))
                Next
            End If
            Dim result As New List(Of Tuple(Of Series, List(Of KeyValuePair(Of Object, Double))))
            For Each t In src
                Dim s = t.Item1
                If Not s.Visible OrElse t.Item2 Is Nothing OrElse t.Item2.Count = 0 Then Continue For
                Dim props = If(TypeOf t.Item2 Is ITypedList, DirectCast(t.Item2, ITypedList).GetItemProperties(Nothing), TypeDescriptor.GetProperties(t.Item2(0)))
                Dim xp = props.Find(s.ArgumentDataMember, True)
                Dim yp = If(s.ValueDataMembers.Count > 0, props.Find(s.ValueDataMembers(0), True), Nothing)
                If yp Is Nothing Then Continue For
                Dim items As IEnumerable = t.Item2
                If s.FilterExpression <> "" AndAlso TypeOf t.Item2 Is DataView Then items = New DataView(DirectCast(t.Item2, DataView).Table, s.FilterExpression, DirectCast(t.Item2, DataView).Sort, DataViewRowState.CurrentRows)
                Dim pts As New List(Of KeyValuePair(Of Object, Double))
                For Each r In items
                    Dim y = yp.GetValue(r)
                    If y Is Nothing OrElse IsDBNull(y) Then Continue For
                    Dim x = If(xp Is Nothing, pts.Count, xp.GetValue(r))
                    pts.Add(New KeyValuePair(Of Object, Double)(If(IsDBNull(x), "", x), Convert.ToDouble(y)))
                Next
                result.Add(Tuple.Create(s, pts))
            Next
            Return result
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim data = Collect()
            If data.Count = 0 Then Return
            ' Categories: the distinct X values, in numeric order when all are numbers.
            Dim cmp As New XComparer
            Dim cats = data.SelectMany(Function(d) d.Item2.Select(Function(p) p.Key)).Distinct(cmp).ToList
            ' Categories sit in evenly spaced slots. Numeric X values are sorted but not spaced by
            ' their size, and dates or text keep the order they were first seen. A DevExpress
            ' chart with numeric or date arguments instead places points on a scale proportional
            ' to their values.
            If cats.All(Function(c) IsNumeric(c)) Then cats = cats.OrderBy(Function(c) Convert.ToDouble(c)).ToList
            Dim view = data(0).Item1.View
            Dim ys = data.SelectMany(Function(d) d.Item2.Select(Function(p) p.Value)).DefaultIfEmpty(0).ToList
            Dim lo, hi As Double
            If view.AxisY.Range.Auto Then
                lo = Math.Min(0, ys.Min) : hi = Math.Max(0, ys.Max)
            Else
                lo = view.AxisY.Range.MinValue : hi = view.AxisY.Range.MaxValue
            End If
            If hi <= lo Then hi = lo + 1
            Dim legendW = If(data.Count > 1 OrElse data(0).Item1.Name <> "", 110, 0)
            Dim plot As New Rectangle(50, 10, Math.Max(10, Width - 60 - legendW), Math.Max(10, Height - 40))
            Dim fy = Function(v As Double) CSng(plot.Bottom - (Math.Max(lo, Math.Min(hi, v)) - lo) / (hi - lo) * plot.Height)
            Dim slot = plot.Width / Math.Max(1, cats.Count)
            Dim bars = data.Where(Function(d) TypeOf d.Item1.View Is BarSeriesView).ToList
            Using f As New Font(Font.FontFamily, 7.5F)
                If view.AxisY.Visible Then
                    For i = 0 To 5
                        Dim v = lo + (hi - lo) * i / 5, yy = fy(v)
                        g.DrawLine(Pens.Gainsboro, plot.Left, yy, plot.Right, yy)
                        g.DrawString(v.ToString("0.##"), f, Brushes.Black, 2, yy - 6)
                    Next
                End If
                Dim stepX = Math.Max(1, CInt(Math.Ceiling(cats.Count * 40 / Math.Max(1, plot.Width))))
                For i = 0 To cats.Count - 1 Step stepX
                    g.DrawString(Convert.ToString(cats(i)), f, Brushes.Black, CSng(plot.Left + slot * i + 2), plot.Bottom + 3)
                Next
                g.DrawRectangle(Pens.Gray, plot)
                For si = 0 To data.Count - 1
                    Dim s = data(si).Item1
                    Dim c = If(s.View.Color.IsEmpty, Palette(si Mod Palette.Length), s.View.Color)
                    Dim prev As PointF? = Nothing
                    Using b As New SolidBrush(c), p As New Pen(c, 2)
                        For Each pt In data(si).Item2
                            Dim key = pt.Key
                            Dim ci = cats.FindIndex(Function(x) cmp.Equals(x, key))
                            If TypeOf s.View Is BarSeriesView Then
                                Dim bw = CSng(slot * 0.8 / bars.Count), bx = CSng(plot.Left + slot * ci + slot * 0.1 + bw * bars.IndexOf(data(si)))
                                Dim y0 = fy(Math.Max(lo, 0)), y1 = fy(pt.Value)
                                g.FillRectangle(b, bx, Math.Min(y0, y1), Math.Max(1, bw - 1), Math.Abs(y1 - y0))
                            Else
                                Dim here As New PointF(CSng(plot.Left + slot * (ci + 0.5)), fy(pt.Value))
                                If TypeOf s.View Is PointSeriesView Then
                                    g.FillEllipse(b, here.X - 3, here.Y - 3, 6, 6)
                                ElseIf prev.HasValue Then
                                    g.DrawLine(p, prev.Value, here)
                                End If
                                prev = here
                            End If
                        Next
                        If legendW > 0 Then
                            g.FillRectangle(b, plot.Right + 8, 12 + si * 16, 10, 10)
                            g.DrawString(If(s.LegendText <> "", s.LegendText, s.Name), f, Brushes.Black, plot.Right + 22, 10 + si * 16)
                        End If
                    End Using
                Next
            End Using
        End Sub

        Private Class XComparer
            Implements IEqualityComparer(Of Object)

            Public Overloads Function Equals(ByVal a As Object, ByVal b As Object) As Boolean Implements IEqualityComparer(Of Object).Equals
                Return Convert.ToString(a) = Convert.ToString(b)
            End Function

            Public Overloads Function GetHashCode(ByVal o As Object) As Integer Implements IEqualityComparer(Of Object).GetHashCode
                Return Convert.ToString(o).GetHashCode
            End Function
        End Class

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshData()
        End Sub
    End Class

End Namespace
