Imports System.Drawing.Printing

''' <summary>
''' Prints a DataGridView page by page from a PrintPage handler: the visible columns in display
''' order, with their header row on each page, the visible rows with their cell colours, an
''' optional title above and an optional page number below. The page area comes from the
''' document's DefaultPageSettings (size, orientation and margins). Columns wider than the page
''' are scaled down to fit it.
''' </summary>
Public Class DataGridViewPrinter
    Private ReadOnly grid As DataGridView
    Private ReadOnly doc As PrintDocument
    Private ReadOnly centerOnPage As Boolean
    Private ReadOnly withTitle As Boolean
    Private ReadOnly titleText As String
    Private ReadOnly titleFont As Font
    Private ReadOnly titleColor As Color
    Private ReadOnly withPaging As Boolean

    ' Index of the next grid row to print, and number of the page being printed.
    Private nextRow As Integer
    Private pageNumber As Integer

    Public Sub New(ByVal grid As DataGridView, ByVal doc As PrintDocument, ByVal centerOnPage As Boolean, ByVal withTitle As Boolean, ByVal titleText As String, ByVal titleFont As Font, ByVal titleColor As Color, ByVal withPaging As Boolean)
        Me.grid = grid
        Me.doc = doc
        Me.centerOnPage = centerOnPage
        Me.withTitle = withTitle
        Me.titleText = titleText
        Me.titleFont = titleFont
        Me.titleColor = titleColor
        Me.withPaging = withPaging
        ' A preview and the printing started from it are two runs of the same document.
        AddHandler doc.BeginPrint, Sub(s, e) Reset()
    End Sub

    Private Sub Reset()
        nextRow = 0
        pageNumber = 0
    End Sub

    ''' <summary>
    ''' Draws the next page. Returns True while rows remain for further pages.
    ''' </summary>
    Public Function DrawDataGridView(ByVal g As Graphics) As Boolean
        pageNumber += 1
        Dim ps As PageSettings = doc.DefaultPageSettings
        Dim pageWidth As Integer = If(ps.Landscape, ps.PaperSize.Height, ps.PaperSize.Width)
        Dim pageHeight As Integer = If(ps.Landscape, ps.PaperSize.Width, ps.PaperSize.Height)
        Dim left As Single = ps.Margins.Left
        Dim top As Single = ps.Margins.Top
        Dim width As Single = pageWidth - ps.Margins.Left - ps.Margins.Right
        Dim bottom As Single = pageHeight - ps.Margins.Bottom

        Dim cols As List(Of DataGridViewColumn) = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        Dim total As Single = cols.Sum(Function(c) CSng(c.Width))
        Dim scale As Single = If(total > width AndAlso total > 0, width / total, 1.0F)
        Dim x0 As Single = If(centerOnPage, left + (width - total * scale) / 2, left)
        Dim y As Single = top

        If withTitle AndAlso titleText <> "" Then
            Dim size As SizeF = g.MeasureString(titleText, titleFont, CInt(width))
            Dim titleLeft As Single = If(centerOnPage, left + (width - size.Width) / 2, left)
            Using b As New SolidBrush(titleColor)
                g.DrawString(titleText, titleFont, b, New RectangleF(titleLeft, y, size.Width + 1, size.Height))
            End Using
            y += size.Height + 8
        End If

        Dim fmt As New StringFormat(StringFormatFlags.NoWrap)
        fmt.Trimming = StringTrimming.EllipsisCharacter
        fmt.LineAlignment = StringAlignment.Center

        ' Header row.
        Dim headerFont As Font = If(grid.ColumnHeadersDefaultCellStyle.Font, grid.Font)
        Dim headerHeight As Single = headerFont.GetHeight(g) + 8
        Dim x As Single = x0
        For Each c As DataGridViewColumn In cols
            Dim r As New RectangleF(x, y, c.Width * scale, headerHeight)
            g.FillRectangle(Brushes.Gainsboro, r)
            g.DrawRectangle(Pens.Black, r.X, r.Y, r.Width, r.Height)
            g.DrawString(c.HeaderText, headerFont, Brushes.Black, New RectangleF(r.X + 2, r.Y, r.Width - 4, r.Height), fmt)
            x += r.Width
        Next
        y += headerHeight

        ' Rows, as many as fit above the bottom margin (at least one per page).
        Dim printed As Integer = 0
        Do While nextRow < grid.Rows.Count
            Dim row As DataGridViewRow = grid.Rows(nextRow)
            If row.IsNewRow OrElse Not row.Visible Then
                nextRow += 1
                Continue Do
            End If
            Dim rowFont As Font = If(row.InheritedStyle.Font, grid.Font)
            Dim rowHeight As Single = Math.Max(row.Height, rowFont.GetHeight(g) + 6)
            If printed > 0 AndAlso y + rowHeight > bottom Then Exit Do
            x = x0
            For Each c As DataGridViewColumn In cols
                Dim cell As DataGridViewCell = row.Cells(c.Index)
                Dim st As DataGridViewCellStyle = cell.InheritedStyle
                Dim r As New RectangleF(x, y, c.Width * scale, rowHeight)
                If Not st.BackColor.IsEmpty Then
                    Using b As New SolidBrush(st.BackColor)
                        g.FillRectangle(b, r)
                    End Using
                End If
                Dim value As Object = cell.FormattedValue
                If TypeOf value Is Image Then
                    g.DrawImage(DirectCast(value, Image), r)
                ElseIf TypeOf value Is Boolean OrElse TypeOf value Is CheckState Then
                    ' A check box cell prints an X when it is ticked.
                    If Object.Equals(value, True) OrElse Object.Equals(value, CheckState.Checked) Then
                        g.DrawString("X", If(st.Font, rowFont), Brushes.Black, r, New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
                    End If
                ElseIf value IsNot Nothing Then
                    Using b As New SolidBrush(If(st.ForeColor.IsEmpty, Color.Black, st.ForeColor))
                        g.DrawString(value.ToString(), If(st.Font, rowFont), b, New RectangleF(r.X + 2, r.Y, r.Width - 4, r.Height), fmt)
                    End Using
                End If
                g.DrawRectangle(Pens.Black, r.X, r.Y, r.Width, r.Height)
                x += r.Width
            Next
            y += rowHeight
            printed += 1
            nextRow += 1
        Loop

        If withPaging Then
            Dim pageText As String = "Página " & pageNumber
            Dim size As SizeF = g.MeasureString(pageText, grid.Font)
            g.DrawString(pageText, grid.Font, Brushes.Black, left + (width - size.Width) / 2, bottom + 4)
        End If

        ' Skip the rows that would not print, so a last page is not started for them alone.
        Do While nextRow < grid.Rows.Count AndAlso (grid.Rows(nextRow).IsNewRow OrElse Not grid.Rows(nextRow).Visible)
            nextRow += 1
        Loop
        If nextRow < grid.Rows.Count Then Return True
        Reset()
        Return False
    End Function
End Class
