' Partial form code that filters, totals and edits a sales grid bound to VentasBindingSource, and
' sets up a chart when the form is first shown. Menu and text handlers build a
' BindingSource.Filter expression from Sexo, Criador, Cliente, Variedad or Año. The checked state
' of ToolStripMenuItem1asd decides whether a name filter is a prefix match or an exact match
' within the DateTimePicker1–DateTimePicker2 range. After each filter, the handler sums cell 8 of
' the visible rows, shows the sum with Form1's currency text when Form1.UsuarFmoneda is checked,
' and calls colorporsexo. Date cells (column 2) are edited through AxMonthView2 inside Panel2, and
' key presses in columns 8 and 6 are screened. Any edit enables ToolStripButton21 and shows the
' unsaved-changes notice.
Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    Private Sub gastos_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        '-------------------PARA VER LOS COLORES DE H Y M ------------------------------
        colorporsexo()
        ' The chart is restyled only when the third tab (index 2) is selected; the string "2" is
        ' converted to a number for the comparison. TextBox1 "1" gives cylinder columns and "2" a
        ' concave pie; TextBox2 "1" or "2" turns 3D off or on. Any other text leaves that setting
        ' unchanged, and Button8_Click then runs with the same sender and arguments.
        If TabControl1.SelectedIndex = ("2") Then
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
            Button8_Click(sender, e)
        End If
    End Sub
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ToolStripButton4_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
    End Sub
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        ToolStripButton4_Click(sender, e)
    End Sub
    Private Sub Impremx2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Impremx2.Click
        ' Reopening the ToolStripButton2axs drop-down keeps the list visible after this click so
        ' more items can be set.
        ToolStripButton2axs.ShowDropDown()
        ' Impremx2 and ImpriItem2 act as an either/or pair: clicking one flips its own check and
        ' gives the other the opposite state, so exactly one ends up checked.
        If Impremx2.Checked = True Then
            Impremx2.Checked = False
            ImpriItem2.Checked = True
        ElseIf Impremx2.Checked = False Then
            Impremx2.Checked = True
            ImpriItem2.Checked = False
        End If
    End Sub
    Private Sub ImpriItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpriItem2.Click
        ToolStripButton2axs.ShowDropDown()
        If ImpriItem2.Checked = True Then
            ImpriItem2.Checked = False
            Impremx2.Checked = True
        ElseIf ImpriItem2.Checked = False Then
            ImpriItem2.Checked = True
            Impremx2.Checked = False
        End If
    End Sub
    Private Sub ImpItemcol2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpItemcol2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ToolStripButton2axs.ShowDropDown()
        ' SaveSetting stores the typed title under the application's registry settings, keyed
        ' "tituloventasx", so it persists between runs.
        SaveSetting("MyApp", "FormSettings", "tituloventasx", ToolStripTextBox2xs.Text)
    End Sub
    Private Sub SeleItemz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleItemz2.Click
        ToolStripButton2axs.ShowDropDown()
        ' Checks all nine column items at once; the individual items below only reopen the
        ' drop-down and leave their check as it is.
        IDuItema2.Checked = True
        Criadms2.Checked = True
        Fechsemd2.Checked = True
        ClientduItemf2.Checked = True
        Varfem1g2.Checked = True
        AnillgenuItemh2.Checked = True
        Añohm1j2.Checked = True
        SexjuItemk2.Checked = True
        Imporkeml2.Checked = True
    End Sub
    Private Sub IDuItema2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDuItema2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub Criadms2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Criadms2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub Fechsemd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fechsemd2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub ClientduItemf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientduItemf2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub Varfem1g2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Varfem1g2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub AnillgenuItemh2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnillgenuItemh2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub Añohm1j2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Añohm1j2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub SexjuItemk2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SexjuItemk2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub Imporkeml2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Imporkeml2.Click
        ToolStripButton2axs.ShowDropDown()

    End Sub
    Private Sub ToolStripMenuItem1asd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem1asd.Click
        SexoToolStripMenuItemasd.ShowDropDown()

        ' This check is the mode switch read by the Criador, Cliente and Variedad text handlers:
        ' unchecked means prefix matching, checked means exact match limited to the picked date
        ' range.
        If Me.ToolStripMenuItem1asd.Checked = False Then
            ToolStripMenuItem1asd.Checked = True
        ElseIf Me.ToolStripMenuItem1asd.Checked = True Then
            ToolStripMenuItem1asd.Checked = False
        End If

    End Sub
    Private Sub ToolStripMenuItem4asd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem4asd.Click
        SexoToolStripMenuItemasd.ShowDropDown()
        ' Only rows whose Sexo is exactly 'M' stay visible, replacing any earlier filter.
        VentasBindingSource.Filter = "Sexo='M'"
        '------------para calcular el importe total de las ya filtradas en el datagrid--------
        Dim total As Double
        ' The total is built from the rows the grid shows after the filter, reading the ninth cell
        ' (index 8) of each through Val. On Error Resume Next skips a row whose read or addition
        ' fails, so that row adds nothing.
        For Each row As DataGridViewRow In VentasDataGridView.Rows
            'acumula las cantidades
            On Error Resume Next
            total += Val(row.Cells(8).Value)
        Next
        'escribe el total separador de miles y 2 decimales
        If Form1.UsuarFmoneda.Checked = True Then
            ' "#,#0.00" gives thousands separators and two decimals in the current culture; for
            ' example 1234.5 becomes 1,234.50 under an English culture, then a space and
            ' Form1.TextBox12's text when the currency option is checked.
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00")
        End If
        colorporsexo()
    End Sub
    Private Sub ToolStripMenuItem3asd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem3asd.Click
        SexoToolStripMenuItemasd.ShowDropDown()
        ' Same as the 'M' handler but keeps only rows whose Sexo is 'H', then recomputes the
        ' selected total the same way.
        VentasBindingSource.Filter = "Sexo='H'"
        '------------para calcular el importe total de las ya filtradas en el datagrid--------
        Dim total As Double
        For Each row As DataGridViewRow In VentasDataGridView.Rows
            On Error Resume Next
            total += Val(row.Cells(8).Value)
        Next
        'escribe el total separador de miles y 2 decimales
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00")
        End If
        colorporsexo()
    End Sub
    Private Sub ToolStripComboBox1asd_TextChanged(sender As Object, e As EventArgs) Handles ToolStripComboBox1asd.TextChanged
        If ToolStripMenuItem1asd.Checked = False Then
            On Error Resume Next
            ' A quote in the typed text is doubled so the expression stays valid and the quote is
            ' matched literally.
            VentasBindingSource.Filter = "Criador like '" & ToolStripComboBox1asd.Text.Replace("'", "''") & "%'"
        Else

            ' A reversed range shows a message and leaves before the filter or the totals change,
            ' so the previous filter and totals stay on screen.
            If DateTimePicker1.Value > DateTimePicker2.Value Then
                MsgBox("La primera fecha <" & Format(DateTimePicker1.Value, "Short Date") & "> debe ser menor o igual a la segunda <" & Format(DateTimePicker2.Value, "Short Date") & ">")
                Exit Sub
            End If
            On Error Resume Next
            ' In date mode the Criador must equal the typed text exactly and Fecha must lie
            ' between both pickers inclusive; the dates are written as short-date strings, which
            ' the filter expression converts to the Fecha column's type.
            VentasBindingSource.Filter = "[Criador] = '" & ToolStripComboBox1asd.Text.Replace("'", "''") & "' and  Fecha >='" & DateTimePicker1.Value.ToShortDateString & "'AND Fecha <= '" & DateTimePicker2.Value.ToShortDateString & "'"

        End If

        '------------para calcular el importe total de las ya filtradas en el datagrid--------
        Dim total As Double
        For Each row As DataGridViewRow In VentasDataGridView.Rows
            On Error Resume Next
            total += Val(row.Cells(8).Value)
        Next
        'escribe el total separador de miles y 2 decimales
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00")
        End If
        colorporsexo()
    End Sub
    Private Sub ToolStripComboBox2asd_Click(sender As Object, e As EventArgs) Handles ToolStripComboBox2asd.Click
    End Sub
    Private Sub VariedadToolStripMenuItemasd_Click(sender As Object, e As EventArgs) Handles VariedadToolStripMenuItemasd.Click
        ' The value "8" is written into Variedades before Show so it is already in place when that
        ' form appears; BringToFront raises the form if it was already open.
        Variedades.TextBox1.Text = ("8")

        Variedades.Show()
        Variedades.BringToFront()
    End Sub
    Private Sub ToolStripTextBox5asd_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox5asd.TextChanged
        On Error Resume Next
        ' Año is filtered as a text prefix, so typing "20" keeps every year beginning with 20;
        ' this handler ignores the date-mode switch.
        VentasBindingSource.Filter = "Año LIKE '" & ToolStripTextBox5asd.Text.Replace("'", "''") & "%'"
        '------------para calcular el importe total de las ya filtradas en el datagrid--------
        Dim total As Double
        For Each row As DataGridViewRow In VentasDataGridView.Rows
            On Error Resume Next
            total += Val(row.Cells(8).Value)
        Next
        'escribe el total separador de miles y 2 decimales
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00")
        End If
        colorporsexo()
    End Sub
    Private Sub ActualizarToolStripMenuItem1asd_Click(sender As Object, e As EventArgs) Handles ActualizarToolStripMenuItem1asd.Click
        ' Clears filter and sort, then shows "0,00" and "?" because the selected total is not
        ' recomputed here; the grid is re-sorted by IDventas ascending.
        VentasBindingSource.RemoveFilter()
        VentasBindingSource.RemoveSort()
        ToolStripTextBox1.Text = ("0,00")
        ToolStripStatusLabel6.Text = "Total seleccionado: ?"
        VentasBindingSource.Sort = "IDventas ASC"
        colorporsexo()
    End Sub
    Private Sub ToolStripComboBox2asd_TextChanged(sender As Object, e As EventArgs) Handles ToolStripComboBox2asd.TextChanged
        If ToolStripMenuItem1asd.Checked = False Then
            On Error Resume Next
            ' Prefix match on Cliente, built like the Criador filter.
            VentasBindingSource.Filter = "Cliente like '" & ToolStripComboBox2asd.Text.Replace("'", "''") & "%'"
        Else

            If DateTimePicker1.Value > DateTimePicker2.Value Then
                MsgBox("La primera fecha <" & Format(DateTimePicker1.Value, "Short Date") & "> debe ser menor o igual a la segunda <" & Format(DateTimePicker2.Value, "Short Date") & ">")
                Exit Sub
            End If
            On Error Resume Next
            ' Exact Cliente within the date range, built like the Criador date filter.
            VentasBindingSource.Filter = "[Cliente] = '" & ToolStripComboBox2asd.Text.Replace("'", "''") & "' and  Fecha >='" & DateTimePicker1.Value.ToShortDateString & "'AND Fecha <= '" & DateTimePicker2.Value.ToShortDateString & "'"

        End If

        'totalizador de la cuenta 
        '---------para calcular el importe total de las ya filtradas en el datagrid--------
        Dim total As Double
        For Each row As DataGridViewRow In VentasDataGridView.Rows
            On Error Resume Next
            total += Val(row.Cells(8).Value)
        Next
        'escribe el total separador de miles y 2 decimales
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00")
        End If
        colorporsexo()
    End Sub
    Private Sub ToolStripTextBox3asd_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox3asd.Click
    End Sub
    Private Sub ToolStripTextBox3asd_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox3asd.TextChanged
        If ToolStripMenuItem1asd.Checked = False Then
            On Error Resume Next
            ' Prefix match on Variedad; the date-mode branch below follows the same pattern as for
            ' Criador and Cliente.
            VentasBindingSource.Filter = "Variedad LIKE '" & ToolStripTextBox3asd.Text.Replace("'", "''") & "%'"
        Else

            If DateTimePicker1.Value > DateTimePicker2.Value Then
                MsgBox("La primera fecha <" & Format(DateTimePicker1.Value, "Short Date") & "> debe ser menor o igual a la segunda <" & Format(DateTimePicker2.Value, "Short Date") & ">")
                Exit Sub
            End If
            On Error Resume Next
            VentasBindingSource.Filter = "[Variedad] = '" & ToolStripTextBox3asd.Text.Replace("'", "''") & "' and  Fecha >='" & DateTimePicker1.Value.ToShortDateString & "'AND Fecha <= '" & DateTimePicker2.Value.ToShortDateString & "'"

        End If

        'totalizador de la cuenta 
        '---------para calcular el importe total de las ya filtradas en el datagrid--------
        Dim total As Double
        For Each row As DataGridViewRow In VentasDataGridView.Rows
            On Error Resume Next
            total += Val(row.Cells(8).Value)
        Next
        'escribe el total separador de miles y 2 decimales
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = ("Total seleccionado: ") & Format(total, "#,#0.00")
        End If
        colorporsexo()
    End Sub
    Private Sub ToolStripTextBox5asd_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox5asd.Click
    End Sub
    Private Sub ToolStripMenuItem24_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem24.Click
        ' Clientes receives the text "3" before it is shown, in the same way Variedades receives
        ' "8".
        Clientes.Controlclientes.Text = ("3")

        Clientes.Show()
        Clientes.BringToFront()
    End Sub
    Private Sub ClientesToolStripMenuItem1asd_Click(sender As Object, e As EventArgs) Handles ClientesToolStripMenuItem1asd.Click
        ' Criadores receives the text "5" before it is shown.
        Criadores.controlcriadores.Text = ("5")

        Criadores.Show()
        Criadores.BringToFront()
    End Sub
    Private Sub ToolStripStatusLabel5_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel5.Click
    End Sub
    Private Sub VentasDataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles VentasDataGridView.CellBeginEdit
        ' Starting any cell edit enables ToolStripButton21 and shows the unsaved-changes notice in
        ' ToolStripStatusLabel5.
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Text = ("Hay cambios sin guardar")
        ToolStripStatusLabel5.Enabled = True
    End Sub
    Private Sub VentasDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles VentasDataGridView.CellContentClick
    End Sub
    Private Sub VentasDataGridView_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles VentasDataGridView.CellMouseClick
        ' An empty grid is skipped entirely.
        If VentasDataGridView.RowCount = 0 Then Exit Sub
        Try
            ' Column 2 holds dates, so clicking it opens the month picker preset to the cell's
            ' date, or to today when the cell is empty.
            If VentasDataGridView.CurrentCell.ColumnIndex = 2 Then
                If VentasDataGridView.CurrentCell.Value Is DBNull.Value Then AxMonthView2.Value = Today
                If VentasDataGridView.CurrentCell.Value IsNot DBNull.Value Then
                    AxMonthView2.Value = VentasDataGridView.CurrentCell.Value
                End If
                ' The panel's left edge sits just right of column 2: with a row header 40 wide and
                ' columns of 50, 80 and 90, Left is the grid's Left plus 260.
                Panel2.Left = VentasDataGridView.Left + VentasDataGridView.RowHeadersWidth + VentasDataGridView.Columns(0).Width + VentasDataGridView.Columns(1).Width + VentasDataGridView.Columns(2).Width
                ' The screen mouse position is converted to the panel parent's coordinates and the
                ' panel is raised so its bottom edge is at the pointer.
                Panel2.Top = Panel2.Parent.PointToClient(Windows.Forms.Control.MousePosition).Y - Panel2.Height
                ' Two clamps keep the panel inside the grid: first below the column headers, then
                ' above the grid's bottom. With grid Top 100, Height 300, header 25, panel Height
                ' 150 and pointer Y 180, Top is first 30, becomes 125, and 275 stays under 400.
                ' The bottom clamp runs last, so it wins when the panel is taller than the grid.
                If Panel2.Top < VentasDataGridView.Top Then
                    Panel2.Top = VentasDataGridView.Top + VentasDataGridView.ColumnHeadersHeight
                End If
                If Panel2.Top + Panel2.Height > VentasDataGridView.Top + VentasDataGridView.Height Then
                    Panel2.Top = VentasDataGridView.Top + VentasDataGridView.Height - Panel2.Height
                End If
                Panel2.Visible = True
            Else
                Panel2.Visible = False
            End If
            ' Any error in this block, including a value that cannot become text, is discarded by
            ' the Catch, so a click never raises.
            VentasDataGridView.CurrentCell.ToolTipText = VentasDataGridView.CurrentCell.Value
            ToolStripStatusLabel2.Text = VentasDataGridView.CurrentCell.Value
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub AxMonthView2_DateClick(sender As Object, e As AxMSComCtl2.DMonthViewEvents_DateClickEvent) Handles AxMonthView2.DateClick
        On Error Resume Next
        ' A date set from code does not raise CellBeginEdit, so the unsaved-changes flags are set
        ' here by hand; with On Error Resume Next the panel still closes if the write fails.
        VentasDataGridView.CurrentCell.Value = AxMonthView2.Value
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Text = ("Hay cambios sin guardar")
        ToolStripStatusLabel5.Enabled = True
        Panel2.Visible = False
    End Sub
    Private Sub AxMonthView2_MouseMoveEvent(sender As Object, e As AxMSComCtl2.DMonthViewEvents_MouseMoveEvent) Handles AxMonthView2.MouseMoveEvent
        ' This sets the cursor of the whole form, not of the month view.
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Label1 closes the date panel without writing a date; the sound plays in the background
        ' only when enabled in Form1, and a playback error is ignored.
        Panel2.Visible = False
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
        End If
    End Sub
    Private Sub VentasDataGridView_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles VentasDataGridView.ColumnHeaderMouseClick
        ' A header click re-sorts the grid, so colorporsexo is run again on the reordered rows.
        colorporsexo()
    End Sub
    Private Sub VentasDataGridView_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles VentasDataGridView.ColumnWidthChanged
        ' The panel's position was computed from column widths at click time, so it is hidden once
        ' any width changes.
        If Panel2.Visible = True Then
            Panel2.Visible = False
        End If
    End Sub
    Private Sub VentasDataGridView_CurrentCellChanged(sender As Object, e As EventArgs) Handles VentasDataGridView.CurrentCellChanged
        ' Unlike the selected total, this sums Importe over the whole Ventas table, ignoring the
        ' grid filter, and counts only positive values: amounts 100, -20 and 50 give 150.
        Dim total As Object = AviCDatosDataSet.Tables("Ventas").Compute("Sum(Importe)", "Importe > 0")
        On Error Resume Next
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripMenuItem5.Text = Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
            ToolStripStatusLabel4.Text = ("Importe total: ") & Format(total, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            ToolStripMenuItem5.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel4.Text = ("Importe total: ") & Format(total, "#,#0.00")
        End If
    End Sub
    Private Sub VentasDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles VentasDataGridView.DataError
        ' A message appears for each rejected value before the cell is reset below.
        Dim msj As String = "Parece que el valor no es correcto, comprueba este dato ó pulsa en la tecla escape <Esc> para dar formato de 0,00"
        MessageBox.Show(msj, "CuniCria Error . . .", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' After a rejected value the failing cell is set to "0", or emptied in the date column, so
        ' the row can be left without retyping.
        If e.ColumnIndex = 2 Then
            VentasDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = System.DBNull.Value
        Else
            VentasDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "0"
        End If
    End Sub
    Private Sub VentasDataGridView_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles VentasDataGridView.EditingControlShowing
        ' The grid reuses its editing control, so the handler is removed before being added to
        ' keep one attachment per control; removing one that is not attached does nothing.
        Dim Val As TextBox = Nothing
        Val = e.Control
        RemoveHandler Val.KeyPress, AddressOf validarventa_Keypress
        AddHandler Val.KeyPress, AddressOf validarventa_Keypress
    End Sub
    Private Sub validarventa_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' The handler is attached to the shared editing control, so it checks which column is
        ' being edited on every key.
        Dim columna As Integer = VentasDataGridView.CurrentCell.ColumnIndex
        Dim keychar As Char = e.KeyChar
        ' In column 8 a period becomes a comma, so "12.5" is entered as "12,5"; a comma passes
        ' unchanged. Any other key that is not a digit or Backspace is replaced by character 0,
        ' which the text box does not insert.
        If columna = 8 Then
            If e.KeyChar = Convert.ToChar(46) Then
                e.KeyChar = Convert.ToChar(44)
            ElseIf e.KeyChar = Convert.ToChar(44) Then
            ElseIf Not Char.IsNumber(keychar) And Not (keychar = Chr(Keys.Back)) Then
                e.KeyChar = ChrW(0)
            End If
        End If
        ' Column 6 accepts only digits and Backspace; the period and comma are rejected here too.
        If columna = 6 Then
            If Not Char.IsNumber(keychar) And Not (keychar = Chr(Keys.Back)) Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub
End Class
