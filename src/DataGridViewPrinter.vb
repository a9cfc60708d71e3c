Imports System.Drawing.Printing

''' <summary>
''' Prints a DataGridView page by page: the title, the headers of the visible columns and the rows
''' that fit on the page, in the grid's column widths. DrawDataGridView is called once per page and
''' returns True while rows remain for another page.
''' </summary>
Public Class DataGridViewPrinter
    Private TheDataGridView As DataGridView
    Private ThePrintDocument As PrintDocument
    Private IsCenterOnPage As Boolean
    Private IsWithTitle As Boolean
    Private TheTitleText As String
    Private TheTitleFont As Font
    Private TheTitleColor As Color
    Private IsWithPaging As Boolean

    Private CurrentRow As Integer
    Private PageNumber As Integer

    Public Sub New(ByVal aDataGridView As DataGridView, ByVal aPrintDocument As PrintDocument, ByVal CenterOnPage As Boolean, ByVal WithTitle As Boolean, ByVal aTitleText As String, ByVal aTitleFont As Font, ByVal aTitleColor As Color, ByVal WithPaging As Boolean)
        TheDataGridView = aDataGridView
        ThePrintDocument = aPrintDocument
        IsCenterOnPage = CenterOnPage
        IsWithTitle = WithTitle
        TheTitleText = aTitleText
        TheTitleFont = aTitleFont
        TheTitleColor = aTitleColor
        IsWithPaging = WithPaging
    End Sub

    ''' <summary>
    ''' Draws the next page. Without a title text the document's name stands as the title.
    ''' </summary>
    Public Function DrawDataGridView(ByVal g As Graphics) As Boolean
        ' Mono's printer graphics places text in points but lines in the page unit (1/100 inch),
        ' so the text would miss its cells: work in points scaled to 1/100 inch, where both agree
        ' (Mono ignores PageScale; the transform is set, not added, as the graphics serves each page).
        ' Mono's Font.GetHeight(g) leaves out that scale, so heights are taken at 100 dpi.
        g.PageUnit = GraphicsUnit.Point
        g.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        Dim Page As PageSettings = ThePrintDocument.DefaultPageSettings
        Dim Left As Single = Page.Margins.Left
        Dim Top As Single = Page.Margins.Top
        ' The page's size comes from its paper: Mono's PageSettings.Bounds is the area inside the margins.
        Dim Paper As Size = If(Page.Landscape, New Size(Page.PaperSize.Height, Page.PaperSize.Width), New Size(Page.PaperSize.Width, Page.PaperSize.Height))
        Dim Bottom As Single = Paper.Height - Page.Margins.Bottom
        Dim PageWidth As Single = Paper.Width - Page.Margins.Left - Page.Margins.Right

        Dim Columns As New List(Of DataGridViewColumn)
        Dim TableWidth As Single = 0
        For Each Column As DataGridViewColumn In TheDataGridView.Columns
            If Column.Visible Then
                Columns.Add(Column)
                TableWidth += Column.Width
            End If
        Next
        If IsCenterOnPage AndAlso TableWidth < PageWidth Then Left += (PageWidth - TableWidth) / 2

        Dim Font As Font = TheDataGridView.Font
        Dim RowHeight As Single = Font.GetHeight(100) + 6
        ' One line a cell, cut with "..." as on the screen, so a long text doesn't run into the next row.
        Dim CellFormat As New StringFormat(StringFormatFlags.NoWrap) With {.Trimming = StringTrimming.EllipsisCharacter}
        Dim Y As Single = Top
        PageNumber += 1

        If IsWithTitle Then
            Dim Title As String = TheTitleText
            If Title = "" Then Title = ThePrintDocument.DocumentName
            Using TitleBrush As New SolidBrush(TheTitleColor)
                g.DrawString(Title, TheTitleFont, TitleBrush, Left, Y)
            End Using
            Y += TheTitleFont.GetHeight(100) + 10
        End If

        Dim X As Single = Left
        For Each Column As DataGridViewColumn In Columns
            Dim Cell As New RectangleF(X, Y, Column.Width, RowHeight)
            g.FillRectangle(Brushes.LightGray, Cell)
            g.DrawRectangle(Pens.Black, X, Y, Column.Width, RowHeight)
            g.DrawString(Column.HeaderText, Font, Brushes.Black, Cell, CellFormat)
            X += Column.Width
        Next
        Y += RowHeight

        Dim Rows As Integer = TheDataGridView.Rows.Count
        If TheDataGridView.AllowUserToAddRows Then Rows -= 1
        Dim Footer As Single = If(IsWithPaging, RowHeight, 0)
        Do While CurrentRow < Rows AndAlso Y + RowHeight <= Bottom - Footer
            X = Left
            For Each Column As DataGridViewColumn In Columns
                Dim Cell As New RectangleF(X, Y, Column.Width, RowHeight)
                g.DrawRectangle(Pens.Black, X, Y, Column.Width, RowHeight)
                g.DrawString(TheDataGridView.Rows(CurrentRow).Cells(Column.Index).FormattedValue.ToString(), Font, Brushes.Black, Cell, CellFormat)
                X += Column.Width
            Next
            Y += RowHeight
            CurrentRow += 1
        Loop

        If IsWithPaging Then g.DrawString(PageNumber.ToString(), Font, Brushes.Black, Left, Bottom - RowHeight)

        If CurrentRow < Rows Then Return True
        CurrentRow = 0
        PageNumber = 0
        Return False
    End Function
End Class
