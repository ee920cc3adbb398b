' Builds two yearly reports on this form, one for sales and one for expenses, each filling the
' unbound DataGridView5 grid and the Chart1 column chart. Each handler clears the filter and sort
' on its binding source, sorts by Fecha descending, then walks the rows of the bound hidden grid
' by moving the binding source and reading cells through CurrentCell. AxMonthView1 turns each
' row's date into a year, and a change of year closes the current block. Closing a block writes a
' Total row and one chart point, then a header row for the next year. The last year is flushed
' after the loop, followed by a grand total row.
Imports System.Data.SqlServerCe
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sales report. Example with rows sorted newest first, 2021 for 100, 2021 for 50 and 2020 for
    ''' 30: the header for 2021 is written, then two detail rows bring subtotal to 150. The 2020 row
    ''' closes that block with Total 150, a chart point "Año: 2021" of 150, and a header for 2020.
    ''' After the loop come Total 30 and Sum. Total 180, plus the point "Año: 2020".
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' A missing or unplayable sound file is ignored. Once On Error Resume Next runs, it stays
        ' in effect until the procedure exits, so later errors in this handler are passed over as
        ' well.
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

        ' Clearing the columns of this unbound grid also removes its rows, so each run starts from
        ' an empty report.
        DataGridView5.Columns.Clear()
        ' The blank header texts are only placeholders; the real captions are set just below.
        DataGridView5.Columns.Add("Columna", "               ")
        DataGridView5.Columns.Add("Columna2", "               ")
        DataGridView5.Columns.Add("Columna3", "               ")

        DataGridView5.Columns(0).HeaderText = "Fecha"
        DataGridView5.Columns(1).HeaderText = "Cliente"
        DataGridView5.Columns(2).HeaderText = "Importe"

        ' Sorting is disabled because reordering rows would separate the year header and Total
        ' rows from the detail rows they belong to.
        DataGridView5.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable

        DataGridView5.Columns("Columna").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView5.Columns("Columna3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight


        ' A Double is assigned to an Integer width. For a 700-pixel grid, the date column gets 100
        ' and the client column gets 350; the amount column keeps its default width.
        DataGridView5.Columns(0).Width = DataGridView5.Width / 7
        DataGridView5.Columns(1).Width = DataGridView5.Width / 2

        ' The filter and sort are dropped so that the hidden grid lists every sale before it is
        ' counted and walked.
        VentasBindingSource.RemoveFilter()
        VentasBindingSource.RemoveSort()
        TabControl1.TabPages(1).Text = " Informe gráfico de ventas por año"
        etiqueinfo.Text = "Informe textual y gráfico de ventas"
        ToolStripStatusLabel6.Text = "Informes de ventas"

        ' The hidden grid has no new-row line (Mono adds a pending row to a bound grid that shows
        ' one), so a count of 0 means no sales, and the loop below runs once per sale.
        If VentasDataGridView.RowCount = 0 Then
            ' Empty case: a single message row is shown, the chart is emptied, and the method
            ' exits before the wait cursor is set.
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
            DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
            DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
            DataGridView5.CurrentCell.Value = "No hay registros de ventas"
            Chart1.Series.Clear()
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        ToolStripStatusLabel6.Text = "Informe de ventas"
        ' Descending date order puts each year's rows together, newest year first. That grouping
        ' is what makes a simple change-of-year test enough to split the blocks.
        VentasBindingSource.Sort = "Fecha" + " " + "DESC"

        ' The loop starts on the first row of the sorted view. The bound grid's CurrentRow follows
        ' the binding source position.
        VentasBindingSource.MoveFirst()
        VentasDataGridView.CurrentCell = VentasDataGridView.CurrentRow.Cells(2)
        On Error Resume Next
        ' Assigning the date cell to the month view gives its Year, which becomes the year of the
        ' first block. añoant is kept as a String and is used both for comparison and for the
        ' labels.
        AxMonthView1.Value = VentasDataGridView.CurrentCell.Value
        Dim añoant As String = AxMonthView1.Year
        Dim subtotal As Double = 0
        Dim total As Double = 0

        ' This is the header row for the first year. Gainsboro marks header rows, and the amount
        ' cell of the header stays empty.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell.Value = ""
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Value = "Datos del año: " & añoant
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        Chart1.Series.Clear()

        ' After the clear and add, only the series at index 0 exists. The statements on indexes 1
        ' and 2 raise errors that the active Resume Next handler passes over.
        Chart1.Series.Add("Ventas")
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series(0)("DrawingStyle") = "Cylinder"
        On Error Resume Next
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series(1)("DrawingStyle") = "Cylinder"
        On Error Resume Next
        Chart1.Series(2).ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series(2)("DrawingStyle") = "Cylinder"

        ' The loop runs once per row of the hidden grid. It reads the row under the binding
        ' source's current position, then advances that position with MoveNext at the end.
        For counter3 = 1 To VentasDataGridView.RowCount

            ' The previous pass left column 8 current, so column 2, the date, is selected again
            ' before its year is read.
            VentasDataGridView.CurrentCell = VentasDataGridView.CurrentRow.Cells(2)
            On Error Resume Next
            AxMonthView1.Value = VentasDataGridView.CurrentCell.Value

            ' A different year means the previous year's rows are finished.
            If AxMonthView1.Year <> añoant Then
                DataGridView5.Rows.Add()
                ' Each appended row is reached by moving the current cell one row down. This
                ' relies on the current cell always sitting on the last row added.
                DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                DataGridView5.CurrentCell.Value = "Total: "
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                DataGridView5.CurrentCell.Value = subtotal
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                ' total gathers every closed subtotal. subtotal is then reset so that the new year
                ' starts from zero.
                total = total + subtotal
                ' Each finished year becomes one column point, labelled with its year and valued
                ' at that year's subtotal.
                Chart1.Series("Ventas").Points.Add(New Double() {subtotal}).AxisLabel = "Año: " + añoant

                Chart1.Series("Ventas").IsValueShownAsLabel = True
                subtotal = 0
                DataGridView5.Rows.Add()
                ' añoant is updated only after the point has been labelled, so that the label
                ' names the year that just ended.
                añoant = AxMonthView1.Year
                DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                DataGridView5.CurrentCell.Value = ""
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                DataGridView5.CurrentCell.Value = "Datos del año: " & añoant
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro


            End If
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
            ' The detail row copies column 2 (date), column 3 (client) and column 8 (amount) of
            ' the current sale into Fecha, Cliente and Importe.
            VentasDataGridView.CurrentCell = VentasDataGridView.CurrentRow.Cells(2)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Value = VentasDataGridView.CurrentCell.Value
            VentasDataGridView.CurrentCell = VentasDataGridView.CurrentRow.Cells(3)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
            DataGridView5.CurrentCell.Value = VentasDataGridView.CurrentCell.Value
            VentasDataGridView.CurrentCell = VentasDataGridView.CurrentRow.Cells(8)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
            DataGridView5.CurrentCell.Value = VentasDataGridView.CurrentCell.Value
            ' The amount is converted to Double implicitly. A value that cannot be converted
            ' raises an error that Resume Next skips, which leaves subtotal unchanged.
            subtotal = subtotal + VentasDataGridView.CurrentCell.Value
            VentasBindingSource.MoveNext()
        Next


        ' Inside the loop, a block is closed only when the next year appears. The last year's
        ' Total is therefore written here, and its subtotal is added to total.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        DataGridView5.CurrentCell.Value = "Total: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
        DataGridView5.CurrentCell.Value = subtotal
        total = total + subtotal
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue

        ' The grand total row is shown in green, to set it apart from the blue yearly totals.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        DataGridView5.CurrentCell.Value = "Sum. Total: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
        DataGridView5.CurrentCell.Value = total
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green


        ' This is the chart point for the last year, which no change of year ever closed.
        Chart1.Series("Ventas").Points.Add(New Double() {subtotal}).AxisLabel = "Año: " + añoant

        ' The Berry palette colours the sales chart; the expense report uses EarthTones.
        Chart1.Series("Ventas").Palette = DataVisualization.Charting.ChartColorPalette.Berry
        ' The column formats apply to every row already written. With the option on, 1234.5 shows
        ' as 1,234.50 followed by a space and the text of Form1.TextBox12. Otherwise N2 shows two
        ' decimals with group separators. The "d" format shows dates as short dates.
        If Form1.UsuarFmoneda.Checked = True Then
            DataGridView5.Columns(2).DefaultCellStyle.Format = "#,#0.00" + " " + Form1.TextBox12.Text
            DataGridView5.Columns(0).DefaultCellStyle.Format = "d"
        Else
            DataGridView5.Columns(2).DefaultCellStyle.Format = "N2"
            DataGridView5.Columns(0).DefaultCellStyle.Format = "d"
        End If
        ' The report ends with the current cell moved past the grand total row, onto an added
        ' blank trailing row.
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)

        ' The hand cursor replaces the wait cursor set before the walk.
        Cursor = Cursors.Hand
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
    End Sub

    ''' <summary>
    ''' Expense report, built the same way as the sales report. It reads column 1 (date), 3
    ''' (category) and 6 (amount) of each expense instead.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

        DataGridView5.Columns.Clear()
        DataGridView5.Columns.Add("Columna", "               ")
        DataGridView5.Columns.Add("Columna2", "               ")
        DataGridView5.Columns.Add("Columna3", "               ")

        DataGridView5.Columns(0).HeaderText = "Fecha"
        DataGridView5.Columns(1).HeaderText = "Categoría"
        DataGridView5.Columns(2).HeaderText = "Importe"

        DataGridView5.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable


        DataGridView5.Columns("Columna").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView5.Columns("Columna3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight


        DataGridView5.Columns(0).Width = DataGridView5.Width / 7
        DataGridView5.Columns(1).Width = DataGridView5.Width / 2



        TabControl1.TabPages(1).Text = " Informe gráfico de gastos por año"

        etiqueinfo.Text = "Informe textual y gráfico de gastos"
        ToolStripStatusLabel6.Text = "Informes de gastos"

        ' The filter and sort are cleared before the count, so that an active filter cannot hide
        ' existing expenses from the empty check.
        GastosBindingSource.RemoveFilter()
        GastosBindingSource.RemoveSort()

        ' Same as the sales check, a count of 0 means no expense records.
        If GastosDataGridView.RowCount = 0 Then
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
            DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
            DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
            DataGridView5.CurrentCell.Value = "No hay registros de gastos"
            Chart1.Series.Clear()
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        ToolStripStatusLabel6.Text = "Informe de gastos"

        GastosBindingSource.Sort = "Fecha" + " " + "DESC"
        GastosBindingSource.MoveFirst()
        ' In the expense grid the date is in column 1, so the first year comes from that cell.
        GastosDataGridView.CurrentCell = GastosDataGridView.CurrentRow.Cells(1)
        On Error Resume Next
        AxMonthView1.Value = GastosDataGridView.CurrentCell.Value
        Dim añoant As String = AxMonthView1.Year
        Dim subtotal As Double = 0
        Dim total As Double = 0


        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell.Value = ""

        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Value = "Datos del año: " & añoant
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

        Chart1.Series.Clear()



        Chart1.Series.Add("Gastos")
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series(0)("DrawingStyle") = "Cylinder"
        On Error Resume Next
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series(1)("DrawingStyle") = "Cylinder"
        On Error Resume Next
        Chart1.Series(2).ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series(2)("DrawingStyle") = "Cylinder"


        For counter3 = 1 To GastosDataGridView.RowCount

            ' Column 6 was left current by the previous pass, so the date column is selected again
            ' before the year is tested.
            GastosDataGridView.CurrentCell = GastosDataGridView.CurrentRow.Cells(1)
            On Error Resume Next
            AxMonthView1.Value = GastosDataGridView.CurrentCell.Value

            If AxMonthView1.Year <> añoant Then
                DataGridView5.Rows.Add()
                DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                DataGridView5.CurrentCell.Value = "Total: "
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                DataGridView5.CurrentCell.Value = subtotal
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                total = total + subtotal
                ' Each year's expense subtotal becomes one labelled column point, just as sales
                ' do.
                Chart1.Series("Gastos").Points.Add(New Double() {subtotal}).AxisLabel = "Año: " + añoant

                Chart1.Series("Gastos").IsValueShownAsLabel = True

                subtotal = 0
                DataGridView5.Rows.Add()
                ' The new year is stored only after the point and the Total row have used the old
                ' one.
                añoant = AxMonthView1.Year

                DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                DataGridView5.CurrentCell.Value = ""

                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                DataGridView5.CurrentCell.Value = "Datos del año: " & añoant
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro


            End If

            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)

            ' Fecha, Categoría and Importe are filled from columns 1, 3 and 6 of the current
            ' expense.
            GastosDataGridView.CurrentCell = GastosDataGridView.CurrentRow.Cells(1)

            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Value = GastosDataGridView.CurrentCell.Value

            GastosDataGridView.CurrentCell = GastosDataGridView.CurrentRow.Cells(3)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
            DataGridView5.CurrentCell.Value = GastosDataGridView.CurrentCell.Value

            GastosDataGridView.CurrentCell = GastosDataGridView.CurrentRow.Cells(6)


            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
            DataGridView5.CurrentCell.Value = GastosDataGridView.CurrentCell.Value
            ' Adding to subtotal uses the same implicit conversion as sales, so an unconvertible
            ' amount is skipped by the active Resume Next.
            subtotal = subtotal + GastosDataGridView.CurrentCell.Value

            GastosBindingSource.MoveNext()
        Next


        ' The final year's Total is written after the loop, because no change of year closed it.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)

        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)

        DataGridView5.CurrentCell.Value = "Total: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
        DataGridView5.CurrentCell.Value = subtotal
        total = total + subtotal
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue

        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        DataGridView5.CurrentCell.Value = "Sum. Total: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
        DataGridView5.CurrentCell.Value = total
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        ' This adds the chart point for the last, oldest year in the sorted order.
        Chart1.Series("Gastos").Points.Add(New Double() {subtotal}).AxisLabel = "Año: " + añoant

        ' EarthTones distinguishes the expense chart from the Berry-coloured sales chart.
        Chart1.Series("Gastos").Palette = DataVisualization.Charting.ChartColorPalette.EarthTones
        ' The format choice is the same as in the sales report: a custom currency text after two
        ' decimals, or N2, with short dates in the first column.
        If Form1.UsuarFmoneda.Checked = True Then
            DataGridView5.Columns(2).DefaultCellStyle.Format = "#,#0.00" + " " + Form1.TextBox12.Text
            DataGridView5.Columns(0).DefaultCellStyle.Format = "d"
        Else
            DataGridView5.Columns(2).DefaultCellStyle.Format = "N2"
            DataGridView5.Columns(0).DefaultCellStyle.Format = "d"
        End If
        ' As in the sales report, this finishes on a blank trailing row with the hand cursor
        ' restored.
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        Cursor = Cursors.Hand
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)


    End Sub


End Class
