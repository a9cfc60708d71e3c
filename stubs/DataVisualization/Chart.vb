' Stand-in for the chart control System.Windows.Forms.DataVisualization.Charting (Mono's copy throws
' NotImplementedException, so the main window could not open). Written from DAS5's own calls: the chart
' keeps its areas, series, points, legends and titles, and draws each enabled series that has points as a
' plain line in its colour, with the first title, a legend of the series names and the axis ranges. It
' prints, saves and draws to a bitmap the same picture. Settings that only style a chart are kept and
' ignored.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' AxisType has only Primary in this stub, while the library's AxisType also has Secondary.
    ''' </summary>
    Public Enum AxisType
        Primary
    End Enum

    Public Enum ChartValueType
        [Double]
        [Single]
        Time
    End Enum

    ''' <summary>
    ''' Line is the only chart type in this stub, and every shown series is drawn as a line whatever
    ''' its ChartType says; the library offers many chart types, such as Point, Column and Bar.
    ''' </summary>
    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Seconds
    End Enum

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    Public Enum LightStyle
        None
    End Enum

    Public Enum ChartElementType
        DataPoint
    End Enum

    Public Enum BorderSkinStyle
        Emboss
    End Enum

    <Flags>
    Public Enum AreaAlignmentOrientations
        Vertical = 1
        Horizontal = 2
    End Enum

    Public Enum GradientStyle
        LeftRight
    End Enum

    Public Enum ChartDashStyle
        Solid
    End Enum

    ''' <summary>A list of chart parts that can also be found by name; each change redraws the chart.</summary>
    Public Class ChartCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly owner As Chart
        Private ReadOnly nameOfItem As Func(Of T, String)

        Friend Sub New(owner As Chart, nameOfItem As Func(Of T, String))
            Me.owner = owner
            Me.nameOfItem = nameOfItem
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each x As T In Me
                    If nameOfItem(x) = name Then Return x
                Next
                Throw New ArgumentException("No chart element named '" & name & "'.")
            End Get
        End Property

        ''' <summary>
        ''' Names are not checked on insert, so two elements may share a name and the name indexer
        ''' returns the first of them; the library's named chart collections throw an
        ''' ArgumentException when a name is already taken.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Dim s = TryCast(item, Series)
            If s IsNot Nothing Then s.Owner = owner
            owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.Invalidate()
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly series As Series

        Friend Sub New(series As Series)
            Me.series = series
        End Sub

        ''' <summary>Adds a point; a date X is kept as an OLE date, the Y values as numbers.</summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Dim p As New DataPoint()
            If TypeOf xValue Is DateTime Then
                p.XValue = DirectCast(xValue, DateTime).ToOADate()
            Else
                p.XValue = Convert.ToDouble(xValue)
            End If
            Dim ys(Math.Max(yValue.Length, series.YValuesPerPoint) - 1) As Double
            For i = 0 To yValue.Length - 1
                ys(i) = Convert.ToDouble(yValue(i))
            Next
            p.YValues = ys
            Add(p)
            Return Count - 1
        End Function

        ''' <summary>The point with the largest first Y value, or Nothing when there are no points.</summary>
        Public Function FindMaxByValue() As DataPoint
            Dim best As DataPoint = Nothing
            For Each p In Me
                If best Is Nothing OrElse p.YValues(0) > best.YValues(0) Then best = p
            Next
            Return best
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            series.Redraw()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            series.Redraw()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            series.Redraw()
        End Sub
    End Class

    Public Class Series
        Private isEnabled As Boolean = True
        Friend Owner As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Sub New(name As String)
            Me.New()
            Me.Name = name
        End Sub

        Public Property Name As String = ""
        Public ReadOnly Property Points As DataPointCollection
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property YValuesPerPoint As Integer = 1
        Public Property IsVisibleInLegend As Boolean = True
        Public Property LegendText As String = ""

        ''' <summary>Only enabled series are drawn.</summary>
        Public Property Enabled As Boolean
            Get
                Return isEnabled
            End Get
            Set(value As Boolean)
                isEnabled = value
                Redraw()
            End Set
        End Property

        Public Property ChartType As SeriesChartType
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType
        ''' <summary>
        ''' IsValueShownAsLabel and ToolTip are kept but never drawn or shown in this stub, while
        ''' the library draws value labels next to the points and shows a series' ToolTip text on
        ''' hover.
        ''' </summary>
        Public Property IsValueShownAsLabel As Boolean
        Public Property ToolTip As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""

        Friend Sub Redraw()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class Axis
        Private setMinimum As Double = Double.NaN
        Private setMaximum As Double = Double.NaN
        Friend AutoMinimum As Double = Double.NaN
        Friend AutoMaximum As Double = Double.NaN
        Friend Rounded As Boolean

        ''' <summary>The set value, else the one worked out from the data when the chart was last drawn.</summary>
        Public Property Minimum As Double
            Get
                Return If(Double.IsNaN(setMinimum), AutoMinimum, setMinimum)
            End Get
            Set(value As Double)
                setMinimum = value
            End Set
        End Property

        Public Property Maximum As Double
            Get
                Return If(Double.IsNaN(setMaximum), AutoMaximum, setMaximum)
            End Get
            Set(value As Double)
                setMaximum = value
            End Set
        End Property

        ''' <summary>The range worked out from the data ends at round numbers.</summary>
        Public Sub RoundAxisValues()
            Rounded = True
        End Sub

        Public Property IsStartedFromZero As Boolean = True
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public ReadOnly Property MinorGrid As New Grid()
        ''' <summary>
        ''' Interval is kept but unused, since this stub labels only the two ends of each axis and
        ''' draws no grid lines; the library spaces labels and grid lines along the whole axis.
        ''' </summary>
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IsInterlaced As Boolean
        Public Property IsLabelAutoFit As Boolean
        Public Property IsMarginVisible As Boolean

        ''' <summary>
        ''' Works out the range from the data's lowest and highest value (taking in zero on a Y axis that
        ''' starts from zero) and returns the one in force.
        ''' </summary>
        Friend Sub Scale(low As Double, high As Double, isYAxis As Boolean, ByRef min As Double, ByRef max As Double)
            If isYAxis AndAlso IsStartedFromZero Then
                low = Math.Min(0, low)
                high = Math.Max(0, high)
            End If
            If high <= low Then high = low + 1
            If Rounded Then
                Dim stepSize = Math.Pow(10, Math.Floor(Math.Log10(high - low)))
                low = Math.Floor(low / stepSize) * stepSize
                high = Math.Ceiling(high / stepSize) * stepSize
            End If
            AutoMinimum = low
            AutoMaximum = high
            min = Minimum
            max = Maximum
        End Sub
    End Class

    Public Class LabelStyle
        Public Property Enabled As Boolean = True
        Public Property Format As String = ""
        Public Property IntervalType As DateTimeIntervalType
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class Cursor
        Public Property Interval As Double = 1
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property Rotation As Integer
        Public Property PointDepth As Integer
        Public Property PointGapDepth As Integer
        Public Property LightStyle As LightStyle
        Public Property IsRightAngleAxes As Boolean
        Public Property Perspective As Integer
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property CursorX As New Cursor()
        Public ReadOnly Property CursorY As New Cursor()
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle()
        Public Property AlignmentOrientation As AreaAlignmentOrientations
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderDashStyle As ChartDashStyle
    End Class

    Public Class Legend
        Public Property Name As String = ""
    End Class

    Public Class Title
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property BackColor As Color
    End Class

    Public Class BorderSkin
        Public Property SkinStyle As BorderSkinStyle
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property Series As Series
        Public Property PointIndex As Integer
    End Class

    Public Class ToolTipEventArgs
        Inherits EventArgs
        Public Property HitTestResult As HitTestResult
        Public Property Text As String = ""
    End Class

    Public Class PrintingManager
        Private ReadOnly chart As Chart

        Friend Sub New(chart As Chart)
            Me.chart = chart
        End Sub

        ''' <summary>Prints the chart on one page, fitted into the page's margins.</summary>
        Public Sub Print(showPrintDialog As Boolean)
            Using doc As New PrintDocument()
                doc.DocumentName = chart.Name
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' Mono's printer graphics places text in points but lines in 1/100 inch: work in
                        ' points scaled to 1/100 inch, where both agree (Mono ignores PageScale).
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
                        Dim m = e.MarginBounds
                        Dim f = Math.Min(m.Width / Math.Max(1, chart.Width), m.Height / Math.Max(1, chart.Height))
                        PrintPaint(e.Graphics, New Rectangle(m.Left, m.Top, CInt(chart.Width * f), CInt(chart.Height * f)))
                    End Sub
                If showPrintDialog Then
                    Using dlg As New PrintDialog()
                        dlg.Document = doc
                        If dlg.ShowDialog() <> DialogResult.OK Then Return
                    End Using
                End If
                doc.Print()
            End Using
        End Sub

        Public Sub PrintPaint(graphics As Graphics, position As Rectangle)
            chart.Draw(graphics, position, Nothing)
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.Blue, Color.Red, Color.Green, Color.DarkOrange, Color.Purple,
            Color.Teal, Color.Brown, Color.Magenta, Color.Olive, Color.Navy, Color.DarkCyan, Color.Crimson}
        Private hits As New List(Of KeyValuePair(Of PointF, HitTestResult))
        Private ReadOnly tip As New ToolTip()
        Private tipText As String = ""

        Public Event GetToolTipText As EventHandler(Of ToolTipEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            ChartAreas = New ChartCollection(Of ChartArea)(Me, Function(a) a.Name)
            Series = New ChartCollection(Of Series)(Me, Function(s) s.Name)
            Legends = New ChartCollection(Of Legend)(Me, Function(l) l.Name)
            Titles = New ChartCollection(Of Title)(Me, Function(t) t.Name)
            Printing = New PrintingManager(Me)
        End Sub

        Public ReadOnly Property ChartAreas As ChartCollection(Of ChartArea)
        Public ReadOnly Property Series As ChartCollection(Of Series)
        Public ReadOnly Property Legends As ChartCollection(Of Legend)
        Public ReadOnly Property Titles As ChartCollection(Of Title)
        Public ReadOnly Property Printing As PrintingManager
        Public ReadOnly Property BorderSkin As New BorderSkin()

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(300, 300)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>The ranges not set by hand are worked out from the data again.</summary>
        Public Sub ResetAutoValues()
            Invalidate()
        End Sub

        Public Sub SaveImage(imageFileName As String, format As ImageFormat)
            Using bmp As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
                Using g = Graphics.FromImage(bmp)
                    Draw(g, New Rectangle(0, 0, bmp.Width, bmp.Height), Nothing)
                End Using
                bmp.Save(imageFileName, format)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim shown As New List(Of KeyValuePair(Of PointF, HitTestResult))
            Draw(e.Graphics, ClientRectangle, shown)
            hits = shown
            MyBase.OnPaint(e)
        End Sub

        ''' <summary>Over a drawn point, asks the handlers of GetToolTipText for its text and shows it.</summary>
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim text = ""
            ' Only drawn data points within 4 pixels of the mouse raise GetToolTipText in this
            ' stub; the library also raises it for other chart elements, such as axes and legend
            ' items.
            For Each h In hits
                If Math.Abs(h.Key.X - e.X) <= 4 AndAlso Math.Abs(h.Key.Y - e.Y) <= 4 Then
                    Dim args As New ToolTipEventArgs With {.HitTestResult = h.Value}
                    RaiseEvent GetToolTipText(Me, args)
                    text = args.Text
                    Exit For
                End If
            Next
            If text = tipText Then Return
            tipText = text
            If text = "" Then tip.Hide(Me) Else tip.Show(text, Me, e.X + 12, e.Y + 12)
        End Sub

        Private Function Label(value As Double, axis As Axis, asDate As Boolean) As String
            If asDate AndAlso axis.LabelStyle.Format <> "" AndAlso value > -657435 AndAlso value < 2958466 Then
                Return Date.FromOADate(value).ToString(axis.LabelStyle.Format)
            End If
            Return value.ToString("G6")
        End Function

        ''' <summary>
        ''' Draws the chart into bounds: the first title, the first area's frame with the Y and X ranges,
        ''' each enabled series with points as a line (X by value, or by index where all X are 0), and the
        ''' legend. Where the points are drawn is added to drawn when it is given.
        ''' </summary>
        Friend Sub Draw(g As Graphics, bounds As Rectangle, drawn As List(Of KeyValuePair(Of PointF, HitTestResult)))
            Using back As New SolidBrush(BackColor)
                g.FillRectangle(back, bounds)
            End Using
            Dim top = bounds.Top + 5
            ' Only the first title with text is drawn here, and below only the first chart area,
            ' while the library draws every title and every chart area.
            Dim title = Titles.FirstOrDefault(Function(t) Not String.IsNullOrEmpty(t.Text))
            If title IsNot Nothing Then
                Dim w = g.MeasureString(title.Text, Font).Width
                g.DrawString(title.Text, Font, Brushes.Black, bounds.Left + (bounds.Width - w) / 2, top)
                top += Font.Height + 5
            End If
            If ChartAreas.Count = 0 Then Return
            Dim area = ChartAreas(0)

            Dim shown = Series.Where(Function(s) s.Enabled AndAlso s.Points.Count > 0).ToList()
            Dim byIndex = shown.ToDictionary(Function(s) s, Function(s) s.Points.All(Function(p) p.XValue = 0))
            Dim legendItems = If(Legends.Count > 0, shown.Where(Function(s) s.IsVisibleInLegend).ToList(), New List(Of Series))
            Dim legendWidth = 0
            For Each s In legendItems
                legendWidth = Math.Max(legendWidth, CInt(g.MeasureString(LegendName(s), Font).Width) + 35)
            Next
            Dim bottom = bounds.Bottom - 2 * Font.Height - 8
            Dim plot As New Rectangle(bounds.Left + 60, top + Font.Height \ 2, bounds.Width - 75 - legendWidth, bottom - top - Font.Height \ 2)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            g.DrawRectangle(Pens.Gray, plot)
            If shown.Count = 0 Then Return

            Dim xLow = Double.MaxValue, xHigh = Double.MinValue, yLow = Double.MaxValue, yHigh = Double.MinValue
            For Each s In shown
                For i = 0 To s.Points.Count - 1
                    Dim x = If(byIndex(s), i, s.Points(i).XValue)
                    Dim y = s.Points(i).YValues(0)
                    xLow = Math.Min(xLow, x) : xHigh = Math.Max(xHigh, x)
                    yLow = Math.Min(yLow, y) : yHigh = Math.Max(yHigh, y)
                Next
            Next
            Dim xMin, xMax, yMin, yMax As Double
            area.AxisX.Scale(xLow, xHigh, False, xMin, xMax)
            area.AxisY.Scale(yLow, yHigh, True, yMin, yMax)
            If Not (xMax > xMin AndAlso yMax > yMin) Then Return

            Dim asDate = shown.Any(Function(s) s.XValueType = ChartValueType.Time)
            Using right As New StringFormat With {.Alignment = StringAlignment.Far}
                g.DrawString(Label(yMax, area.AxisY, False), Font, Brushes.Black, plot.Left - 3, plot.Top - Font.Height \ 2, right)
                g.DrawString(Label(yMin, area.AxisY, False), Font, Brushes.Black, plot.Left - 3, plot.Bottom - Font.Height \ 2, right)
                If area.AxisX.LabelStyle.Enabled Then
                    g.DrawString(Label(xMax, area.AxisX, asDate), Font, Brushes.Black, plot.Right, plot.Bottom + 3, right)
                    g.DrawString(Label(xMin, area.AxisX, asDate), Font, Brushes.Black, plot.Left, plot.Bottom + 3)
                End If
            End Using

            Dim clip = g.Clip
            g.SetClip(plot)
            For Each s In shown
                Dim pts(s.Points.Count - 1) As PointF
                For i = 0 To s.Points.Count - 1
                    Dim x = If(byIndex(s), i, s.Points(i).XValue)
                    pts(i) = New PointF(CSng(plot.Left + (x - xMin) / (xMax - xMin) * plot.Width),
                                        CSng(plot.Bottom - (s.Points(i).YValues(0) - yMin) / (yMax - yMin) * plot.Height))
                    If drawn IsNot Nothing Then drawn.Add(New KeyValuePair(Of PointF, HitTestResult)(pts(i),
                        New HitTestResult With {.ChartElementType = ChartElementType.DataPoint, .Series = s, .PointIndex = i}))
                Next
                Using pen As New Pen(SeriesColor(s), Math.Max(1, s.BorderWidth))
                    If pts.Length = 1 Then
                        g.DrawEllipse(pen, pts(0).X - 2, pts(0).Y - 2, 4, 4)
                    Else
                        g.DrawLines(pen, pts)
                    End If
                End Using
            Next
            g.Clip = clip

            Dim ly = plot.Top
            For Each s In legendItems
                Using pen As New Pen(SeriesColor(s), 2)
                    g.DrawLine(pen, plot.Right + 10, ly + Font.Height \ 2, plot.Right + 30, ly + Font.Height \ 2)
                End Using
                g.DrawString(LegendName(s), Font, Brushes.Black, plot.Right + 33, ly)
                ly += Font.Height + 2
            Next
        End Sub

        Private Function SeriesColor(s As Series) As Color
            Return If(s.Color.IsEmpty, Palette(Series.IndexOf(s) Mod Palette.Length), s.Color)
        End Function

        Private Shared Function LegendName(s As Series) As String
            Return If(String.IsNullOrEmpty(s.LegendText), s.Name, s.LegendText)
        End Function
    End Class

End Namespace
