' Compares sales (Ventas) with expenses (Gastos) over a date range and charts the result. A preset
' picked in ComboBox1 writes the range into DateTimePicker3 and DateTimePicker4. Both binding
' sources are then filtered by that range, and the visible grid rows are summed into Label4
' (sales), Label5 (expenses) and Label7 (their difference). Button8 reruns the same filtering and
' summing for whatever range the pickers already hold. Both paths then rebuild Chart1 from the
' label texts, so the labels must be written before the chart; TextBox1 and TextBox2 carry the
' chart style and 3D choices that Button6 toggles and saves.
Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in two phases: each preset first sets the picker range, then either the range-filtered
    ''' grid sums run or, for "Todas las fechas", whole-table sums run, and the chart is rebuilt
    ''' last.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Clearing filters and sorting by ID shows every row; the totals for this case come later
        ' from DataSet.Compute, not from the grids.
        If ComboBox1.Text = "Todas las fechas" Then
            GastosBindingSource.RemoveFilter()
            GastosBindingSource.RemoveSort()
            GastosBindingSource.Sort = "IDgastos ASC"
            VentasBindingSource.RemoveFilter()
            VentasBindingSource.RemoveSort()
            VentasBindingSource.Sort = "IDventas ASC"
            ToolStripTextBox1.Text = "0,00"
            ToolStripStatusLabel6.Text = "Total seleccionado: ?"
        End If

        If ComboBox1.Text = "Lo que va de año" Then
            ' AxMonthView1 is used as a scratch date: setting Value to today and then Month and
            ' Day to 1 yields 1 January of the current year as the range start.
            AxMonthView1.Value = Today
            AxMonthView1.Month = 1
            AxMonthView1.Day = 1
            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Año pasado" Then
            AxMonthView1.Value = Today
            ' The year is decremented before Month and Day are set, giving 1 January of last year;
            ' DateTimePicker3 must be copied before the same control is moved to 31 December for
            ' the end.
            AxMonthView1.Year = AxMonthView1.Year - 1
            AxMonthView1.Month = 1
            AxMonthView1.Day = 1
            DateTimePicker3.Value = AxMonthView1.Value
            AxMonthView1.Month = 12
            AxMonthView1.Day = 31
            DateTimePicker4.Value = AxMonthView1.Value
        End If

        If ComboBox1.Text = "Dos años anteriores" Then
            ' DateAdd returns a Date that is held in a String and turned back into a Date by
            ' CDate, so the value passes through the current culture's date text; the range runs
            ' from two years before now up to today.
            Dim Dos_Anos As String = DateAdd("yyyy", -2, Now())
            AxMonthView1.Value = CDate(Dos_Anos)

            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Tres años anteriores" Then
            Dim Tres_Anos As String = DateAdd("yyyy", -3, Now())
            AxMonthView1.Value = CDate(Tres_Anos)

            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Cuatro años anteriores" Then
            Dim Cuatro_Anos As String = DateAdd("yyyy", -4, Now())
            AxMonthView1.Value = CDate(Cuatro_Anos)

            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Lo que va de mes" Then
            AxMonthView1.Value = Today
            ' Day 1 of today's month is the start; Value is reset to Today afterwards so the end
            ' is today itself.
            AxMonthView1.Day = 1
            DateTimePicker3.Value = AxMonthView1.Value
            AxMonthView1.Value = Today
            DateTimePicker4.Value = AxMonthView1.Value
        End If

        If ComboBox1.Text = "Mes pasado" Then
            Dim Mes_pasado As String = DateAdd("m", -1, Now())
            'DateSerial(año, mes, día)
            Dim d1 As Date = DateSerial(Year(Mes_pasado), Month(Mes_pasado) + 0, 1)
            ' Day 0 of the following month rolls back to the last day of last month, e.g. if
            ' Mes_pasado falls in March, DateSerial(y, 4, 0) gives 31 March; for December, month
            ' 13 rolls into the next year and day 0 still gives 31 December.
            Dim d2 As Date = DateSerial(Year(Mes_pasado), Month(Mes_pasado) + 1, 0)
            'This will display one day earlier because last date is always before first of month in next month 
            DateTimePicker3.Value = d1
            DateTimePicker4.Value = d2
        End If

        If ComboBox1.Text = "Ultimos 3 meses" Then
            ' Months back from now; the time of day carried by Now() is dropped later, because the
            ' filter formats only M/dd/yyyy.
            Dim Tres_Meses As String = DateAdd("m", -3, Now())
            AxMonthView1.Value = CDate(Tres_Meses)
            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Ultimos 6 meses" Then
            Dim Seis_Meses As String = DateAdd("m", -6, Now())
            AxMonthView1.Value = CDate(Seis_Meses)
            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Ultimos 9 meses" Then
            Dim Nueve_Meses As String = DateAdd("m", -9, Now())
            AxMonthView1.Value = CDate(Nueve_Meses)
            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Una semana anterior" Then
            ' The "ww" interval counts whole weeks, so -1 starts the range seven days before now.
            Dim Una_semana As String = DateAdd("ww", -1, Now())
            AxMonthView1.Value = CDate(Una_semana)
            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Dos semanas anteriores" Then
            Dim Dos_semana As String = DateAdd("ww", -2, Now())
            AxMonthView1.Value = CDate(Dos_semana)
            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        If ComboBox1.Text = "Tres semanas anteriores" Then
            Dim Tres_semana As String = DateAdd("ww", -3, Now())
            AxMonthView1.Value = CDate(Tres_semana)
            DateTimePicker3.Value = AxMonthView1.Value
            DateTimePicker4.Value = Today
        End If

        'Sumar columnas de DataGridView despues de un query

        If ComboBox1.Text <> "Todas las fechas" Then
            ' Both Decimal totals start at zero on every call, so each selection sums afresh.
            Dim total_gastosx As Decimal  'Importe total Gastos
            Dim total_ventasx As Decimal  'Importe total Ventas

            'Sumamos el Importe de cada Gastos
            On Error Resume Next
            ' The invariant culture and #M/dd/yyyy# literals give the date form that DataView
            ' filter expressions parse regardless of the user's locale. Both ends are inclusive,
            ' and setting Filter refreshes the bound grid, so the loop below sees only rows in
            ' range.
            GastosBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", DateTimePicker3.Value, DateTimePicker4.Value)
            For Each fila_gasto As DataGridViewRow In GastosDataGridView.Rows
                On Error Resume Next
                ' Sums column index 5 of the expenses grid; Val reads a leading number and gives 0
                ' for empty or non-numeric content, and with On Error Resume Next a row whose cell
                ' can't be read is skipped.
                total_gastosx = total_gastosx + Val(fila_gasto.Cells(5).Value)
            Next

            ' When Form1.UsuarFmoneda is checked, the currency text from Form1.TextBox12 is
            ' appended after one space; the chart code relies on that space to split the number
            ' back out.
            If Form1.UsuarFmoneda.Checked = True Then
                Label5.Text = Format(total_gastosx, "#,#0.00") + " " + Form1.TextBox12.Text
                ToolStripStatusLabel6.Text = "Total seleccionado: " + Format(total_gastosx, "#,#0.00") + " " + Form1.TextBox12.Text
            Else
                Label5.Text = Format(total_gastosx, "#,#0.00")
            End If

            On Error Resume Next
            VentasBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", DateTimePicker3.Value, DateTimePicker4.Value)
            For Each fila_venta As DataGridViewRow In VentasDataGridView.Rows
                On Error Resume Next
                ' Sales amounts are read from column index 8 of the sales grid, summed the same
                ' way as expenses.
                total_ventasx = total_ventasx + Val(fila_venta.Cells(8).Value)
            Next

            If Form1.UsuarFmoneda.Checked = True Then
                Label4.Text = Format(total_ventasx, "#,#0.00") + " " + Form1.TextBox12.Text
            Else
                Label4.Text = Format(total_ventasx, "#,#0.00")
            End If

            ' Both labels, including any currency suffix, are combined into the status bar text.
            ToolStripStatusLabel6.Text = "Total Ventas: " & Label4.Text & " - " & "Total Gastos: " & Label5.Text

            If Form1.UsuarFmoneda.Checked = True Then
                Label7.Text = Format(total_ventasx - total_gastosx, "#,#0.00") + " " + Form1.TextBox12.Text
            Else
                Label7.Text = Format(total_ventasx - total_gastosx, "#,#0.00")
            End If

            ToolStripStatusLabel4.Text = "Diferencia: " & Label7.Text

            ' Equal totals count as a loss and show red; only sales strictly above expenses show
            ' green.
            If total_ventasx > total_gastosx Then
                Label7.ForeColor = Color.Green
            Else
                Label7.ForeColor = Color.Red
            End If
        End If

        If ComboBox1.Text = "Todas las fechas" Then
            ' Compute sums Importe over the whole Ventas table, ignoring the binding source
            ' filter, and counts only rows with Importe > 0; e.g. amounts 100, -20 and 50 give
            ' 150. With no matching row it returns DBNull, replaced by 0 so Format and the
            ' subtraction below still work.
            Dim IMPORTEVENTASx = Me.AviCDatosDataSet.Tables("Ventas").Compute("Sum(Importe)", "Importe > 0")
            If IMPORTEVENTASx Is DBNull.Value Then
                IMPORTEVENTASx = 0
            End If
            If Form1.UsuarFmoneda.Checked = True Then
                Label4.Text = Format(IMPORTEVENTASx, "#,#0.00") + " " + Form1.TextBox12.Text
            Else
                Label4.Text = Format(IMPORTEVENTASx, "#,#0.00")
            End If
            ' Same whole-table sum for expenses, with the same positive-only condition and
            ' DBNull-to-zero replacement.
            Dim IMPORTEGASTOx = Me.AviCDatosDataSet.Tables("Gastos").Compute("Sum(Importe)", "Importe > 0")
            If IMPORTEGASTOx Is DBNull.Value Then
                IMPORTEGASTOx = 0
            End If
            If Form1.UsuarFmoneda.Checked = True Then
                Label5.Text = Format(IMPORTEGASTOx, "#,#0.00") + " " + Form1.TextBox12.Text
            Else
                Label5.Text = Format(IMPORTEGASTOx, "#,#0.00")
            End If
            ToolStripStatusLabel6.Text = "Total Ventas: " & Label4.Text & " - " & "Total Gastos: " & Label5.Text

            If Form1.UsuarFmoneda.Checked = True Then
                ' Both totals are Object values from Compute, so this subtraction and the CDbl
                ' comparison below are resolved at run time.
                Label7.Text = Format(IMPORTEVENTASx - IMPORTEGASTOx, "#,#0.00") + " " + Form1.TextBox12.Text
            Else
                Label7.Text = Format(IMPORTEVENTASx - IMPORTEGASTOx, "#,#0.00")
            End If

            ToolStripStatusLabel4.Text = "Diferencia: " & Label7.Text

            If CDbl(IMPORTEVENTASx) > CDbl(IMPORTEGASTOx) Then
                Label7.ForeColor = Color.Green
            Else
                Label7.ForeColor = Color.Red
            End If
        End If

        'grafico
        Chart1.ChartAreas.Clear()
        ' The chart is rebuilt from scratch on each call: one area and one series named "Relación"
        ' are added, so ChartAreas(0) and Series(0) below always refer to them.
        Chart1.Series.Clear()
        Chart1.ChartAreas.Add(0)
        Chart1.Series.Add("Relación")

        ' TextBox1 "1" selects cylinder columns and "2" a concave pie; any other value keeps the
        ' series' default chart type.
        If TextBox1.Text = "1" Then
            Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart1.Series(0)("DrawingStyle") = "Cylinder"
        End If
        If TextBox1.Text = "2" Then
            Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            Chart1.Series(0)("PieDrawingStyle") = "Concave"
        End If
        ' TextBox2 holds the 3D choice that Button6 toggles; values other than "1" or "2" leave
        ' the area's default.
        If TextBox2.Text = "1" Then
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
        End If
        If TextBox2.Text = "2" Then
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = True
        End If
        Chart1.Series(0).IsValueShownAsLabel = True
        Chart1.Series(0).Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        ' Each point converts the label's number (the text before the currency symbol) back to
        ' Double under the current culture. The order of the points is Ventas, Gastos, Diferencia.
        Chart1.Series(0).Points.Add(New Double() {Label4.Text.Split(" "c)(0)}).AxisLabel = "Ventas"
        Chart1.Series(0).Points.Add(New Double() {Label5.Text.Split(" "c)(0)}).AxisLabel = "Gastos"
        ' The difference point can be negative, taken straight from Label7.
        Chart1.Series(0).Points.Add(New Double() {Label7.Text.Split(" "c)(0)}).AxisLabel = "Diferencia"

    End Sub

    ''' <summary>
    ''' Flips TextBox2 between "1" and "2", applies the choice to the current chart area and stores
    ''' it under "tresDgraficox"; any other value does nothing. ChartAreas(0) must already exist, so
    ''' a chart has to have been built first.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click 'graficos 3D

        If TextBox2.Text = "2" Then
            TextBox2.Text = "1"
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
            SaveSetting("MyApp", "FormSettings", "tresDgraficox", TextBox2.Text)
        ElseIf TextBox2.Text = "1" Then
            TextBox2.Text = "2"
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = True
            SaveSetting("MyApp", "FormSettings", "tresDgraficox", TextBox2.Text)
        End If

    End Sub

    Private Sub CheckBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.Click

        ' The sound plays only when Form1.ActivaSonido is checked; any playback exception is
        ' caught and cleared so the setting below is still saved.
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
        ' The checked state is stored under "muestralamismafechax" on every click, whatever the
        ' sound outcome.
        SaveSetting("MyApp", "FormSettings", "muestralamismafechax", CheckBox1.Checked)

    End Sub

    ''' <summary>
    ''' Repeats the filtered summing and chart rebuild of the combo handler for the range already in
    ''' the pickers, without applying any preset. It always filters, so even after "Todas las
    ''' fechas" the totals cover only the pickers' range.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click 'grafico

        'Sumar columnas de DataGridView despues de un query

        Dim total_gastos As Decimal  'Importe total Gastos
        Dim total_ventas As Decimal  'Importe total Ventas

        'Sumamos el Importe de cada Gastos
        On Error Resume Next
        ' Same inclusive invariant-culture date filter; the grid refreshes before the loop so only
        ' rows in range are summed.
        GastosBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", DateTimePicker3.Value, DateTimePicker4.Value)
        For Each fila_gasto As DataGridViewRow In GastosDataGridView.Rows
            On Error Resume Next
            total_gastos = total_gastos + Val(fila_gasto.Cells(5).Value)
        Next

        If Form1.UsuarFmoneda.Checked = True Then
            Label5.Text = Format(total_gastos, "#,#0.00") + " " + Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = "Total seleccionado: " + Format(total_gastos, "#,#0.00") + " " + Form1.TextBox12.Text
        Else
            Label5.Text = Format(total_gastos, "#,#0.00")
        End If

        On Error Resume Next
        ' Sales use the same range as expenses, so the difference compares like periods.
        VentasBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", DateTimePicker3.Value, DateTimePicker4.Value)
        For Each fila_venta As DataGridViewRow In VentasDataGridView.Rows
            On Error Resume Next
            total_ventas = total_ventas + Val(fila_venta.Cells(8).Value)
        Next

        If Form1.UsuarFmoneda.Checked = True Then
            Label4.Text = Format(total_ventas, "#,#0.00") + " " + Form1.TextBox12.Text
        Else
            Label4.Text = Format(total_ventas, "#,#0.00")
        End If

        ToolStripStatusLabel6.Text = "Total Ventas: " & Label4.Text & " - " & "Total Gastos: " & Label5.Text

        If Form1.UsuarFmoneda.Checked = True Then
            Label7.Text = Format(total_ventas - total_gastos, "#,#0.00") + " " + Form1.TextBox12.Text
        Else
            Label7.Text = Format(total_ventas - total_gastos, "#,#0.00")
        End If

        ToolStripStatusLabel4.Text = "Diferencia: " & Label7.Text

        ' A tie shows red, as in the combo handler.
        If total_ventas > total_gastos Then
            Label7.ForeColor = Color.Green
        Else
            Label7.ForeColor = Color.Red
        End If

        'grafico
        Chart1.ChartAreas.Clear()
        Chart1.Series.Clear()
        Chart1.ChartAreas.Add(0)
        Chart1.Series.Add("Relación")

        If TextBox1.Text = "1" Then
            Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart1.Series(0)("DrawingStyle") = "Cylinder"
        End If
        If TextBox1.Text = "2" Then
            Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            Chart1.Series(0)("PieDrawingStyle") = "Concave"
        End If
        If TextBox2.Text = "1" Then
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = False
        End If
        If TextBox2.Text = "2" Then
            Chart1.ChartAreas(0).Area3DStyle.Enable3D = True
        End If
        Chart1.Series(0).IsValueShownAsLabel = True
        Chart1.Series(0).Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        ' With the currency suffix off, the whole label text is the number; with it on, the part
        ' before the first space is taken.
        Chart1.Series(0).Points.Add(New Double() {Label4.Text.Split(" "c)(0)}).AxisLabel = "Ventas"
        Chart1.Series(0).Points.Add(New Double() {Label5.Text.Split(" "c)(0)}).AxisLabel = "Gastos"
        Chart1.Series(0).Points.Add(New Double() {Label7.Text.Split(" "c)(0)}).AxisLabel = "Diferencia"

    End Sub

End Class
