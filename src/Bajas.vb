' Edits the Nodrizas table in a grid with text boxes for the current row, and saves, reloads,
' filters, deletes and adds its rows through NodrizasBindingSource and NodrizasTableAdapter. The
' enabled state of ToolStripButton21 is the form's unsaved-changes flag: keystrokes, menu picks
' and grid edits turn it on, and only a successful save or a reload turns it off. The closing
' handler and the new-record command both read that flag first. Label7.Text holds the picture
' mode, either "Imagen" or "Genotipo", and decides where PictureBox1 loads from; the mode is kept
' in the user settings between sessions. Other forms (Form1, Calendario, Variedades, genotipos,
' visorsolo) are used through their default instances, and some are given a code in a text box
' before they are shown.
Imports System.ComponentModel

Public Class Bajas

    ''' <summary>
    ''' Loads the table before the form is first painted, so the grid opens with data. It also
    ''' copies the main form's alternating row colour so both grids look the same.
    ''' </summary>
    Private Sub Bajas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.NodrizasTableAdapter.Fill(Me.AviCDatosDataSet.Nodrizas)
        NodrizasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor
        ' From here on, errors are ignored for the rest of the handler. A missing cursor file or a
        ' settings read that fails does not stop the form from opening.
        On Error Resume Next
        PictureBox1.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
        ' GetSetting falls back to the designer text of Label7 when no mode has been saved yet.
        ' Bajas_Shown reads this value to decide which image to load.
        Me.Label7.Text = GetSetting("MyApp", "FormSettings", "imagengenoti", Label7.Text)
    End Sub

    ''' <summary>
    ''' The prompt appears only while the unsaved-changes flag is on. Answering No cancels the
    ''' close. Answering Yes closes the form, and nothing is written to the database.
    ''' </summary>
    Private Sub BajasClosing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If ToolStripButton21.Enabled = True Then
            If MessageBox.Show("Hay cambios sin guardar deseas salir de todas formas?", "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.No Then e.Cancel = True
        End If
    End Sub

    Private Sub NodrizasBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.NodrizasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)
    End Sub

    ''' <summary>
    ''' Adds a record and writes it to the database at once. The guard is needed because Update
    ''' writes every pending change in the table, not only the new row; with other edits pending
    ''' they would be committed without a save.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If ToolStripButton21.Enabled = True Then
                MsgBox("Guardar o cancelar los cambios realizados antes de ejecutar este comando", MsgBoxStyle.Information, "CuniCria")
            Else
                ToolStripButton21.Enabled = False
                ' The filter and sort are cleared first, so the new row is not hidden by a filter
                ' and MoveLast lands on it rather than on a sorted position.
                NodrizasBindingSource.RemoveFilter()
                NodrizasBindingSource.RemoveSort()
                NodrizasBindingSource.AddNew() : NodrizasBindingSource.MoveLast()
                Me.Validate()
                Me.NodrizasBindingSource.EndEdit()
                ' EndEdit commits the new row to the DataTable, and Update inserts it. Fill then
                ' reloads the table so that values the database sets on insert appear in the grid.
                ' Fill resets the position, so MoveLast runs again afterwards.
                NodrizasTableAdapter.Update(AviCDatosDataSet.Nodrizas)
                NodrizasTableAdapter.Fill(AviCDatosDataSet.Nodrizas)
                NodrizasDataGridView.RefreshEdit()
                NodrizasBindingSource.MoveLast()
            End If
        Catch ex As Exception
            ' The message joins the error text and number with no separator. Style 16 is the
            ' critical icon. The same pattern is used by the other error handlers in this form.
            MsgBox(Err.Description & Err.Number, 16, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Saves this form's changes, then makes the main form's own copy of the Nodrizas table match
    ''' the database.
    ''' </summary>
    Private Sub GastosBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles GastosBindingNavigatorSaveItem.Click
        Try
            ' The flag is cleared only after saving. If the update throws, the error is shown and
            ' the form still reports pending changes.
            Me.Validate()
            Me.NodrizasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

            Me.Validate()
            ' Form1 has its own dataset. Its pending edits are written first, then Fill reloads
            ' it, so the rows saved above also appear on the main form.
            Form1.NodrizasBindingSource.EndEdit()
            Form1.NodrizasTableAdapter.Update(Form1.AviCDatosDataSet.Nodrizas)
            Form1.NodrizasTableAdapter.Fill(Form1.AviCDatosDataSet.Nodrizas)
            ToolStripButton21.Enabled = False
            ToolStripStatusLabel5.Text = "Sin cambios"
            ToolStripStatusLabel5.Enabled = False
            ' The save sound plays only when sound is enabled on the main form. Background mode
            ' lets the handler return without waiting for playback to end.
            If Form1.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, 16, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Discards unsaved changes by reloading the table from the database.
    ''' </summary>
    Private Sub ToolStripButton21_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton21.Click
        Try
            ' The position is remembered as a row index, not an ID. After the reload the same
            ' position is reselected, which may now hold a different record. With no current row
            ' the first row is reselected. A shorter table ends in the Catch.
            Dim strFila As String = If(NodrizasDataGridView.CurrentRow Is Nothing, 0, NodrizasDataGridView.CurrentRow.Index)
            ' The reload replaces the in-memory rows, including edits that were never saved. The
            ' flag and the status label are reset only after Fill succeeds, so a failed reload
            ' leaves them showing pending changes.
            Me.NodrizasTableAdapter.Fill(Me.AviCDatosDataSet.Nodrizas)
            ToolStripButton21.Enabled = False
            ToolStripStatusLabel5.Text = "Sin cambios"
            ToolStripStatusLabel5.Enabled = False
            ' strFila is the row index held as text, and it converts back to a number here. For
            ' example, current row 3 becomes "3" and then Rows(3).
            NodrizasDataGridView.Rows(strFila).Selected = True
            NodrizasDataGridView.CurrentCell = NodrizasDataGridView.Rows(strFila).Cells(0)
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, 16, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Resets the grid view: no filter or sort, column widths set from the form width, columns in
    ''' their designer order, data reloaded, then sorted by IDnodrizas.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        NodrizasBindingSource.RemoveFilter()
        NodrizasBindingSource.RemoveSort()
        ' Widths are fractions of the form width, rounded to whole pixels. For a form 1000 pixels
        ' wide: 50, 111, 154, 143, 167 and 250. Column 6 gets its display position below but keeps
        ' its own width.
        NodrizasDataGridView.Columns(0).Width = Me.Width / 20
        NodrizasDataGridView.Columns(1).Width = Me.Width / 9
        NodrizasDataGridView.Columns(2).Width = Me.Width / 6.5
        NodrizasDataGridView.Columns(3).Width = Me.Width / 7
        NodrizasDataGridView.Columns(4).Width = Me.Width / 6
        NodrizasDataGridView.Columns(5).Width = Me.Width / 4
        NodrizasDataGridView.Columns(0).DisplayIndex = 0
        NodrizasDataGridView.Columns(1).DisplayIndex = 1
        NodrizasDataGridView.Columns(2).DisplayIndex = 2
        NodrizasDataGridView.Columns(3).DisplayIndex = 3
        NodrizasDataGridView.Columns(4).DisplayIndex = 4
        NodrizasDataGridView.Columns(5).DisplayIndex = 5
        NodrizasDataGridView.Columns(6).DisplayIndex = 6
        ' Fill reloads from the database, so any rows changed but not saved are replaced by their
        ' stored values.
        NodrizasTableAdapter.Fill(AviCDatosDataSet.Nodrizas)
        NodrizasBindingSource.Sort = "IDnodrizas ASC"
        If Form1.ActivaSonido.Checked = True Then
            ' Once reached, On Error stays active for the rest of the handler. It only covers the
            ' sound, so a missing wave file is ignored.
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the current record in memory only. RemoveCurrent marks the row as deleted, and the
    ''' database row goes away on the next save. The flag is turned on so the change is not lost
    ''' without warning.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        If NodrizasDataGridView.RowCount = 0 Then MsgBox("No hay registros para eliminar", MsgBoxStyle.Information) : Exit Sub
        Try
            NodrizasBindingSource.RemoveCurrent()
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            If Form1.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, 16, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Any cell entering edit mode turns the flag on, even if the value ends up unchanged.
    ''' </summary>
    Private Sub NodrizasDataGridView_CellBeginEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles NodrizasDataGridView.CellBeginEdit
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub NodrizasDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles NodrizasDataGridView.CellContentClick
    End Sub

    ''' <summary>
    ''' Shows the clicked cell's value in the status bar. If the current cell or its value is
    ''' Nothing, ToString fails and the label keeps its previous text.
    ''' </summary>
    Private Sub NodrizasDataGridView_CellMouseClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles NodrizasDataGridView.CellMouseClick
        On Error Resume Next
        ToolStripStatusLabel1.Text = NodrizasDataGridView.CurrentCell.Value.ToString

    End Sub

    ''' <summary>
    ''' Double-clicking a cell in column 1 opens the calendar form at the mouse position, preset to
    ''' the cell's date. Other columns do nothing.
    ''' </summary>
    Private Sub NodrizasDataGridView_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NodrizasDataGridView.MouseDoubleClick
        If NodrizasDataGridView.RowCount = 0 Then Exit Sub
        If NodrizasDataGridView.CurrentCell.ColumnIndex = 1 Then
            ' A DBNull cell gives an empty string here, so an empty date opens the calendar on
            ' today.
            If NodrizasDataGridView.CurrentRow.Cells(1).Value.ToString = "" Then
                Calendario.AxMonthView1.Value = Today()
            Else
                ' If the cell value cannot be assigned to the month view, the calendar keeps its
                ' previous value, and the form is still positioned and shown.
                On Error Resume Next
                Calendario.AxMonthView1.Value = NodrizasDataGridView.CurrentRow.Cells(1).Value
            End If
            Calendario.Top = MousePosition.Y
            Calendario.Left = MousePosition.X
            Calendario.Show()
            Calendario.BringToFront()
            ' Calendario reads this code to tell which caller opened it. The Fecha2TextBox handler
            ' passes "18" instead.
            Calendario.controlfechacalendario.Text = "7"
        End If
    End Sub

    ''' <summary>
    ''' A right press opens a picker for the current cell: the calendar for column 1, as the
    ''' double-click does, and Variedades with code "9" for column 4. Control.MouseButtons reads the
    ''' live button state, not the event argument.
    ''' </summary>
    Private Sub NodrizasDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles NodrizasDataGridView.MouseDown
        If NodrizasDataGridView.RowCount = 0 Then Exit Sub
        If NodrizasDataGridView.CurrentCell.ColumnIndex = 1 Then
            If Control.MouseButtons = MouseButtons.Right Then
                If NodrizasDataGridView.CurrentRow.Cells(1).Value.ToString = "" Then
                    Calendario.AxMonthView1.Value = Today()
                Else
                    ' This On Error stays in force for the rest of the handler, including the
                    ' column 4 block below.
                    On Error Resume Next
                    Calendario.AxMonthView1.Value = NodrizasDataGridView.CurrentRow.Cells(1).Value
                End If
                Calendario.Top = MousePosition.Y
                Calendario.Left = MousePosition.X
                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "7"
            End If
        End If
        If NodrizasDataGridView.RowCount = 0 Then Exit Sub
        If NodrizasDataGridView.CurrentCell.ColumnIndex = 4 Then
            If Control.MouseButtons = MouseButtons.Right Then
                Variedades.TextBox1.Text = "9"
                Variedades.Show()
                Variedades.BringToFront()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The wheel moves one record per event instead of scrolling the grid. Only the sign of Delta
    ''' is used, so a Delta of -240 still moves a single record forward.
    ''' </summary>
    Private Sub NodrizasDataGridView_MouseWheel(sender As Object, e As MouseEventArgs) Handles NodrizasDataGridView.MouseWheel
        If e.Delta < 0 Then ' la rueda del raton se ha desplazado abajo
            NodrizasBindingSource.MoveNext()
        End If
        If e.Delta > 0 Then ' la rueda del raton se ha desplazado arriba
            NodrizasBindingSource.MovePrevious()
        End If
    End Sub

    Private Sub Bajas_Move(sender As Object, e As System.EventArgs) Handles Me.Move
    End Sub

    ''' <summary>
    ''' Runs once, when the form is first shown. The column widths follow the same fractions of
    ''' Me.Width as the reset command.
    ''' </summary>
    Private Sub Bajas_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        NodrizasDataGridView.Columns(0).Width = Me.Width / 20
        NodrizasDataGridView.Columns(1).Width = Me.Width / 9
        NodrizasDataGridView.Columns(2).Width = Me.Width / 6.5
        NodrizasDataGridView.Columns(3).Width = Me.Width / 7
        NodrizasDataGridView.Columns(4).Width = Me.Width / 6
        NodrizasDataGridView.Columns(5).Width = Me.Width / 4
        ' In Genotipo mode the picture path is built from Nuevo300TextBox: text "abc" loads
        ' Resource\genotipos\abc.jpg under the start-up folder. In Imagen mode FotoTextBox holds
        ' the full path. With any other Label7 text, no image is loaded.
        If Label7.Text = "Genotipo" Then
            PictureBox1.ImageLocation = Application.StartupPath & "\Resource\genotipos\" & Nuevo300TextBox.Text & ".jpg"
        End If

        If Label7.Text = "Imagen" Then
            PictureBox1.ImageLocation = FotoTextBox.Text
        End If

    End Sub

    ''' <summary>
    ''' Setting the text from code does not raise KeyPress, so this handler turns the
    ''' unsaved-changes flag on itself. The adoption and donation menu items below follow the same
    ''' pattern with their own fixed values.
    ''' </summary>
    Private Sub MueteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MueteToolStripMenuItem.Click
        Try
            Datos3100TextBox.Text = "Muerte"
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Contcausas_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Contcausas.Opening
        Contcausas.Cursor = Cursors.Hand
    End Sub

    Private Sub VentaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim fill As DataGridViewRow
            For Each fill In NodrizasDataGridView.Rows
                If Val(fill.Cells(4).Selected) = True Then
                    fill.Cells(4).Value = "Muerte"
                End If
            Next
            Me.Validate()
            Me.NodrizasBindingSource.EndEdit()
            Me.NodrizasTableAdapter.Update(Me.AviCDatosDataSet.Nodrizas)
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub DanaciónToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DanaciónToolStripMenuItem.Click
        Try
            Datos3100TextBox.Text = "Donación"
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub AdopciónToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AdopciónToolStripMenuItem.Click
        Try
            Datos3100TextBox.Text = "Adopción"
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub MenuStrip1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripTextBox6_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox6.TextChanged
        On Error Resume Next
        ' The same date is used as both the lower and the upper bound, so only that exact day
        ' matches. While the text is not yet a valid date, CDate fails and the previous filter
        ' stays. Each search makes the first row current first: Mono's grid keeps showing the old rows
        ' when a filter leaves fewer rows than the current position.
        NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = " fecha1 >='" & CDate(CType(Me.ToolStripTextBox6, ToolStripControlHost).Text.ToString).ToShortDateString & "'" & "AND fecha1 <= '" & CDate(CType(Me.ToolStripTextBox6, ToolStripControlHost).Text.ToString).ToShortDateString & "'"
    End Sub

    ''' <summary>
    ''' A prefix search on datos2100. Each search replaces the previous filter, so filters never
    ''' combine. Quotes are doubled for the filter expression: typed a'b gives "datos2100 like
    ''' 'a''b%'". Empty text gives like '%', which matches every row whose value is not null.
    ''' </summary>
    Private Sub ToolStripTextBox7_TextChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripTextBox7.TextChanged
        Try
            NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = "datos2100 like '" & ToolStripTextBox7.Text.Replace("'", "''") & "%" & "'"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


    Private Sub ToolStripTextBox8_EnabledChanged(sender As Object, e As System.EventArgs) Handles ToolStripTextBox8.EnabledChanged

    End Sub

    Private Sub ToolStripTextBox8_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox8.TextChanged
        Try
            NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = "tatoo like '" & ToolStripTextBox8.Text.Replace("'", "''") & "%'"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripTextBox9_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox9.TextChanged
        Try
            NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = "datos1100 like '" & ToolStripTextBox9.Text.Replace("'", "''") & "%'"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton14_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton14.Click
        Try
            ' Shows only the rows whose Marcar1 checkbox is ticked. The reset command clears this
            ' filter.
            NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = "Marcar1 = true"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripTextBox6_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox6.Click
    End Sub

    Private Sub ToolStripButton8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton8.Click
        ToolStripButton2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' KeyPress is taken as the sign that the user typed. The other text boxes below use the same
    ''' handler body. Text written by code, from menus or picker forms, does not raise KeyPress, so
    ''' those paths set the flag themselves.
    ''' </summary>
    Private Sub SexoTextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles SexoTextBox1.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Only "M" and "H" change the colour. Any other value keeps the last colour, so clearing an
    ''' "M" box leaves it green.
    ''' </summary>
    Private Sub SexoTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles SexoTextBox1.TextChanged
        Try
            If SexoTextBox1.Text = "M" Then SexoTextBox1.ForeColor = Drawing.Color.Green
            If SexoTextBox1.Text = "H" Then SexoTextBox1.ForeColor = Drawing.Color.Peru
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Follows record changes live in Genotipo mode. In Imagen mode a new genotype value leaves the
    ''' picture alone.
    ''' </summary>
    Private Sub Nuevo300TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Nuevo300TextBox.TextChanged
        If Me.Label7.Text = "Genotipo" Then
            On Error Resume Next
            PictureBox1.ImageLocation = Application.StartupPath & "\Resource\genotipos\" & Nuevo300TextBox.Text & ".jpg"
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
    End Sub

    ''' <summary>
    ''' The viewer gets the same Image instance as PictureBox1. The guard stops it opening on no
    ''' image or on the error placeholder that PictureBox shows for a path that failed to load.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
        If PictureBox1.Image Is Nothing OrElse PictureBox1.Image Is PictureBox1.ErrorImage Then MsgBox("No existe imagen", MsgBoxStyle.Information) : Exit Sub
        Try
            visorsolo.PictureBox1.Image = PictureBox1.Image
            visorsolo.Show()
            visorsolo.BringToFront()
            ' The title shows the pixel size of the image, for example "Ancho: 800  -  Alto: 600".
            visorsolo.Text = "CuniCria      Imagen Ancho: " & visorsolo.PictureBox1.Image.Width.ToString & "  -  Alto: " & visorsolo.PictureBox1.Image.Height.ToString
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Switches the picture between the photo and the genotype image, and saves the new mode so the
    ''' next Load restores it.
    ''' </summary>
    Private Sub Button39_Click(sender As System.Object, e As System.EventArgs) Handles Button39.Click
        Try
            If Me.Label7.Text = "Imagen" Then
                Me.Label7.Text = "Genotipo"
                PictureBox1.ImageLocation = Application.StartupPath & "\Resource\genotipos\" & Nuevo300TextBox.Text & ".jpg"
                SaveSetting("MyApp", "FormSettings", "imagengenoti", Label7.Text)
                ' The Exit Sub is needed: without it the second test would see the just-set
                ' "Genotipo" and switch straight back.
                Exit Sub
            End If

            If Me.Label7.Text = "Genotipo" Then
                Me.Label7.Text = "Imagen"
                PictureBox1.ImageLocation = FotoTextBox.Text
                SaveSetting("MyApp", "FormSettings", "imagengenoti", Label7.Text)
                Exit Sub
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Datos3100TextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Datos3100TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Datos3100TextBox_TextChanged(sender As Object, e As System.EventArgs) Handles Datos3100TextBox.TextChanged
    End Sub

    ''' <summary>
    ''' Mirrors the genotype handler above: in Imagen mode the photo path follows the current
    ''' record.
    ''' </summary>
    Private Sub FotoTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles FotoTextBox.TextChanged
        If Me.Label7.Text = "Imagen" Then
            On Error Resume Next
            PictureBox1.ImageLocation = FotoTextBox.Text
        End If
    End Sub

    Private Sub foto_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles foto.Opening
        foto.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Stores the chosen file's path, not the image data, in FotoTextBox. Cancelling the dialog
    ''' changes nothing. The dialog has no file-type filter, so a file that is not an image shows
    ''' the error placeholder.
    ''' </summary>
    Private Sub InsertarFotoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InsertarFotoToolStripMenuItem.Click
        Try
            Dim abririmagen As New OpenFileDialog

            abririmagen.Title = "Abrir imágenes . . . "
            abririmagen.FileName = ""
            abririmagen.RestoreDirectory = True


            If (abririmagen.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                Exit Sub
            End If

            ' Setting the text raises FotoTextBox_TextChanged, which already loads the image in
            ' Imagen mode. This menu item is only enabled in that mode; see PictureBox1_MouseDown.
            FotoTextBox.Text = abririmagen.FileName
            ' Paths longer than 490 characters are rejected and the text is cleared. A
            ' 491-character path ends here, and the flag is not set.
            If FotoTextBox.TextLength > 490 Then
                MsgBox("La dirección de la imagen supera el máximo de caracteres permitidos, crea una carpeta para las imágenes en un lugar más accesible para facilitar su dirección. La imagen no ha sido admitida", MsgBoxStyle.Information, "CuniCria, dirección no valida para la imágen. . .")
                FotoTextBox.Text = ""
                Exit Sub
            End If
            PictureBox1.ImageLocation = abririmagen.FileName
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            If Form1.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Runs before the picture's context menu appears, and enables only the insert and delete
    ''' actions that match the current mode. Any other Label7 text leaves the items as they were.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        If Me.Label7.Text = "Genotipo" Then
            InsertarFotoToolStripMenuItem.Enabled = False
            EliminarFotoToolStripMenuItem.Enabled = False
            InsertarGenotipoToolStripMenuItem.Enabled = True
            EliminarGenotipoToolStripMenuItem.Enabled = True
            Exit Sub
        End If

        If Me.Label7.Text = "Imagen" Then
            InsertarFotoToolStripMenuItem.Enabled = True
            EliminarFotoToolStripMenuItem.Enabled = True
            InsertarGenotipoToolStripMenuItem.Enabled = False
            EliminarGenotipoToolStripMenuItem.Enabled = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Frees the loaded bitmap and clears the stored path. The image file on disk is not touched.
    ''' With no image loaded, nothing changes and the flag stays as it was.
    ''' </summary>
    Private Sub EliminarFotoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EliminarFotoToolStripMenuItem.Click
        Try
            If Not PictureBox1.Image Is Nothing Then
                PictureBox1.Image.Dispose()
                PictureBox1.Image = Nothing
                FotoTextBox.Text = ""
                ToolStripButton21.Enabled = True
                ToolStripStatusLabel5.Enabled = True
                ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the genotype picker with code 2 in its TextBox1. The integer is converted to the text
    ''' "2".
    ''' </summary>
    Private Sub InsertarGenotipoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InsertarGenotipoToolStripMenuItem.Click
        genotipos.Show()
        genotipos.BringToFront()
        genotipos.TextBox1.Text = 2
    End Sub

    ''' <summary>
    ''' Same as deleting a photo, but clears the genotype name held in Nuevo300TextBox. No image
    ''' file is deleted.
    ''' </summary>
    Private Sub EliminarGenotipoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EliminarGenotipoToolStripMenuItem.Click
        Try
            If Not PictureBox1.Image Is Nothing Then
                PictureBox1.Image.Dispose()
                PictureBox1.Image = Nothing
                Nuevo300TextBox.Text = ""
                ToolStripButton21.Enabled = True
                ToolStripStatusLabel5.Enabled = True
                ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Datos2100TextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Datos2100TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Datos2100TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Datos2100TextBox.TextChanged
    End Sub

    Private Sub TatooTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TatooTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub TatooTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles TatooTextBox.TextChanged
    End Sub

    Private Sub EdadTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EdadTextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub EdadTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles EdadTextBox.TextChanged
    End Sub

    Private Sub Nombre300TextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Nombre300TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Nombre300TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Nombre300TextBox.TextChanged
    End Sub

    Private Sub Criadorpropie300TextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Criadorpropie300TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Criadorpropie300TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Criadorpropie300TextBox.TextChanged
    End Sub

    Private Sub Datos1100TextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Datos1100TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Datos1100TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Datos1100TextBox.TextChanged
    End Sub

    Private Sub Otros200TextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Otros200TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Otros200TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Otros200TextBox.TextChanged
    End Sub

    Private Sub Datos4200TextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Datos4200TextBox.KeyPress
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Datos4200TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Datos4200TextBox.TextChanged
    End Sub

    ''' <summary>
    ''' Opens the calendar for the date box, with its right edge at the cursor because Left is X
    ''' minus the calendar width. Text that is not a date makes the assignment throw, and the Catch
    ''' skips showing the calendar.
    ''' </summary>
    Private Sub Fecha2TextBox_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Fecha2TextBox.MouseDoubleClick
        Try
            If NodrizasDataGridView.RowCount = 0 Then Exit Sub
            If Fecha2TextBox.Text.ToString = "" Then
                Calendario.AxMonthView1.Value = Today()
            Else
                Calendario.AxMonthView1.Value = Fecha2TextBox.Text
            End If
            Calendario.Top = MousePosition.Y
            Calendario.Left = MousePosition.X - Calendario.Width
            Calendario.Show()
            Calendario.BringToFront()
            Calendario.controlfechacalendario.Text = "18"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Fecha2TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Fecha2TextBox.TextChanged
    End Sub

    ''' <summary>
    ''' The three sex menu items write "M", "H" or an empty string. SexoTextBox1_TextChanged then
    ''' updates the colour; the empty value keeps the previous colour.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
        SexoTextBox1.Text = "M"
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem9.Click
        SexoTextBox1.Text = "H"
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem15.Click
        SexoTextBox1.Text = ""
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub Sexo_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Sexo.Opening
        Sexo.Cursor = Cursors.Hand
    End Sub

    Private Sub SexoTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles SexoTextBox1.MouseDown, Datos3100TextBox.MouseDown, Fecha2TextBox.MouseDown, EdadTextBox.MouseDown
        ' Mono's text box keeps its own edit menu, which it shows instead of the box's ContextMenuStrip; without it,
        ' a right-click opens the box's own menu.
        CType(sender, TextBox).ContextMenu = Nothing
    End Sub

    Private Sub ToolStripTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        Try

            NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = "nuevo300 like '" & ToolStripTextBox1.Text.Replace("'", "''") & "%" & "'"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' An exact match on the sex code. DataTable comparisons ignore case by default, so rows
    ''' holding "m" also match. The next filter command replaces this filter.
    ''' </summary>
    Private Sub ToolStripButton9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton9.Click
        Try
            NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = "Sexo='M'"
            If Form1.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton10_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton10.Click
        Try
            NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = "Sexo='H'"
            If Form1.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub EspeciesBindingNavigator_RefreshItems(sender As Object, e As EventArgs) Handles EspeciesBindingNavigator.RefreshItems
        Me.Cursor = Cursors.Hand
    End Sub

#Region "DatediffNueva"

    ''' <summary>
    ''' Computes years, months and days between two dates and writes the result to EdadTextBox as
    ''' well as returning it. A negative day count borrows a month, using the length of dInicio's
    ''' month, and a negative month count borrows a year.
    ''' </summary>
    Function TuEdad(ByVal dInicio As Date, ByVal dFin As Date) As String
        Dim iDias, iMeses, iAños, iUltMesesCD As Integer
        iDias = DateAndTime.Day(dFin) - DateAndTime.Day(dInicio)
        iMeses = DatePart("m", dFin) - DatePart("m", dInicio)
        ' DateDiff with "yyyy" counts calendar-year boundaries crossed, not whole years. That is
        ' why the month borrow below must subtract one year.
        iAños = DateDiff("yyyy", dInicio, dFin)
        If iDias < 0 Then
            ' Day 0 of the following month gives the last day of dInicio's month. Example: start
            ' on day 15 of a 31-day month 3, end on day 10 of month 2 three years later. Days are
            ' 10-15=-5, which becomes 31-15+10=26, and months become 2-3-1=-2. Months are then
            ' 12-2=10 and years 3-1=2, giving "02-a 10-m 26-d".
            iUltMesesCD = DateAndTime.Day(DateSerial(Year(dInicio), Month(dInicio) + 1, 0))
            iDias = iUltMesesCD - DateAndTime.Day(dInicio) + DateAndTime.Day(dFin)
            iMeses = iMeses - 1
        End If
        If iMeses < 0 Then
            iMeses = 12 + iMeses
            iAños = iAños - 1
        End If
        TuEdad = (Format(iAños, "00-a ") + Format(iMeses, "00-m ") + Format(iDias, "00-d"))
        EdadTextBox.Text = TuEdad
        Return TuEdad

    End Function

    ''' <summary>
    ''' An empty date writes "?" as the age. Otherwise the text is converted to a date and the age
    ''' is measured up to now.
    ''' </summary>
    Private Sub CalcularToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalcularToolStripMenuItem.Click
        If Fecha2TextBox.Text.ToString = "" Then
            EdadTextBox.Text = "?"
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        Else
            ' If Fecha2TextBox does not hold a valid date, the conversion fails and the age box
            ' keeps its old text. Because of Resume Next, the flag is still turned on.
            On Error Resume Next
            TuEdad(Fecha2TextBox.Text, Now())
            ToolStripButton21.Enabled = True
            ToolStripStatusLabel5.Enabled = True
            ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Clears the age and turns on the flag, so the empty value is saved with the next save.
    ''' </summary>
    Private Sub BorrarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BorrarToolStripMenuItem.Click
        On Error Resume Next
        EdadTextBox.Text = ""
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub edaddelconejo_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles edaddelconejo.Opening
        edaddelconejo.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' These menu items call the toolbar handlers directly, so the menu and the toolbar act the
    ''' same, guards and messages included.
    ''' </summary>
    Private Sub NuevoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NuevoToolStripMenuItem.Click
        ToolStripButton1_Click(sender, e)
    End Sub

    Private Sub GuardarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GuardarToolStripMenuItem.Click
        GastosBindingNavigatorSaveItem_Click(sender, e)
    End Sub

    Private Sub ActualizarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ActualizarToolStripMenuItem.Click
        ToolStripButton2_Click(sender, e)
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EliminarToolStripMenuItem.Click
        ToolStripButton3_Click(sender, e)
    End Sub

    Private Sub registro_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles registro.Opening
        registro.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripTextBox8_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox8.Click
    End Sub

    Private Sub ToolStripTextBox2_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox2.Click
    End Sub

    ''' <summary>
    ''' A prefix search on datos3100, the field the death, donation and adoption menu items fill.
    ''' For example, "Ado" finds rows holding "Adopción".
    ''' </summary>
    Private Sub ToolStripTextBox2_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox2.TextChanged
        Try
            NodrizasBindingSource.Position = 0 : NodrizasBindingSource.Filter = "datos3100 like '" & ToolStripTextBox2.Text.Replace("'", "''") & "%" & "'"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


End Class
