' Builds a sales-versus-expenses report in DataGridView5 and a column chart in Chart1 when
' ToolStripButton10 is clicked. The Ventas and Gastos tables are sorted newest first through their
' binding sources and then walked one record at a time with MoveNext. AxMonthView1 turns each
' record's date cell into a year, so a running sum is closed into a "Total:" row whenever the year
' changes. The yearly totals add up to one grand total per table, and the two grand totals give
' the difference shown in the grid and the chart. Every output row is written by adding a row and
' moving DataGridView5.CurrentCell onto it, so every step depends on where that cell is.
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' The sound is optional, and because it plays in Background mode the report is built
        ' without waiting for it to finish.
        If Form1.ActivaSonido.Checked = True Then
            ' Once executed, On Error Resume Next stays in force for the rest of the procedure, so
            ' with sound on, errors in the grid setup below are ignored too; the later statement
            ' enables it for the report loops either way.
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        ' The three columns are rebuilt from scratch on each click, which also discards the rows
        ' of a previous report, so reports never pile up.
        DataGridView5.Columns.Clear()
        DataGridView5.Columns.Add("Columna", "               ")
        DataGridView5.Columns.Add("Columna2", "               ")
        DataGridView5.Columns.Add("Columna3", "               ")
        DataGridView5.Columns.Item(0).HeaderText = "Datos de:"
        DataGridView5.Columns.Item(1).HeaderText = "Año "
        DataGridView5.Columns.Item(2).HeaderText = "Importe total"
        ' Sorting is disabled because row order carries the meaning here: a click on a header
        ' would scatter the block headers, yearly totals and separator rows.
        DataGridView5.Columns.Item(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns.Item(1).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns.Item(2).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns("Columna").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView5.Columns("Columna3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        ' Widths are fractions of the grid width at click time; for a 700-pixel grid the first
        ' column gets 100 and the second 350, and the third keeps its default width.
        DataGridView5.Columns.Item(0).Width = CInt(DataGridView5.Width / 7)
        DataGridView5.Columns.Item(1).Width = CInt(DataGridView5.Width / 2)
        TabControl1.TabPages.Item(1).Text = " Gráfico de relación entre ventas y gastos "
        etiqueinfo.Text = "Informe textual y gráfico de relación entre ventas y gastos"
        ToolStripStatusLabel6.Text = "Relación ventas y gastos"
        ' Filters and sorts left by other reports are removed so that every sale is counted. The
        ' list is then sorted by Fecha descending, which keeps each year's records together, and
        ' the year-change test in the loop depends on that.
        VentasBindingSource.RemoveFilter()
        VentasBindingSource.RemoveSort()
        Cursor = Cursors.WaitCursor
        ToolStripStatusLabel6.Text = "Relación entre ventas y gastos"
        VentasBindingSource.Sort = "Fecha DESC"
        VentasBindingSource.MoveFirst()
        On Error Resume Next ' As in the sales and expenses reports: an undated row or no rows at all does not stop the report.
        ' Column 2 of the sales grid holds the date, and loading it into AxMonthView1 yields the
        ' year of the newest sale, which opens the first year block.
        VentasDataGridView.CurrentCell = VentasDataGridView.CurrentRow.Cells.Item(2)
        AxMonthView1.Value = VentasDataGridView.CurrentCell.Value
        ' Ano_1 is the year currently being summed; it is kept as text for the heading and
        ' converted back with CDbl for the comparison.
        Dim Ano_1 As String = CStr(AxMonthView1.Year)
        Dim Ano_2 As String
        Dim Aux1, Suma As Double
        Dim Aux2, Suma1 As Double
        Dim Fila_1, Fila_2 As DataGridViewRow
        Dim Diferencia As Double
        Dim Gasto_Ventas, Gasto_grafico As Double
        ' Suma holds the running total of the current year and Suma1 the sum of the years already
        ' closed; Aux1 and Aux2 play the same roles for expenses.
        Suma = 0
        Suma1 = 0
        ' This is the first block header: "Ventas" in bold in column 0 and the year in column 1,
        ' on a Gainsboro background.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(0)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell.Value = "Ventas"
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Font.FontFamily, 10, FontStyle.Bold)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Value = "Datos del año: " & Ano_1
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        ' Fila_1 only counts passes. Each pass reads VentasDataGridView.CurrentRow, which advances
        ' through the MoveNext at the end of the pass; without MoveNext, every pass would read the
        ' same record.
        For Each Fila_1 In VentasDataGridView.Rows
            VentasDataGridView.CurrentCell = VentasDataGridView.CurrentRow.Cells.Item(2)
            On Error Resume Next
            ' If the date cell cannot be assigned, the error is skipped and the month view keeps
            ' the previous record's date, so that record is counted in the same year as the one
            ' before it.
            AxMonthView1.Value = VentasDataGridView.CurrentCell.Value
            ' Worked example: dates 2023, 2023 and 2022 with amounts 100, 50 and 30. The first two
            ' records add up to 150. The third has the year 2022, so a "Total:" row with 150 is
            ' written, Suma1 becomes 150, a 2022 header opens and Suma restarts at 0 before 30 is
            ' added.
            If AxMonthView1.Year <> CDbl(Ano_1) Then
                DataGridView5.Rows.Add()
                ' This moves the current cell onto the row just added, one below. Later writes go
                ' to CurrentRow, so skipping this step would overwrite the previous row.
                DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
                DataGridView5.CurrentCell.Value = "Total: "
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
                DataGridView5.CurrentCell.Value = Suma
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                Suma1 = Suma1 + Suma
                Suma = 0
                DataGridView5.Rows.Add()
                Ano_1 = CStr(AxMonthView1.Year)
                DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(0)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                ' Continuation headers leave column 0 blank, so only the first header carries the
                ' "Ventas" label.
                DataGridView5.CurrentCell.Value = ""
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                DataGridView5.CurrentCell.Value = "Datos del año: " & Ano_1
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
            End If
            ' Column 8 holds the amount summed for each sale. A value that cannot be added raises
            ' an error that On Error Resume Next skips, so that value is left out of the totals.
            VentasDataGridView.CurrentCell = VentasDataGridView.CurrentRow.Cells.Item(8)
            Suma = Suma + VentasDataGridView.CurrentCell.Value
            VentasBindingSource.MoveNext()
        Next
        ' After the loop, the last open year still needs its "Total:" row; in the example this
        ' writes 30, and Suma1 ends at 180, shown as "Sum. Total:".
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Value = "Total: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Value = Suma
        Suma1 = Suma1 + Suma
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Value = "Sum. Total: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Value = Suma1
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Font.FontFamily, 10, FontStyle.Bold)
        ' A row with all three cells in Gold separates the sales section from the expenses
        ' section.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(0)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gold
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gold
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gold
        ' The expenses pass repeats the sales pass on GastosBindingSource, with the date in column
        ' 1 instead of column 2.
        GastosBindingSource.RemoveFilter()
        GastosBindingSource.RemoveSort()
        GastosBindingSource.Sort = "Fecha DESC"
        GastosBindingSource.MoveFirst()
        GastosDataGridView.CurrentCell = GastosDataGridView.CurrentRow.Cells.Item(1)
        AxMonthView1.Value = GastosDataGridView.CurrentCell.Value
        Ano_2 = CStr(AxMonthView1.Year)
        Aux1 = 0
        Aux2 = 0
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(0)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell.Value = "Gastos"
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Font.FontFamily, 10, FontStyle.Bold)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Value = "Datos del año: " & Ano_2
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        ' This loop uses the same CurrentRow and MoveNext pattern as the sales loop, and Aux1 is
        ' folded into Aux2 at each change of year.
        For Each Fila_2 In GastosDataGridView.Rows
            GastosDataGridView.CurrentCell = GastosDataGridView.CurrentRow.Cells.Item(1)
            On Error Resume Next
            AxMonthView1.Value = GastosDataGridView.CurrentCell.Value
            If AxMonthView1.Year <> CDbl(Ano_2) Then
                DataGridView5.Rows.Add()
                DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
                DataGridView5.CurrentCell.Value = "Total: "
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
                DataGridView5.CurrentCell.Value = Aux1
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                Aux2 = Aux2 + Aux1
                Aux1 = 0
                DataGridView5.Rows.Add()
                Ano_2 = CStr(AxMonthView1.Year)
                DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(0)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                DataGridView5.CurrentCell.Value = ""
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                DataGridView5.CurrentCell.Value = "Datos del año: " & Ano_2
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
                DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
            End If
            ' Column 6 holds the expense amount that is added to Aux1.
            GastosDataGridView.CurrentCell = GastosDataGridView.CurrentRow.Cells.Item(6)
            Aux1 = Aux1 + GastosDataGridView.CurrentCell.Value
            GastosBindingSource.MoveNext()
        Next
        ' This closes the last expense year and then writes Aux2 as the expenses grand total.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Value = "Total: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Value = Aux1
        Aux2 = Aux2 + Aux1
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Value = "Sum. Total: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Value = Aux2
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Font.FontFamily, 10, FontStyle.Bold)
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(0)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gold
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gold
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gold
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(0)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell.Value = "Relación"
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Font.FontFamily, 10, FontStyle.Bold)
        ' Gasto_grafico receives the sales grand total and Gasto_Ventas the expenses grand total.
        ' Diferencia is sales minus expenses, so 180 in sales and 200 in expenses give -20.
        Gasto_grafico = Suma1
        Gasto_Ventas = Aux2
        Diferencia = Suma1 - Aux2
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Value = "Total Ventas: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Value = Gasto_grafico
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Font.FontFamily, 10, FontStyle.Bold)
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Value = "Total Gastos: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Value = Gasto_Ventas
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Font.FontFamily, 10, FontStyle.Bold)
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(1)
        DataGridView5.CurrentCell.Value = "Diferencia: "
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells.Item(2)
        DataGridView5.CurrentCell.Value = Diferencia
        ' Red marks expenses above sales; when the two are equal the difference is 0 and is shown
        ' in green.
        If Gasto_Ventas > Gasto_grafico Then
            DataGridView5.CurrentCell.Style.ForeColor = Color.Red
        Else
            DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        End If
        ' The chart is rebuilt on each click with one area and one series, so no points from a
        ' previous run remain.
        Chart1.ChartAreas.Clear()
        Chart1.Series.Clear()
        Chart1.ChartAreas.Add("0")
        Chart1.Series.Add("Relación")
        Chart1.Series(0)("DrawingStyle") = "Cylinder"
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series(0).IsValueShownAsLabel = True
        Chart1.Series(0).Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        ' Points are added in the order Ventas, Gastos, Diferencia and reuse the same three values
        ' as the grid's summary rows.
        Chart1.Series(0).Points.Add(Gasto_grafico).AxisLabel = "Ventas"
        Chart1.Series(0).Points.Add(Gasto_Ventas).AxisLabel = "Gastos"
        Chart1.Series(0).Points.Add(Diferencia).AxisLabel = "Diferencia"
        Chart1.Series(0).LabelBackColor = Color.Aquamarine
        Chart1.Series(0).LegendToolTip = "Relación entre Ventas y Gastos"
        ' The current cell is still the Diferencia amount, which gets the same bold font as the
        ' other summary totals.
        DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Font.FontFamily, 10, FontStyle.Bold)
        ' Column 2 amounts use either a two-decimal pattern followed by the text in
        ' Form1.TextBox12 or the N2 standard format. For example, 1234.5 shows as "1,234.50 " plus
        ' that text under a culture with comma grouping.
        If Form1.UsuarFmoneda.Checked = True Then
            DataGridView5.Columns.Item(2).DefaultCellStyle.Format = "#,#0.00 " & CStr(Form1.TextBox12.Text)
            DataGridView5.Columns.Item(0).DefaultCellStyle.Format = "d"
        Else
            DataGridView5.Columns.Item(2).DefaultCellStyle.Format = "N2"
            DataGridView5.Columns.Item(0).DefaultCellStyle.Format = "d"
        End If
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)

        ' The wait cursor set before the loops is replaced by the Hand cursor, not the default
        ' one.
        Cursor = Cursors.Hand
        ' This appends a trailing blank row and steps the current cell down again, using the same
        ' add-then-move pattern as every row above.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)
    End Sub

End Class
