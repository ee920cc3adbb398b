' Event handlers for a form with two grids on TabControl1: expenses in GastosDataGridView on tab 0
' and VentasDataGridView on tab 1. The handlers cover picking a date in a popup calendar,
' filtering keystrokes, filtering rows and showing totals, print preview, and menu shortcuts.
' Panel1 holds AxMonthView1 and acts as a date popup placed beside column 1 of the expenses grid.
' Each filter handler first sets GastosBindingSource.Filter, then sums column 5 over the rows
' still shown, then marks the filtered column light blue. ToolStripButton21 and
' ToolStripStatusLabel5 record unsaved changes, and Form1's UsuarFmoneda and TextBox12 decide
' whether amounts get a currency suffix.
Imports System.Drawing.Printing

Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking a cell in column 1 opens Panel1 next to that column, with the calendar set to the
    ''' cell's date, or to today when the cell is empty. Clicking any other column hides the panel.
    ''' </summary>
    Private Sub GastosDataGridView_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles GastosDataGridView.CellMouseClick
        ' An empty grid has no cell to date.
        If GastosDataGridView.RowCount = 0 Then Exit Sub

        Try

            ' Column 1 holds dates, so a non-null value is read back with CDate.
            If GastosDataGridView.CurrentCell.ColumnIndex = 1 Then

                If GastosDataGridView.CurrentCell.Value Is System.DBNull.Value Then
                    AxMonthView1.Value = Today
                End If

                If Not GastosDataGridView.CurrentCell.Value Is System.DBNull.Value Then
                    AxMonthView1.Value = CDate(GastosDataGridView.CurrentCell.Value)
                End If
                ' The left edge is the grid's left plus the row header width plus the widths of
                ' columns 0 and 1, so the panel starts just right of the date column. With the
                ' grid at 10, headers 40 and column widths 60 and 90, it lands at 200.
                Panel1.Left = GastosDataGridView.Left + GastosDataGridView.RowHeadersWidth + GastosDataGridView.Columns(0).Width + GastosDataGridView.Columns(1).Width
                ' The mouse position is converted from screen to parent client coordinates, and
                ' the height is subtracted so the panel's bottom edge sits at the pointer.
                Panel1.Top = Panel1.Parent.PointToClient(Control.MousePosition).Y - Panel1.Height

                ' If the panel would rise above the grid, it is moved down below the column header
                ' row. For example, a grid at top 50, a panel 180 high and a click at y 100 give
                ' -80, which is replaced by 50 plus ColumnHeadersHeight.
                If Panel1.Top < GastosDataGridView.Top Then Panel1.Top = CInt(GastosDataGridView.Top + GastosDataGridView.ColumnHeadersHeight)
                ' If the panel would hang past the grid's bottom, it is pulled up so its bottom
                ' lines up with the grid's bottom.
                If Panel1.Top + Panel1.Height > GastosDataGridView.Top + GastosDataGridView.Height Then Panel1.Top = CInt(GastosDataGridView.Top + GastosDataGridView.Height - Panel1.Height)
                Panel1.Visible = True
            Else
                Panel1.Visible = False
            End If
            ' This runs for every column, so the clicked value appears both as the cell tooltip
            ' and in ToolStripStatusLabel2.
            GastosDataGridView.CurrentCell.ToolTipText = GastosDataGridView.CurrentCell.Value
            Me.ToolStripStatusLabel2.Text = GastosDataGridView.CurrentCell.Value

        Catch ex As Exception
            ' Any exception raised above is swallowed, and the click has no further effect.
            Err.Clear()
        End Try

    End Sub
    ''' <summary>
    ''' Panel1's position is worked out from column widths at click time, so resizing a column hides
    ''' the panel.
    ''' </summary>
    Private Sub GastosDataGridView_ColumnWidthChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles GastosDataGridView.ColumnWidthChanged
        If Panel1.Visible = True Then Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Runs on every current-cell change. Compute works on the Gastos DataTable itself, so the sum
    ''' covers every table row with Importe &gt; 0, whatever filter GastosBindingSource holds.
    ''' </summary>
    Private Sub GastosDataGridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GastosDataGridView.CurrentCellChanged
        Dim mysum As Object
        ' When no row matches, Compute returns DBNull instead of a number.
        mysum = AviCDatosDataSet.Tables("Gastos").Compute("Sum(Importe)", "Importe > 0")

        ' This takes effect only after Compute, so an error inside Compute still propagates, while
        ' errors in the formatting lines are skipped.
        On Error Resume Next
        ' With Form1's currency option checked, the text of Form1.TextBox12 follows the amount.
        ' The format "#,#0.00" groups thousands and keeps two decimals by the current culture, so
        ' 1234.5 becomes 1,234.50 under en-US.
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripMenuItem5.Text = Format(mysum, "#,#0.00") & " " & CStr((Form1.TextBox12.Text))
            ToolStripStatusLabel4.Text = "Importe total: " & Format(mysum, "#,#0.00") & " " & CStr((Form1.TextBox12.Text))
            Exit Sub
        Else
            ToolStripMenuItem5.Text = Format(mysum, "#,#0.00")
            ToolStripStatusLabel4.Text = "Importe total: " & Format(mysum, "#,#0.00")
        End If
    End Sub


    ''' <summary>
    ''' The grid raises this when it cannot parse or commit a cell value.
    ''' </summary>
    Private Sub GastosDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GastosDataGridView.DataError
        MessageBox.Show("Parece que el valor no es correcto, comprueba este dato ó pulsa en la tecla escape <Esc> para dar formato de 0,00", "CuniCria Error . . .", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' After the message, the cell is reset to "0", or emptied in the date column, so the grid
        ' has a value it can accept.
        If e.ColumnIndex = 1 Then
            GastosDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = System.DBNull.Value
        Else
            GastosDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "0"
        End If
    End Sub

    ''' <summary>
    ''' The grid raises this each time it shows an editor. Removing the KeyPress handler before
    ''' adding it keeps the TextBox to a single subscription, because the editor is reused across
    ''' edits. CType requires the editor to be a TextBox and raises InvalidCastException otherwise.
    ''' </summary>
    Private Sub GastosDataGridView_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles GastosDataGridView.EditingControlShowing
        Dim validar As TextBox = CType(e.Control, TextBox)
        RemoveHandler validar.KeyPress, AddressOf Me.validar_Keypress
        AddHandler validar.KeyPress, AddressOf Me.validar_Keypress
    End Sub

    ''' <summary>
    ''' Filters keys by the column of the current cell.
    ''' </summary>
    Private Sub validar_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim columna As Integer = Me.GastosDataGridView.CurrentCell.ColumnIndex
        Dim caracter As Char = e.KeyChar

        ' In column 5 a typed '.' becomes ',', a ',' passes unchanged, and any other key that is
        ' not a digit or Backspace becomes vbNullChar.
        If columna = 5 Then
            If e.KeyChar = Convert.ToChar(46) Then
                e.KeyChar = Convert.ToChar(44)
            ElseIf e.KeyChar = Convert.ToChar(44) Then
            ElseIf (((Char.IsNumber(caracter) = False) And (caracter <> ChrW(Keys.Back)))) Then

                ' Char.IsNumber also accepts Unicode digits from other scripts, so those pass as
                ' well.
                e.KeyChar = vbNullChar
            End If
        End If

        ' Column 2 takes only digits and Backspace, with no separators.
        If columna = 2 Then
            If ((Char.IsNumber(caracter) = False) And (caracter <> ChrW(Keys.Back))) Then
                e.KeyChar = vbNullChar
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking Label2 closes the date popup.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' A double-click acts on the cell the first click made current. When that cell is in column 3,
    ''' Categorias opens with its TextBox1 set to 1.
    ''' </summary>
    Private Sub GastosDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GastosDataGridView.MouseDoubleClick

        If GastosDataGridView.CurrentCell.ColumnIndex = 3 Then
            Categorias.TextBox1.Text = 1
            Categorias.Show()
            Categorias.BringToFront()

        End If
    End Sub

    ''' <summary>
    ''' Pressing the left button on the grid closes Categorias, and any error from Close is ignored.
    ''' </summary>
    Private Sub GastosDataGridView_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GastosDataGridView.MouseDown
        On Error Resume Next
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            Categorias.Close()
        End If
    End Sub

    ''' <summary>
    ''' On mouse release, totals the column 5 values of the rows whose column 5 cell is selected and
    ''' shows the total in ToolStripStatusLabel6. Selecting cells holding 10 and 2.5 gives 12.5.
    ''' </summary>
    Private Sub GastosDataGridView_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GastosDataGridView.MouseUp
        Try
            Dim total As Decimal
            total = 0

            Dim row As DataGridViewRow
            For Each row In GastosDataGridView.Rows
                ' Null amounts are skipped before the selection test.
                If row.Cells(5).Value IsNot System.DBNull.Value Then
                    If Val(row.Cells(5).Selected) = True Then total = total + Val(row.Cells(5).Value)
                End If
            Next
            ToolStripStatusLabel6.Text = "Total selecc: " & Format(CStr(total), "Currency")

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' The wheel moves the current cell one row down when Delta &lt; 0 or one row up when Delta
    ''' &gt; 0, always in column 0. From row 4, scrolling down selects row 5.
    ''' </summary>
    Private Sub GastosDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GastosDataGridView.MouseWheel
        If e.Delta < 0 Then
            On Error Resume Next
            ' At the last row the index is out of range. On Error Resume Next skips the move, the
            ' current cell stays put, and the status text is still set.
            GastosDataGridView.CurrentCell = GastosDataGridView(0, GastosDataGridView.CurrentCell.RowIndex + 1)
            Me.ToolStripStatusLabel3.Text = "<<<"
        End If
        If e.Delta > 0 Then
            On Error Resume Next
            GastosDataGridView.CurrentCell = GastosDataGridView(0, GastosDataGridView.CurrentCell.RowIndex - 1)
            Me.ToolStripStatusLabel3.Text = ">>>"
        End If
    End Sub

    ''' <summary>
    ''' Marks the data as unsaved by enabling ToolStripButton21, which DeshacerItem calls, and by
    ''' showing the status message. A sound plays when Form1.ActivaSonido is checked.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True

        If (Form1.ActivaSonido.Checked = True) Then
            On Error Resume Next
            ' A missing or unplayable sound file is ignored.
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Optionally plays a sound, then uses RunDll32 to open the Windows printers folder, minimized
    ''' with focus. Errors from either step are ignored.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If (Form1.ActivaSonido.Checked = True) Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        On Error Resume Next
        Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder", AppWinStyle.MinimizedFocus)

    End Sub

    ''' <summary>
    ''' Print preview for the active tab. Every option left unchecked hides its column, and an
    ''' unchecked ImpItemcol or ImpItemcol2 turns the alternating row colour white while the preview
    ''' is open.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        If TabControl1.SelectedIndex = "0" Then
            ' The original alternating colour is saved so the Finally block can restore it.
            Dim micolorback As Color = GastosDataGridView.AlternatingRowsDefaultCellStyle.BackColor

            If IDuItema.Checked = False Then GastosDataGridView.Columns(0).Visible = False
            If Criadms.Checked = False Then GastosDataGridView.Columns(1).Visible = False
            If Fechsemd.Checked = False Then GastosDataGridView.Columns(2).Visible = False
            If ClientduItemf.Checked = False Then GastosDataGridView.Columns(3).Visible = False
            If Varfem1g.Checked = False Then GastosDataGridView.Columns(4).Visible = False
            If AnillgenuItemh.Checked = False Then GastosDataGridView.Columns(5).Visible = False
            If Añohm1j.Checked = False Then GastosDataGridView.Columns(6).Visible = False
            If ImpItemcol.Checked = False Then GastosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.White

            Try
                ' The preview appears only when SetupThePrinting returns True.
                If SetupThePrinting() Then
                    Dim objPPV As PrintPreviewDialog = New PrintPreviewDialog
                    objPPV.Document = Me.PrintDocument1
                    Me.PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
                    objPPV.WindowState = System.Windows.Forms.FormWindowState.Maximized
                    objPPV.Icon = parejas.Icon
                    objPPV.Text = "CuniCria, vista preliminar"
                    objPPV.PrintPreviewControl.Zoom = 1.0R
                    ' ShowDialog blocks until the preview closes, and PrintDocument1_PrintPage
                    ' renders the pages while it is open.
                    objPPV.ShowDialog()
                    objPPV.Dispose()
                End If
            Finally
                ' This runs even if the preview throws. It makes every column visible, including
                ' any that were hidden before printing.
                GastosDataGridView.Columns(0).Visible = True
                GastosDataGridView.Columns(1).Visible = True
                GastosDataGridView.Columns(2).Visible = True
                GastosDataGridView.Columns(3).Visible = True
                GastosDataGridView.Columns(4).Visible = True
                GastosDataGridView.Columns(5).Visible = True
                GastosDataGridView.Columns(6).Visible = True

                If ImpItemcol.Checked = False Then GastosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = micolorback
            End Try
        End If

        If TabControl1.SelectedIndex = "1" Then
            Dim micolorback As Color = VentasDataGridView.AlternatingRowsDefaultCellStyle.BackColor
            If IDuItema2.Checked = False Then VentasDataGridView.Columns(0).Visible = False
            If Criadms2.Checked = False Then VentasDataGridView.Columns(1).Visible = False
            If Fechsemd2.Checked = False Then VentasDataGridView.Columns(2).Visible = False
            If ClientduItemf2.Checked = False Then VentasDataGridView.Columns(3).Visible = False
            If Varfem1g2.Checked = False Then VentasDataGridView.Columns(4).Visible = False
            If AnillgenuItemh2.Checked = False Then VentasDataGridView.Columns(5).Visible = False
            If Añohm1j2.Checked = False Then VentasDataGridView.Columns(6).Visible = False
            If SexjuItemk2.Checked = False Then VentasDataGridView.Columns(7).Visible = False
            If Imporkeml2.Checked = False Then VentasDataGridView.Columns(8).Visible = False
            ' Column 9 of the sales grid is always left out of the preview, whatever the menu
            ' options say.
            VentasDataGridView.Columns(9).Visible = False
            If ImpItemcol2.Checked = False Then VentasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.White

            Try
                If SetupThePrinting() Then
                    Dim objPPV As PrintPreviewDialog = New PrintPreviewDialog
                    objPPV.Document = Me.PrintDocument1
                    Me.PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
                    objPPV.WindowState = System.Windows.Forms.FormWindowState.Maximized
                    objPPV.Icon = parejas.Icon
                    objPPV.Text = "CuniCria, vista preliminar"
                    objPPV.PrintPreviewControl.Zoom = 1.0R
                    objPPV.ShowDialog()
                    objPPV.Dispose()
                End If
            Finally
                VentasDataGridView.Columns(0).Visible = True
                VentasDataGridView.Columns(1).Visible = True
                VentasDataGridView.Columns(2).Visible = True
                VentasDataGridView.Columns(3).Visible = True
                VentasDataGridView.Columns(4).Visible = True
                VentasDataGridView.Columns(5).Visible = True
                VentasDataGridView.Columns(6).Visible = True
                VentasDataGridView.Columns(7).Visible = True
                VentasDataGridView.Columns(8).Visible = True
                VentasDataGridView.Columns(9).Visible = True
                If ImpItemcol2.Checked = False Then VentasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = micolorback
            End Try
        End If

        ' Plays once the preview for either tab has closed. A failure to play is swallowed.
        If (Form1.ActivaSonido.Checked = True) Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Called once per page. While DrawDataGridView returns True, HasMorePages makes PrintDocument1
    ''' raise this event again for the next page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If (MyDataGridViewPrinter.DrawDataGridView(e.Graphics)) Then
            e.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the filter dropdown and toggles ToolStripMenuItem1. When checked, the category and
    ''' subcategory filters switch from prefix matching to an exact match limited to the
    ''' DateTimePicker1–DateTimePicker2 range.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        SexoToolStripMenuItem.ShowDropDown()

        If Not ToolStripMenuItem1.Checked Then
            ToolStripMenuItem1.Checked = True

        Else
            If ToolStripMenuItem1.Checked = True Then
                ToolStripMenuItem1.Checked = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' These menu items open the same dropdown and move focus to the box used for one filter:
    ''' category, subcategory or year.
    ''' </summary>
    Private Sub ClientesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesToolStripMenuItem1.Click
        SexoToolStripMenuItem.ShowDropDown()
        ToolStripComboBox1.Focus()
    End Sub

    Private Sub ClientesToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesToolStripMenuItem2.Click
        SexoToolStripMenuItem.ShowDropDown()
        ToolStripTextBox2.Focus()
    End Sub
    ''' <summary>
    ''' This has no Handles clause. The click on ToolStripMenuItem2 is handled by
    ''' ToolStripMenuItem2_Click_1.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SexoToolStripMenuItem.ShowDropDown()

    End Sub

    Private Sub AñoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AñoToolStripMenuItem.Click
        SexoToolStripMenuItem.ShowDropDown()
        ToolStripTextBox5.Focus()

    End Sub

    ''' <summary>
    ''' The menu items below forward to the matching toolbar handlers, so a menu click and a button
    ''' click behave the same.
    ''' </summary>
    Private Sub voRegistro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voRegistro.Click
        On Error Resume Next
        ToolStripButton3_Click(sender, e)
    End Sub

    Private Sub Guardartripm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Guardartripm.Click
        GastosBindingNavigatorSaveItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Undo runs only after a delete has enabled ToolStripButton21.
    ''' </summary>
    Private Sub DeshacerItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeshacerItem.Click
        If ToolStripButton21.Enabled = True Then
            ToolStripButton21_Click(sender, e)
        End If

    End Sub

    Private Sub Actuam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actuam.Click
        ToolStripButton1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Deletes the current record of the active tab, showing an information box instead when the
    ''' grid is empty.
    ''' </summary>
    Private Sub EliminnuIte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminnuIte.Click

        If TabControl1.SelectedIndex = "0" Then

            If GastosDataGridView.RowCount = 0 Then
                MsgBox("No hay registros para eliminar", 64)
                Exit Sub
            End If
            ' RemoveCurrent, Validate and EndEdit commit the removal to the data set only. It
            ' stays unsaved until the save handler runs, which is why the unsaved-changes markers
            ' are set next.
            GastosBindingSource.RemoveCurrent()
            Me.Validate()
            Me.GastosBindingSource.EndEdit()

            ToolStripButton21.Enabled = True
            Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            Me.ToolStripStatusLabel5.Enabled = True
        End If

        If TabControl1.SelectedIndex = "1" Then

            If VentasDataGridView.RowCount = 0 Then
                MsgBox("No hay registros para eliminar", 64)
                Exit Sub
            End If
            VentasBindingSource.RemoveCurrent()
            Me.Validate()
            Me.VentasBindingSource.EndEdit()

            ToolStripButton21.Enabled = True
            Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            Me.ToolStripStatusLabel5.Enabled = True
        End If

    End Sub

    Private Sub Imptem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Imptem.Click
        ToolStripButton4_Click(sender, e)
    End Sub

    Private Sub SalirTMenem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirTMenem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Filters expenses by category as the user types. Quotes are doubled, so O'Neil becomes
    ''' 'O''Neil' inside the filter. When unchecked, typing "Pie" builds Catergoria LIKE 'Pie%', a
    ''' prefix match.
    ''' </summary>
    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        Dim total As Decimal

        If ToolStripMenuItem1.Checked = False Then
            On Error Resume Next

            GastosBindingSource.Filter = "Catergoria LIKE '" & ToolStripComboBox1.Text.Replace("'", "''") & "%'"
        Else
            'Tenemos que filtrar las fechas, activamos el check de filtrar fechas
            If DateTimePicker1.Value > DateTimePicker2.Value Then
                MsgBox("La primera fecha <" & Format(DateTimePicker1.Value, "Short Date") & "> debe ser menor o igual a la segunda <" & Format(DateTimePicker2.Value, "Short Date") & ">")
                Exit Sub
            End If
            On Error Resume Next

            GastosBindingSource.Filter = "[Catergoria] = '" & ToolStripComboBox1.Text.Replace("'", "''") & "' and  Fecha >='" & DateTimePicker1.Value.ToShortDateString & "'" & "AND Fecha <= '" & DateTimePicker2.Value.ToShortDateString & "'"
        End If

        ' This loop runs after the filter is applied, so it sums column 5 only over the rows the
        ' filter leaves visible.
        For Each row As DataGridViewRow In GastosDataGridView.Rows
            On Error Resume Next

            total = total + Val(row.Cells(5).Value)

        Next

        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & CStr((Form1.TextBox12.Text))
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(total, "#,#0.00") & " " & CStr((Form1.TextBox12.Text))
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(total, "#,#0.00")
        End If
        ' Column 3 is tinted light blue and the other filterable columns are reset to white, which
        ' shows the category as the active filter.
        GastosDataGridView.Columns(1).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(4).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(5).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(3).DefaultCellStyle.BackColor = Color.LightBlue

    End Sub

    Private Sub ToolStripTextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.Click

    End Sub

    ''' <summary>
    ''' Works like the category filter but on SubCategoria, and tints column 4.
    ''' </summary>
    Private Sub ToolStripTextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.TextChanged
        Dim total As Decimal

        If ToolStripMenuItem1.Checked = False Then
            On Error Resume Next

            GastosBindingSource.Filter = "SubCategoria LIKE '" & ToolStripTextBox2.Text.Replace("'", "''") & "%'"
        Else
            If DateTimePicker1.Value > DateTimePicker2.Value Then
                MsgBox("La primera fecha <" & Format(DateTimePicker1.Value, "Short Date") & "> debe ser menor o igual a la segunda <" & Format(DateTimePicker2.Value, "Short Date") & ">")
                Exit Sub
            End If
            On Error Resume Next
            GastosBindingSource.Filter = "[SubCategoria] = '" & ToolStripTextBox2.Text.Replace("'", "''") & "' and  Fecha >='" & DateTimePicker1.Value.ToShortDateString & "'" & "AND Fecha <= '" & DateTimePicker2.Value.ToShortDateString & "'"
        End If

        For Each row As DataGridViewRow In GastosDataGridView.Rows
            On Error Resume Next

            total = total + Val(row.Cells(5).Value)
        Next

        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & CStr((Form1.TextBox12.Text))
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(total, "#,#0.00") & " " & CStr((Form1.TextBox12.Text))
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(total, "#,#0.00")
        End If
        GastosDataGridView.Columns(1).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(3).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(5).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(4).DefaultCellStyle.BackColor = Color.LightBlue

    End Sub

    Private Sub ToolStripComboBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Validated
    End Sub
    Private Sub ToolStripTextBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox5.Click

    End Sub

    ''' <summary>
    ''' The key is suppressed whenever soloNumeros returns True for its character code.
    ''' </summary>
    Private Sub ToolStripTextBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox5.KeyPress

        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar())))

    End Sub

    ''' <summary>
    ''' Turns a typed year into a filter from 1 January to 31 December of that year, using
    ''' AxMonthView1 to build the two dates.
    ''' </summary>
    Private Sub ToolStripTextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox5.TextChanged
        Dim total As Decimal

        On Error Resume Next

        ' Starting from today keeps the control's date valid before the year changes. Day is
        ' already 1 when the month switches to December, so 31 is applied only once December is
        ' set.
        AxMonthView1.Value = Today
        ' A non-numeric or out-of-range year raises an error that is skipped. The remaining steps
        ' then run with whatever dates the controls already hold.
        AxMonthView1.Year = ToolStripTextBox5.Text
        AxMonthView1.Month = MSComCtl2.MonthConstants.mvwJanuary
        AxMonthView1.Day = 1
        DateTimePicker1.Value = AxMonthView1.Value
        AxMonthView1.Month = MSComCtl2.MonthConstants.mvwDecember
        AxMonthView1.Day = 31
        DateTimePicker2.Value = AxMonthView1.Value
        On Error Resume Next

        ' DataView filters read #...# date literals in invariant month/day/year form, so the year
        ' 2021 gives Fecha >= #1/01/2021# AND Fecha <= #12/31/2021#.
        GastosBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", DateTimePicker1.Value, DateTimePicker2.Value)

        For Each row As DataGridViewRow In GastosDataGridView.Rows
            On Error Resume Next
            total = total + Val(row.Cells(5).Value)
        Next
        If Form1.UsuarFmoneda.Checked = True Then
            ToolStripTextBox1.Text = Format(total, "#,#0.00") & " " & CStr((Form1.TextBox12.Text))
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(total, "#,#0.00") & " " & CStr((Form1.TextBox12.Text))
        Else
            ToolStripTextBox1.Text = Format(total, "#,#0.00")
            ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(total, "#,#0.00")
        End If

        GastosDataGridView.Columns(4).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(3).DefaultCellStyle.BackColor = Color.White
        GastosDataGridView.Columns(5).DefaultCellStyle.BackColor = Color.White
        ' Column 1 is tinted to show that the year filter is active.
        GastosDataGridView.Columns(1).DefaultCellStyle.BackColor = Color.LightBlue
    End Sub

    ''' <summary>
    ''' Opens the dropdown and moves focus to ToolStripMenuItem3.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        SexoToolStripMenuItem.ShowDropDown()
        ToolStripMenuItem3.Focus()

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

    End Sub

    ''' <summary>
    ''' A '.' becomes ',' and a ',' passes unchanged. Every other key goes through soloNumeros,
    ''' which decides whether it is suppressed.
    ''' </summary>
    Private Sub ToolStripMenuItem3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripMenuItem3.KeyPress
        If e.KeyChar = Convert.ToChar(46) Then
            e.KeyChar = Convert.ToChar(44)
        ElseIf e.KeyChar = Convert.ToChar(44) Then
        Else
            e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar())))
        End If

    End Sub


End Class
