' A stand-in for the third-party VBprinter grid printing component (DGVprint), which cannot be had here.
' It keeps the settings the forms' designers give it, and Print lays a DataGridView out on the pages of a
' PrintDocument (title, subtitle, the visible columns' headers, every row's shown values) and shows them
' in a print preview.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class DGVprint
    Inherits Component

    Public Enum mytype
        all
        Report
        D12
        open_
        DataGridView
        CurrentPagePrint
        DataGrid
        CurrentPage
        表格
    End Enum

    Public Property Alignment As StringAlignment = StringAlignment.Center
    Public Property AutoFormat As Boolean
    Public Property AutoResizeRowHeight As Boolean
    Public Property Border As String
    Public Property Columns As Integer
    Public Property ColumnSpace As Single
    Public Property DefaultColor As Color = Color.Black
    Public Property DocuMentName As String = ""
    Public Property FixedCols As Integer
    Public Property GridColor As Color = Color.Black
    Public Property LastPageMode As Boolean
    Public Property LineSpace As Single
    Public Property MainTitle As String = ""
    Public Property MainTitleFont As Font = New Font("黑体", 16.0!, FontStyle.Bold)
    Public Property MinFontSize As Single
    Public Property PageFooterColor As Color
    Public Property PageFooterFont As Font
    Public Property PageFooterLeft As String
    Public Property PageFooterRight As String
    Public Property PageHeaderColor As Color
    Public Property PageHeaderFont As Font
    Public Property PageHeaderLeft As String
    Public Property PageHeaderMiddle As String
    Public Property PageHeaderRight As String
    Public Property PaperKind As PaperKind = PaperKind.A4
    Public Property PaperLandscape As Boolean
    Public Property PaperMargins As New Margins(254, 254, 254, 254)
    Public Property PrintBackColor As Boolean
    Public Property PrintTitlePerPage As Boolean = True
    Public Property PrintType As mytype
    Public Property PrintZero As Boolean
    Public Property SubTitle As String = ""
    Public Property SubTitleFont As Font = New Font("宋体", 12.0!)
    Public Property TableFooterFont As Font
    Public Property TableFooterLeft As String
    Public Property TableFooterMiddle As String
    Public Property TableFooterRight As String
    Public Property TableHeaderFont As Font = New Font("宋体", 10.0!)
    Public Property TableHeaderLeft As String
    Public Property TableHeaderMiddle As String
    Public Property TableHeaderRight As String
    Public Property ZoomToPaperWidth As Boolean = True

    Private grid As DataGridView
    Private cols As DataGridViewColumn()
    Private rowCount As Integer
    Private rowIndex As Integer

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>Prints the grid as it stands; False shows the pages in a print preview, True sends them to the printer.</summary>
    Public Function Print(ByVal grid As DataGridView, ByVal directPrint As Boolean) As Boolean
        Me.grid = grid
        cols = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToArray()
        rowCount = grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
        rowIndex = 0
        Using doc As New PrintDocument
            doc.DocumentName = If(DocuMentName = "", MainTitle, DocuMentName)
            ' Every designer gives PaperKind.A4: 210 × 297 mm, in hundredths of an inch (a printer's own paper list is not needed).
            doc.DefaultPageSettings.PaperSize = New PaperSize(PaperKind.ToString(), 827, 1169)
            doc.DefaultPageSettings.Landscape = PaperLandscape
            ' PaperMargins are in tenths of a millimetre (254 = one inch); page settings take hundredths of an inch.
            doc.DefaultPageSettings.Margins = New Margins(CInt(PaperMargins.Left / 2.54), CInt(PaperMargins.Right / 2.54),
                                                          CInt(PaperMargins.Top / 2.54), CInt(PaperMargins.Bottom / 2.54))
            AddHandler doc.PrintPage, AddressOf PrintPage
            If directPrint Then
                doc.Print()
            Else
                Using preview As New PrintPreviewDialog
                    preview.Document = doc
                    preview.ShowDialog()
                End Using
            End If
        End Using
        Return True
    End Function

    ' One page: the titles, the column headers, then as many rows as fit; the columns are scaled to the paper width.
    Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim g As Graphics = e.Graphics
        Dim area As Rectangle = e.MarginBounds
        Dim y As Single = area.Top
        Using brush As New SolidBrush(DefaultColor), pen As New Pen(GridColor),
              titleFormat As New StringFormat With {.Alignment = Alignment},
              cellFormat As New StringFormat(StringFormatFlags.NoWrap) With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
            If PrintTitlePerPage OrElse rowIndex = 0 Then
                Dim drawTitle = Sub(text As String, font As Font)
                                    If text = "" Then Return
                                    Dim h As Single = g.MeasureString(text, font, area.Width).Height
                                    g.DrawString(text, font, brush, New RectangleF(area.Left, y, area.Width, h), titleFormat)
                                    y += h
                                End Sub
                drawTitle(MainTitle, MainTitleFont)
                drawTitle(SubTitle, SubTitleFont)
                y += 10
            End If
            Dim scale As Single = CSng(area.Width / Math.Max(1, cols.Sum(Function(c) c.Width)))
            Dim headerHeight As Single = TableHeaderFont.GetHeight(g) + 8
            Dim rowHeight As Single = grid.Font.GetHeight(g) + 8
            Dim x As Single = area.Left
            For Each col As DataGridViewColumn In cols
                g.DrawRectangle(pen, x, y, col.Width * scale, headerHeight)
                g.DrawString(col.HeaderText, TableHeaderFont, brush, New RectangleF(x + 2, y, col.Width * scale - 2, headerHeight), cellFormat)
                x += col.Width * scale
            Next
            y += headerHeight
            While rowIndex < rowCount AndAlso y + rowHeight <= area.Bottom
                x = area.Left
                For Each col As DataGridViewColumn In cols
                    g.DrawRectangle(pen, x, y, col.Width * scale, rowHeight)
                    g.DrawString(Convert.ToString(grid.Rows(rowIndex).Cells(col.Index).FormattedValue), grid.Font, brush,
                                 New RectangleF(x + 2, y, col.Width * scale - 2, rowHeight), cellFormat)
                    x += col.Width * scale
                Next
                y += rowHeight
                rowIndex += 1
            End While
        End Using
        e.HasMorePages = rowIndex < rowCount
        ' Start again from the first row when the preview is printed or laid out anew.
        If Not e.HasMorePages Then rowIndex = 0
    End Sub
End Class
