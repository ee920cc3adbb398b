' Handles mouse and menu work on the sales grid, plus the date filtering shared by the expenses
' and sales tabs. Double-clicking certain sales columns opens other forms, and right-clicking
' column 7 opens a context menu whose items write a code into the selected cells of that column.
' Each menu item enables ToolStripButton21 and calls colorporsexo; that button being enabled is
' what the Closing handler checks before asking to discard changes. Mouse-up totals the selected
' cells of column 8, and the wheel moves the current row. Button1 filters the active tab's binding
' source between the two date pickers and totals one column.
Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    Private Sub VentasDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VentasDataGridView.MouseDoubleClick
        ' The current cell's column picks which form opens. The text written into a control on
        ' that form is set before Show, so it is already there when the form appears.
        If Me.VentasDataGridView.CurrentCell.ColumnIndex = 3 Then
            Clientes.Controlclientes.Text = "1"
            Clientes.Show()
            Clientes.BringToFront()
        End If
        If Me.VentasDataGridView.CurrentCell.ColumnIndex = 4 Then
            Variedades.TextBox1.Text = "7"
            Variedades.Show()
            Variedades.BringToFront()
        End If
        If Me.VentasDataGridView.CurrentCell.ColumnIndex = 1 Then
            Criadores.controlcriadores.Text = "3"
            Criadores.Show()
            Criadores.BringToFront()
        End If
    End Sub

    Private Sub VentasDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VentasDataGridView.MouseDown
        ' When the grid has a single row the handler does nothing, so no menu appears and the open
        ' lookup forms stay open.
        If Me.VentasDataGridView.RowCount = 1 Then
            Exit Sub
        End If
        Try
            ' A right click on column 7 shows the menu at the pointer. Turning AutoClose off keeps
            ' it open until a menu item or a later left click on this column closes it.
            If Me.VentasDataGridView.CurrentCell.ColumnIndex = 7 Then
                If Control.MouseButtons = Windows.Forms.MouseButtons.Right Then
                    Me.ContextMenuStrip1.Show()
                    Me.ContextMenuStrip1.Top = Control.MousePosition.Y
                    Me.ContextMenuStrip1.Left = Control.MousePosition.X

                    Me.ContextMenuStrip1.Visible = True
                    Me.ContextMenuStrip1.AutoClose = False
                End If
                If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
                    Me.ContextMenuStrip1.Close()
                End If

            End If


            ' Any left click closes the three forms opened by the double-click handler. MouseDown
            ' fires before MouseDoubleClick, so a double-click first closes them and then reopens
            ' the one for the clicked column.
            If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
                Criadores.Close()
            End If
            If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
                Clientes.Close()
            End If
            If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
                Variedades.Close()
            End If
        Catch ex As Exception
            ' Errors are discarded, for example when CurrentCell is Nothing.
            Err.Clear()
        End Try

    End Sub
    Private Sub VentasDataGridView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VentasDataGridView.MouseUp
        Try
            Dim variable As Decimal = 0
            ' Adds column 8 of every selected cell, skipping DBNull values. For example, selected
            ' cells holding 10.5 and 4 put 14.5 into the status label.
            For Each Fila As DataGridViewRow In VentasDataGridView.Rows
                If Fila.Cells(8).Value IsNot DBNull.Value Then


                    If Val(Fila.Cells(8).Selected) = True Then
                        variable = variable + Val(Fila.Cells(8).Value)
                    End If

                End If
            Next
            ToolStripStatusLabel6.Text = "Total selecc: " + Format(CStr(variable), "Currency")
        Catch ex As Exception
            Err.Clear()
        End Try



    End Sub

    Private Sub VentasDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VentasDataGridView.MouseWheel
        If e.Delta < 0 Then
            On Error Resume Next
            ' Scrolling down moves to column 0 of the next row. On Error Resume Next ignores the
            ' failed index past the last row, but the label below is still set.
            VentasDataGridView.CurrentCell = VentasDataGridView.Item(0, VentasDataGridView.CurrentCell.RowIndex + 1)
            ToolStripStatusLabel3.Text = "<<<"

            Exit Sub
        End If
        If e.Delta > 0 Then
            On Error Resume Next
            ' Scrolling up moves to the previous row. At the first row the move fails silently in
            ' the same way.
            VentasDataGridView.CurrentCell = VentasDataGridView.Item(0, VentasDataGridView.CurrentCell.RowIndex - 1)
            ToolStripStatusLabel3.Text = ">>>"

            Exit Sub
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ContextMenuStrip1.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Writes "M" into every selected cell of column 7 only; selected cells in other columns are
    ''' left untouched. It then flags unsaved changes and recolors the rows through colorporsexo.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        For Each Fila As DataGridViewRow In VentasDataGridView.Rows
            If Val(Fila.Cells(7).Selected) = True Then
                Fila.Cells(7).Value = "M"
            End If
        Next
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
        ContextMenuStrip1.Close()
        colorporsexo()
    End Sub

    ''' <summary>
    ''' Same steps as ToolStripMenuItem25_Click, with "H" as the code.
    ''' </summary>
    Private Sub ModoPantallaC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModoPantallaC.Click
        For Each Fila As DataGridViewRow In VentasDataGridView.Rows
            If Val(Fila.Cells(7).Selected) = True Then
                Fila.Cells(7).Value = "H"
            End If
        Next
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
        ContextMenuStrip1.Close()
        colorporsexo()

    End Sub

    ''' <summary>
    ''' Same steps with "I", except colorporsexo runs before the menu closes.
    ''' </summary>
    Private Sub AutoVol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoVol.Click
        For Each Fila As DataGridViewRow In VentasDataGridView.Rows
            If Val(Fila.Cells(7).Selected) = True Then
                Fila.Cells(7).Value = "I"
            End If
        Next
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
        colorporsexo()
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Clears the selected column 7 cells to an empty string, then flags changes and recolors the
    ''' rows.
    ''' </summary>
    Private Sub VacioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VacioToolStripMenuItem.Click
        For Each Fila As DataGridViewRow In VentasDataGridView.Rows
            If Val(Fila.Cells(7).Selected) = True Then
                Fila.Cells(7).Value = ""
            End If
        Next
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
        colorporsexo()
        ContextMenuStrip1.Close()
    End Sub

    Private Sub CerrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CerrarToolStripMenuItem.Click
        ContextMenuStrip1.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SelectedIndex is compared with a string through implicit conversion. Tab 0 filters the
        ' expenses and sums column 5, without the date-order check that tab 1 makes.
        If TabControl1.SelectedIndex = "0" Then
            GastosDataGridView.Columns(1).DefaultCellStyle.BackColor = Color.LightBlue
            ' On Error Resume Next stays active for the rest of the method. A rejected filter or a
            ' bad cell is skipped, and the sum and labels are still written.
            On Error Resume Next
            ' The invariant culture and the # delimiters give the M/dd/yyyy date literal that the
            ' filter syntax expects. Both bounds are inclusive.
            Me.GastosBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            ' Pase starts at zero because Decimal locals default to 0.
            Dim Pase As Decimal
            Dim rowreg As DataGridViewRow
            For Each rowreg In GastosDataGridView.Rows
                On Error Resume Next
                Pase = Pase + Val(rowreg.Cells(5).Value)
            Next

            ' When UsuarFmoneda is checked, the text of Form1.TextBox12 is appended after the
            ' amount. For example, 1234.5 shows as "1,234.50" in a culture that uses comma
            ' grouping.
            If Form1.UsuarFmoneda.Checked = True Then
                Me.ToolStripTextBox1.Text = Format(Pase, "#,#0.00") & " " & Form1.TextBox12.Text
                ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Pase, "#,#0.00") & " " & Form1.TextBox12.Text
            Else
                Me.ToolStripTextBox1.Text = Format(Pase, "#,#0.00")
                ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Pase, "#,#0.00")
            End If

        End If

        ' Tab 1 works on the sales grid and sums column 8 instead of column 5.
        If TabControl1.SelectedIndex = "1" Then

                If Form1.ActivaSonido.Checked = True Then
                    On Error Resume Next
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "Operadores" & ".wav", _
                    AudioPlayMode.Background)
                End If
            ' If the first date is later than the second, only the message is shown, and the
            ' previous filter and totals remain.
            If Me.DateTimePicker1.Value > Me.DateTimePicker2.Value Then
                MsgBox("La primera fecha <" & Format(Me.DateTimePicker1.Value, "Short Date") & "> debe ser menor o igual a la segunda <" _
                       & Format(Me.DateTimePicker2.Value, "Short Date") & ">")
            Else
                Me.VentasDataGridView.Columns(2).DefaultCellStyle.BackColor = Color.LightBlue
                On Error Resume Next
                Me.VentasBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "Fecha >= #{0:M/dd/yyyy}# AND Fecha <= #{1:M/dd/yyyy}#", Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
                Dim Pase As Decimal
                Dim rowreg As DataGridViewRow
                For Each rowreg In VentasDataGridView.Rows
                    On Error Resume Next
                    Pase = Pase + Val(rowreg.Cells(8).Value)
                Next

                If Form1.UsuarFmoneda.Checked = True Then
                    Me.ToolStripTextBox1.Text = Format(Pase, "#,#0.00") & " " & Form1.TextBox12.Text
                    ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Pase, "#,#0.00") & " " & Form1.TextBox12.Text
                Else
                    Me.ToolStripTextBox1.Text = Format(Pase, "#,#0.00")
                    ToolStripStatusLabel6.Text = "Total seleccionado: " & Format(Pase, "#,#0.00")
                End If
            End If


        End If
        ' This sound plays for every tab, so on tab 1 with sound on it is started a second time
        ' after the call above.
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "Operadores" & ".wav", _
            AudioPlayMode.Background)
        End If

    End Sub
    Private Sub Form1Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' ToolStripButton21 being enabled marks unsaved edits from the context menu. Answering No
        ' sets e.Cancel and keeps the form open.
        If ToolStripButton21.Enabled = True Then
            If MessageBox.Show("Hay cambios sin guardar deseas salir de todas formas?", "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If


    End Sub
End Class
