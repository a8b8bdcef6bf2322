' Stand-in for DevExpress (charts): DevExpress.XtraCharts.ChartControl with its series, points, views
' (pie, doughnut, side-by-side bars), labels, legend and XY diagram. The chart draws its series plainly, from
' their points or, with a DataSource, from the argument and value fields of the data.
Imports System.Drawing.Drawing2D

Namespace DevExpress.XtraCharts

    ''' <summary>
    ''' This stub knows four view types, while DevExpress's ViewType has many more, such as area,
    ''' point and spline.
    ''' </summary>
    Public Enum ViewType
        Bar
        Pie
        Doughnut
        Line
    End Enum

    Public Enum ChartAnimationMode
        OnLoad
        OnDataChanged
        Manual
    End Enum

    Public Enum FillMode
        Empty
        Solid
        Gradient
        Hatch
    End Enum

    Public Enum LegendAlignmentHorizontal
        LeftOutside
        Left
        Center
        Right
        RightOutside
    End Enum

    Public Enum LegendAlignmentVertical
        TopOutside
        Top
        Center
        Bottom
        BottomOutside
    End Enum

    Public Enum LegendDirection
        TopToBottom
        BottomToTop
        LeftToRight
        RightToLeft
    End Enum

    Public Enum PieSeriesLabelPosition
        Inside
        Outside
        TwoColumns
        Radial
        Tangent
    End Enum

    Public Enum PointView
        Argument
        Values
        ArgumentAndValues
        SeriesName
        Undefined
    End Enum

    Public Class BarSlideAnimation
    End Class

    Public Class BarWidenAnimation
    End Class

    Public Class SeriesViewBase
        Implements ISupportInitialize
        Public Property Color As Color = Color.Empty
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PieSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class DoughnutSeriesView
        Inherits PieSeriesView
    End Class

    Public Class SideBySideBarSeriesView
        Inherits SeriesViewBase
        ''' <summary>
        ''' This value is only stored: bars are drawn at once, without the slide or widen animations
        ''' DevExpress plays.
        ''' </summary>
        Public Property Animation As Object
    End Class

    Public Class PointOptions
        Public Property PointView As PointView = PointView.Undefined
    End Class

    Public Class BorderOptions
        Public Property Visibility As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    Public Class FillStyle
        Public Property FillMode As FillMode
    End Class

    Public Class SeriesLabelBase
        Implements ISupportInitialize
        Public Property TextPattern As String
        Public ReadOnly Property PointOptions As New PointOptions()
        Public ReadOnly Property Border As New BorderOptions()
        Public ReadOnly Property FillStyle As New FillStyle()
        Public Property LineVisibility As DevExpress.Utils.DefaultBoolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' {A} the argument, {V} or {V:format} the value; PointView picks the parts when no pattern is set.
        Friend Function Format(argument As Object, value As Double, series As String) As String
            Dim pattern = TextPattern
            If String.IsNullOrEmpty(pattern) Then
                Select Case PointOptions.PointView
                    Case PointView.Argument : pattern = "{A}"
                    Case PointView.ArgumentAndValues : pattern = "{A}: {V}"
                    Case PointView.SeriesName : pattern = "{S}"
                    Case Else : pattern = "{V}"
                End Select
            End If
            Dim text = pattern.Replace("{A}", Convert.ToString(argument)).Replace("{S}", series)
            ' Only {A}, {S} and {V} are replaced. Placeholders DevExpress also understands, such
            ' as {VP} for a point's percentage, stay in the label as typed.
            Dim m = System.Text.RegularExpressions.Regex.Match(text, "\{V(:([^}]*))?\}")
            While m.Success
                Dim v = If(m.Groups(2).Success, value.ToString(m.Groups(2).Value), value.ToString())
                text = text.Substring(0, m.Index) & v & text.Substring(m.Index + m.Length)
                m = System.Text.RegularExpressions.Regex.Match(text, "\{V(:([^}]*))?\}")
            End While
            Return text
        End Function
    End Class

    Public Class PieSeriesLabel
        Inherits SeriesLabelBase
        ''' <summary>
        ''' Position is never read, so pie labels are always drawn inside the slice, unlike
        ''' DevExpress, which places them by this setting.
        ''' </summary>
        Public Property Position As PieSeriesLabelPosition
    End Class

    Public Class DoughnutSeriesLabel
        Inherits PieSeriesLabel
    End Class

    Public Class SeriesPoint
        Public Sub New()
        End Sub

        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = argument
            Me.Values = values
        End Sub

        Public Sub New(argument As Object, values As Object(), id As Integer)
            Me.Argument = argument
            Me.Values = values.Select(Function(v) Convert.ToDouble(v)).ToArray()
        End Sub

        Public Property Argument As Object
        Public Property Values As Double() = {}
        Public Property ColorSerializable As String

        Friend ReadOnly Property Value As Double
            Get
                Return If(Values Is Nothing OrElse Values.Length = 0, 0, Values(0))
            End Get
        End Property
    End Class

    Public Class SeriesPointCollection
        Inherits List(Of SeriesPoint)
        Friend Owner As Series

        Public Overloads Sub Add(point As SeriesPoint)
            MyBase.Add(point)
            Owner?.Changed()
        End Sub

        Public Overloads Sub AddRange(points As SeriesPoint())
            MyBase.AddRange(points)
            Owner?.Changed()
        End Sub

        Public Overloads Sub Clear()
            MyBase.Clear()
            Owner?.Changed()
        End Sub
    End Class

    Public Class Series
        Implements ISupportInitialize

        Friend Chart As ChartControl

        Public Sub New()
            Me.New("", ViewType.Bar)
        End Sub

        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
            Select Case viewType
                Case ViewType.Pie : View = New PieSeriesView() : Label = New PieSeriesLabel()
                Case ViewType.Doughnut : View = New DoughnutSeriesView() : Label = New DoughnutSeriesLabel()
                ' Line, like Bar, gets a side-by-side bar view here, so a line series is drawn as
                ' bars, unlike DevExpress, which gives it a line view.
                Case Else : View = New SideBySideBarSeriesView() : Label = New SeriesLabelBase()
            End Select
            Points.Owner = Me
        End Sub

        Public Property Name As String
        Public Property ArgumentDataMember As String
        Public Property ValueDataMembersSerializable As String
        Public Property LegendName As String
        Public Property LabelsVisibility As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property View As SeriesViewBase
        Public Property Label As SeriesLabelBase
        Public ReadOnly Property Points As New SeriesPointCollection()

        Friend Sub Changed()
            Chart?.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)
        Friend Owner As ChartControl

        Public Overloads Sub Add(series As Series)
            series.Chart = Owner
            MyBase.Add(series)
            Owner.Invalidate()
        End Sub

        Public Overloads Sub Clear()
            MyBase.Clear()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class SeriesTemplate
        Public Property LegendName As String
        Public Property View As SeriesViewBase
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Visibility As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        ''' <summary>
        ''' Alignment and direction are ignored here: the legend is always one row along the bottom,
        ''' from left to right. DevExpress places the legend by these values.
        ''' </summary>
        Public Property AlignmentHorizontal As LegendAlignmentHorizontal = LegendAlignmentHorizontal.RightOutside
        Public Property AlignmentVertical As LegendAlignmentVertical = LegendAlignmentVertical.Top
        Public Property Direction As LegendDirection
    End Class

    Public Class AxisTitle
        Public Property Text As String
        Public Property Font As Font
        Public Property TextColor As Color = Color.Black
        Public Property Visibility As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    Public Class Axis
        Public ReadOnly Property Title As New AxisTitle()
        Public Property VisibleInPanesSerializable As String
    End Class

    Public Class Diagram
    End Class

    Public Class XYDiagram
        Inherits Diagram
        Implements ISupportInitialize
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(79, 129, 189), Color.FromArgb(192, 80, 77), Color.FromArgb(155, 187, 89), Color.FromArgb(128, 100, 162),
                                                       Color.FromArgb(75, 172, 198), Color.FromArgb(247, 150, 70), Color.FromArgb(44, 77, 117), Color.FromArgb(119, 44, 42)}
        Private _dataSource As Object
        Private _list As IBindingList

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
            Series = New SeriesCollection() With {.Owner = Me}
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property SeriesTemplate As New SeriesTemplate()
        Public ReadOnly Property Legend As New Legend()
        Public ReadOnly Property BorderOptions As New BorderOptions()
        Public Property Diagram As Diagram
        Public Property AnimationStartMode As ChartAnimationMode
        ''' <summary>
        ''' This stub never shows a crosshair, whatever this property says, unlike DevExpress, which
        ''' can show one on hover.
        ''' </summary>
        Public Property CrosshairEnabled As DevExpress.Utils.DefaultBoolean
        ''' <summary>
        ''' PaletteName is ignored, and colours come from a fixed list of eight, cycled by point or
        ''' series index.
        ''' </summary>
        Public Property PaletteName As String
        ''' <summary>
        ''' This hides Control.DataBindings behind a plain property that starts as Nothing and whose
        ''' bindings are never applied, unlike the WinForms collection.
        ''' </summary>
        Public Shadows Property DataBindings As ControlBindingsCollection

        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                For Each s In value
                    Series.Add(s)
                Next
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf DataChanged
                _dataSource = value
                _list = TryCast(ListBindingHelper.GetList(value), IBindingList)
                If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf DataChanged
                Invalidate()
            End Set
        End Property

        Private Sub DataChanged(sender As Object, e As ListChangedEventArgs)
            Invalidate()
        End Sub

        ' The series' points, or its rows of the DataSource.
        Private Function PointsOf(s As Series) As List(Of SeriesPoint)
            If _dataSource Is Nothing OrElse String.IsNullOrEmpty(s.ArgumentDataMember) OrElse String.IsNullOrEmpty(s.ValueDataMembersSerializable) Then Return s.Points.ToList()
            Dim list = TryCast(ListBindingHelper.GetList(_dataSource), IList)
            Dim result As New List(Of SeriesPoint)
            If list Is Nothing Then Return result
            Dim props = ListBindingHelper.GetListItemProperties(list)
            Dim argProp = props.Find(s.ArgumentDataMember, True)
            ' Only the first of the semicolon-separated value members is read, so any further
            ' values DevExpress would bind are dropped.
            Dim valProp = props.Find(s.ValueDataMembersSerializable.Split(";"c)(0), True)
            If argProp Is Nothing OrElse valProp Is Nothing Then Return result
            For Each row In list
                Dim v = valProp.GetValue(row)
                result.Add(New SeriesPoint(argProp.GetValue(row), If(v Is Nothing OrElse IsDBNull(v), 0, Convert.ToDouble(v))))
            Next
            Return result
        End Function

        Private Function ColorOf(s As Series, p As SeriesPoint, index As Integer, perPoint As Boolean) As Color
            If Not String.IsNullOrEmpty(p.ColorSerializable) Then Return ColorTranslator.FromHtml(p.ColorSerializable)
            If Not perPoint AndAlso s.View IsNot Nothing AndAlso Not s.View.Color.IsEmpty Then Return s.View.Color
            Return Palette(index Mod Palette.Length)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            If BackColor.A > 0 Then g.Clear(BackColor)
            Dim area = ClientRectangle
            area.Inflate(-8, -8)
            If BorderOptions.Visibility <> DevExpress.Utils.DefaultBoolean.False Then g.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If Series.Count = 0 OrElse area.Width < 20 OrElse area.Height < 20 Then Return
            Dim legendItems As New List(Of Tuple(Of String, Color))
            Dim pies = Series.Where(Function(s) TypeOf s.View Is PieSeriesView).ToList()
            Dim bars = Series.Where(Function(s) Not TypeOf s.View Is PieSeriesView).ToList()
            Dim showLegend = Legend.Visibility <> DevExpress.Utils.DefaultBoolean.False
            Dim legendHeight = If(showLegend, Font.Height + 8, 0)
            Dim plot = New Rectangle(area.X, area.Y, area.Width, area.Height - legendHeight)
            If pies.Count > 0 Then
                Dim w = plot.Width \ pies.Count
                For i = 0 To pies.Count - 1
                    Dim s = pies(i)
                    Dim pts = PointsOf(s)
                    Dim total = pts.Sum(Function(p) Math.Abs(p.Value))
                    Dim size = Math.Min(w, plot.Height) - 20
                    If size <= 0 Then Continue For
                    Dim r As New Rectangle(plot.X + i * w + (w - size) \ 2, plot.Y + (plot.Height - size) \ 2, size, size)
                    Dim start = -90.0F
                    For k = 0 To pts.Count - 1
                        Dim sweep = If(total = 0, 0, CSng(360 * Math.Abs(pts(k).Value) / total))
                        Dim c = ColorOf(s, pts(k), k, True)
                        Using b As New SolidBrush(c)
                            g.FillPie(b, r, start, sweep)
                        End Using
                        If s.LabelsVisibility <> DevExpress.Utils.DefaultBoolean.False AndAlso s.Label IsNot Nothing AndAlso sweep > 0 Then
                            Dim mid = (start + sweep / 2) * Math.PI / 180
                            Dim rad = size * 0.35
                            Dim text = s.Label.Format(pts(k).Argument, pts(k).Value, s.Name)
                            Dim sz = g.MeasureString(text, Font)
                            g.DrawString(text, Font, Brushes.Black, CSng(r.X + size / 2 + rad * Math.Cos(mid) - sz.Width / 2), CSng(r.Y + size / 2 + rad * Math.Sin(mid) - sz.Height / 2))
                        End If
                        If Not legendItems.Any(Function(l) l.Item1 = Convert.ToString(pts(k).Argument)) Then legendItems.Add(Tuple.Create(Convert.ToString(pts(k).Argument), c))
                        start += sweep
                    Next
                    If TypeOf s.View Is DoughnutSeriesView Then
                        Dim hole = r
                        hole.Inflate(-size \ 4, -size \ 4)
                        Using b As New SolidBrush(If(BackColor.A > 0, BackColor, Color.White))
                            g.FillEllipse(b, hole)
                        End Using
                    End If
                Next
            ElseIf bars.Count > 0 Then
                Dim xy = TryCast(Diagram, XYDiagram)
                Dim all = bars.Select(Function(s) PointsOf(s)).ToList()
                Dim args = all.SelectMany(Function(l) l.Select(Function(p) Convert.ToString(p.Argument))).Distinct().ToList()
                Dim max = Math.Max(1, all.SelectMany(Function(l) l).Select(Function(p) p.Value).DefaultIfEmpty(0).Max())
                Dim left = plot.X + 50, bottom = plot.Bottom - Font.Height - 6
                If xy IsNot Nothing AndAlso Not String.IsNullOrEmpty(xy.AxisX.Title.Text) Then bottom -= Font.Height + 2
                Dim top = plot.Y + 10
                g.DrawLine(Pens.Gray, left, top, left, bottom)
                g.DrawLine(Pens.Gray, left, bottom, plot.Right, bottom)
                For t = 0 To 4
                    Dim yy = bottom - (bottom - top) * t \ 4
                    g.DrawString((max * t / 4).ToString("0.##"), Font, Brushes.Gray, plot.X, yy - Font.Height \ 2)
                Next
                If args.Count > 0 Then
                    Dim slot = (plot.Right - left) / args.Count
                    Dim barW = CSng(slot * 0.7 / bars.Count)
                    For si = 0 To bars.Count - 1
                        For Each p In all(si)
                            Dim ai = args.IndexOf(Convert.ToString(p.Argument))
                            ' Negative values are drawn with zero height in this stub, while
                            ' DevExpress draws them below the zero line.
                            Dim h = CSng((bottom - top) * Math.Max(0, p.Value) / max)
                            Dim x = CSng(left + ai * slot + slot * 0.15 + si * barW)
                            Using b As New SolidBrush(ColorOf(bars(si), p, si, False))
                                g.FillRectangle(b, x, bottom - h, barW, h)
                            End Using
                            If bars(si).LabelsVisibility = DevExpress.Utils.DefaultBoolean.True Then g.DrawString(bars(si).Label.Format(p.Argument, p.Value, bars(si).Name), Font, Brushes.Black, x, bottom - h - Font.Height)
                        Next
                        legendItems.Add(Tuple.Create(bars(si).Name, ColorOf(bars(si), New SeriesPoint(), si, False)))
                    Next
                    For ai = 0 To args.Count - 1
                        Dim sz = g.MeasureString(args(ai), Font)
                        g.DrawString(args(ai), Font, Brushes.Black, CSng(left + ai * slot + (slot - sz.Width) / 2), bottom + 3)
                    Next
                End If
                If xy IsNot Nothing Then
                    If Not String.IsNullOrEmpty(xy.AxisX.Title.Text) Then
                        Using b As New SolidBrush(xy.AxisX.Title.TextColor)
                            Dim f = If(xy.AxisX.Title.Font, Font)
                            g.DrawString(xy.AxisX.Title.Text, f, b, left + (plot.Right - left - g.MeasureString(xy.AxisX.Title.Text, f).Width) / 2, bottom + Font.Height + 4)
                        End Using
                    End If
                    If Not String.IsNullOrEmpty(xy.AxisY.Title.Text) Then
                        Using b As New SolidBrush(xy.AxisY.Title.TextColor)
                            g.DrawString(xy.AxisY.Title.Text, If(xy.AxisY.Title.Font, Font), b, left + 4, plot.Y)
                        End Using
                    End If
                End If
            End If
            If showLegend Then
                Dim x = area.X
                For Each li In legendItems
                    Using b As New SolidBrush(li.Item2)
                        g.FillRectangle(b, x, area.Bottom - Font.Height, 10, 10)
                    End Using
                    g.DrawString(li.Item1, Font, Brushes.Black, x + 14, area.Bottom - Font.Height - 2)
                    x += 24 + CInt(g.MeasureString(li.Item1, Font).Width)
                Next
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
