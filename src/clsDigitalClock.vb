' Draws numbers as seven-segment style polygons onto a Graphics supplied at construction, and
' measures how wide such a string will be. Every shape is defined on a grid where the cell is 72
' units high, and each coordinate is scaled to pixels by the DPI times the font size in points,
' divided by 72 twice, so the font serves only as a size. DrawSegmentString walks the text and
' hands digits, commas and minus signs to Number, Point and Minus. Those fill polygons through
' Fill and return the advanced x position, and MeasureString adds the same advances, so the two
' must stay in step.
Imports System.Drawing.Drawing2D
Imports System.Drawing

Public Class clsDigitalClock
    ''' <summary>
    ''' All drawing and all DPI readings use this Graphics, so an instance is only usable while it
    ''' is.
    ''' </summary>
    Private ReadOnly g As Graphics
    ''' <summary>
    ''' Number reads row n for digit n, and column i says whether polygon apt(i) is filled (1) or
    ''' skipped.
    ''' </summary>
    Private Shared bySegment(,) As Byte = { _
        {1, 1, 1, 0, 1, 1, 1}, _
        {0, 0, 1, 0, 0, 1, 0}, _
        {1, 0, 1, 1, 1, 0, 1}, _
        {1, 0, 1, 1, 0, 1, 1}, _
        {0, 1, 1, 1, 0, 1, 0}, _
        {1, 1, 0, 1, 0, 1, 1}, _
        {1, 1, 0, 1, 1, 1, 1}, _
        {1, 0, 1, 0, 0, 1, 0}, _
        {1, 1, 1, 1, 1, 1, 1}, _
        {1, 1, 1, 1, 0, 1, 1} _
    }

    ''' <summary>
    ''' Seven segment outlines in grid units, indexed like the columns of bySegment, all within x 2
    ''' to 40 and y 2 to 70.
    ''' </summary>
    Private ReadOnly apt As System.Drawing.Point()() = New System.Drawing.Point(6)() {}
    Public Sub New(g As Graphics)
        Me.g = g
        Me.apt(0) = New Point() {New Point(3, 2), New Point(39, 2), New Point(31, 10), New Point(11, 10)}
        Me.apt(1) = New Point() {New Point(2, 3), New Point(10, 11), New Point(10, 31), New Point(2, 35)}
        Me.apt(2) = New Point() {New Point(40, 3), New Point(40, 35), New Point(32, 31), New Point(32, 11)}
        Me.apt(3) = New Point() {New Point(3, 36), New Point(11, 32), New Point(31, 32), New Point(39, 36), New Point(31, 40), New Point(11, 40)}
        Me.apt(4) = New Point() {New Point(2, 37), New Point(10, 41), New Point(10, 61), New Point(2, 69)}
        Me.apt(5) = New Point() {New Point(40, 37), New Point(40, 69), New Point(32, 61), New Point(32, 41)}
        Me.apt(6) = New Point() {New Point(11, 62), New Point(31, 62), New Point(39, 70), New Point(3, 70)}
    End Sub

    Public Function MeasureString(str As String, fnt As Font) As SizeF
        Dim c As Char
        Dim MeasurementString As New SizeF
        ' Height is the font size in pixels: for a 12 pt font at 96 DPI it is 96 * 12 / 72 = 16
        ' px. Each digit or minus then adds 42 * 16 / 72 ≈ 9.33 px and each comma 12 * 16 / 72 ≈
        ' 2.67 px, while other characters add nothing.
        MeasurementString.Height = g.DpiX * fnt.SizeInPoints / 72
        For Each c In str
            If Char.IsDigit(c) Then
                MeasurementString.Width += (42 * g.DpiX * fnt.SizeInPoints / 72) / 72
            ElseIf c.Equals(","c) Then
                MeasurementString.Width += (12 * g.DpiX * fnt.SizeInPoints / 72) / 72
            End If
            If c.Equals("-"c) Then
                MeasurementString.Width += (42 * g.DpiX * fnt.SizeInPoints / 72) / 72
            End If
        Next
        Return MeasurementString
    End Function

    Public Sub DrawSegmentString(str As String, fnt As Font, br As Brush, x As Single, y As Single)
        Dim c As Char

        ' x is the left edge of the next character and y the top of its cell, and characters other
        ' than digits, comma and minus are skipped without advancing.
        For Each c In str

            If Char.IsDigit(c) Then
                ' Subtracting the code of "0" gives the digit value used as the bySegment row, so
                ' "7" selects row 7.
                x = Number(AscW(c) - AscW("0"c), fnt, br, x, y)
            ElseIf c.Equals(","c) Then
                x = Point(fnt, br, x, y)
            End If
            If c.Equals("-"c) Then
                x = Minus(fnt, br, x, y)
            End If
        Next
    End Sub

    Public Sub DrawRoundedRectangle(ByVal aSize As System.Drawing.Size)
        Dim myBrush As New SolidBrush(Color.Black)
        ' The region is inset 5 px on every side of aSize with a 10 px corner radius, in device
        ' units that do not depend on font or DPI.
        Dim myRegion As System.Drawing.Region = GetRoundedRect(New Rectangle(5, 5, aSize.Width - 10, aSize.Height - 10), 10)
        g.FillRegion(myBrush, myRegion)
        myRegion.Dispose()
        myBrush.Dispose()
    End Sub

    Private Function Number(num As Integer, fnt As Font, br As Brush, x As Single, y As Single) As Single
        Dim i As Integer
        For i = 0 To apt.GetUpperBound(0)
            If bySegment(num, i) = 1 Then
                Fill(apt(i), fnt, br, x, y)
            End If
        Next
        ' Returns x moved past a 42-unit cell, where the next character starts.
        Return x + (42 * g.DpiX * fnt.SizeInPoints / 72) / 72
    End Function

    Private Function Point(fnt As Font, br As Brush, x As Single, y As Single) As Single
        ' The loop starts at 1, the only slot set, so one polygon is drawn: a 6 by 10 unit block
        ' at the bottom (y 60 to 70) inside a 12-unit cell.
        Dim aptPoint As Point()() = New Point(1)() {}
        Dim yCtr As Integer = 70
        aptPoint(1) = New Point() {New Point(2, yCtr), New Point(8, yCtr), New Point(8, yCtr - 10), New Point(2, yCtr - 10)}
        Dim i As Integer
        For i = 1 To aptPoint.GetUpperBound(0)
            Fill(aptPoint(i), fnt, br, x, y)
        Next
        Return x + (12 * g.DpiX * fnt.SizeInPoints / 72) / 72
    End Function
    Private Function Minus(fnt As Font, br As Brush, x As Single, y As Single) As Single
        Dim aptPoint As Point()() = New Point(1)() {}
        Dim yCtr As Integer = 70
        ' A 20 by 10 unit bar from y 35 to 45, near the middle segment, inside a full 42-unit cell
        ' so that it matches the width of a digit.
        aptPoint(1) = New Point() {New Point(10, yCtr - 25), New Point(30, yCtr - 25), New Point(30, yCtr - 35), New Point(10, yCtr - 35)}
        Dim i As Integer
        For i = 1 To aptPoint.GetUpperBound(0)
            Fill(aptPoint(i), fnt, br, x, y)
        Next
        Return x + (42 * g.DpiX * fnt.SizeInPoints / 72) / 72
    End Function
    Private Sub Fill(apt As Point(), fnt As Font, br As Brush, x As Single, y As Single)
        Dim i As Integer
        ' X is scaled with DpiX and Y with DpiY. For example, point (42, 70) at 96 DPI and 12 pt
        ' lands 9.33 px right of x and 15.56 px below y.
        Dim aptf As PointF() = New PointF(apt.GetUpperBound(0)) {}

        For i = 0 To apt.GetUpperBound(0)
            aptf(i).X = x + apt(i).X * g.DpiX * fnt.SizeInPoints / 72 / 72
            aptf(i).Y = y + apt(i).Y * g.DpiY * fnt.SizeInPoints / 72 / 72
        Next
        g.FillPolygon(br, aptf)
    End Sub

    Private Function GetRoundedRect(ByVal BaseRect As Rectangle, ByVal Radius As Int32) As System.Drawing.Region
        Dim Diameter As Int32 = (Radius * 2)
        Dim RoundedRect As New Rectangle(0, 0, Diameter, Diameter)
        Dim RoundedPath As New GraphicsPath
        With RoundedPath
            RoundedRect.Y = BaseRect.Top
            RoundedRect.X = BaseRect.Left
            ' Quarter arcs of diameter 2 * Radius are added clockwise at the top-left (from 180°),
            ' top-right (270°), bottom-right (0°) and bottom-left (90°) corners. The figure joins
            ' consecutive arcs with straight edges, and CloseFigure links the last arc back to the
            ' first.
            .AddArc(RoundedRect, 180, 90)
            RoundedRect.X = (BaseRect.Right - Diameter)
            .AddArc(RoundedRect, 270, 90)
            RoundedRect.Y = (BaseRect.Bottom - Diameter)
            .AddArc(RoundedRect, 0, 90)
            RoundedRect.X = BaseRect.Left
            .AddArc(RoundedRect, 90, 90)
            .CloseFigure()
        End With
        Dim RoundedRegion As New System.Drawing.Region(RoundedPath)
        ' The path is disposed here, and the caller owns and must dispose the returned region, as
        ' DrawRoundedRectangle does.
        RoundedPath.Dispose()
        Return RoundedRegion
    End Function
End Class
