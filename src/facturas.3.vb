' Manages invoices and their line items, each shown in a grid that is bound through a
' BindingSource to a typed data set and stored with table adapters. Creating an invoice or a line
' adds a row, writes it, refills the table and moves to the last row by ID. Key presses and cell
' edits across the form set a shared unsaved-changes state: ToolStripButton3 is enabled and
' ToolStripStatusLabel5 reads "Hay cambios sin guardar". Saving or cancelling clears that state.
' When the calculate option is on, line edits recompute quantity times price into column 3. A key
' filter limits what can be typed in line columns 0, 2 and 3.
Partial Public Class facturas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the lines view. It restores black text in two totals boxes and hides PictureBox2,
    ''' which CellEndEdit shows when a line total disagrees with quantity times price. It turns red
    ''' total cells green and shows lines in ID order again. Column widths follow the form width;
    ''' for a width of 1000, columns 0, 1 and 2 become 40, 333 and 48.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, ActualizarToolStripMenuItem.Click
        Dim ROWSFACTURA As DataGridViewRow

        Otrodatocliente100TextBox.ForeColor = Color.Black
        TotalFacturaTextBox.ForeColor = Color.Black

        PictureBox2.Visible = False

        ' Only cells whose colour is exactly red change; cells of any other colour keep it.
        For Each ROWSFACTURA In Me.ConcursoAvesDataGridView.Rows
            If ROWSFACTURA.Cells(3).Style.ForeColor = Color.Red Then

                ROWSFACTURA.Cells(3).Style.ForeColor = Color.Green

            End If
        Next ROWSFACTURA

        ConcursoAvesBindingSource.RemoveFilter()
        ' Dropping any column-header sort before setting Sort puts lines back in ascending
        ' IDavesConcurso order.
        ConcursoAvesBindingSource.RemoveSort()
        ConcursoAvesBindingSource.Sort = "IDavesConcurso ASC"
        Me.ConcursoAvesDataGridView.Columns(0).Width = Me.Width / 25
        Me.ConcursoAvesDataGridView.Columns(1).Width = CInt(Me.Width / 3)
        Me.ConcursoAvesDataGridView.Columns(2).Width = CInt(Me.Width / 21)

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click, NuevaFacturaToolStripMenuItem.Click

        ' When the licence text matches none of the listed values, a new invoice is allowed only
        ' while fewer than 5 invoices exist. At 5 or more, the user chooses between a web page and
        ' the Licencia form, and the method exits without adding anything.
        If Form1.NumeroLicencia.Text <> "CU65AEZ38M27D29SA" And _
        Form1.NumeroLicencia.Text <> "CE45AEX37M27D27SE" And _
        Form1.NumeroLicencia.Text <> "CR27LAZ58Y28D26SU" And _
        Form1.NumeroLicencia.Text <> "WT78ZAE24M59U32YH" And _
        Form1.NumeroLicencia.Text <> "WX83DSA74N78H56TF" And _
        Form1.NumeroLicencia.Text <> "WA78SDX56K72A23DZ" Then
            ' The filter is removed first, so that Count covers every invoice and not only those
            ' in the current view.
            ConcursosBindingSource.RemoveFilter()
            If Me.ConcursosBindingSource.Count >= 5 Then
                If MsgBox("El programa esta funcionando en modo de prueba y requiere de licencia." & Chr(10) _
                          & Chr(10) & " ¿Deseas ir a la Web para ver como obtener una licencia?", _
                          vbYesNo + vbInformation, "CuniCria 1.0 licencia") = vbYes Then
                    ' Starting a process with a web address hands it to the system's default
                    ' handler instead of running a program.
                    Dim go As New System.Diagnostics.Process
                    With go
                        .StartInfo.FileName = "http://licencias.example/"
                        .Start()
                    End With

                Else

                    Licencia.Show()
                    Licencia.BringToFront()
                End If
                Exit Sub

            End If
        End If

        Try

            ConcursosBindingSource.RemoveFilter()
            ConcursosBindingSource.RemoveSort()
            ' With the binding source sorted by ascending IDconcurso, the highest ID is last, so
            ' MoveLast after AddNew and after Fill lands on the invoice just created.
            ConcursosBindingSource.Sort = "IDconcurso ASC"

            ConcursosBindingSource.AddNew() : ConcursosBindingSource.MoveLast()

            ' The new invoice's Otrototal comes from ToolStripTextBox1. An empty box is stored as
            ' "0", so the field is never left blank.
            OtrototalTextBox.Text = ToolStripTextBox1.Text
            If OtrototalTextBox.Text.ToString = "" Then
                OtrototalTextBox.Text = "0"
            End If
            ' Mono's Validate and EndEdit do not carry a text set in code into the row; this does.
            OtrototalTextBox.DataBindings("Text").WriteValue()


            ' With the PonerLaFech2 option checked, the new invoice is stamped with today's date;
            ' otherwise Fecha is left as AddNew created it.
            If Me.PonerLaFech2.Checked = True Then
                ConcursosBindingSource.Current("Fecha") = Today

            End If

            ' Pending edits are committed before Update writes the Concursos table. Fill then
            ' reloads the table so the grid shows the rows as stored, and MoveLast selects the new
            ' invoice again.
            Me.Validate()
            Me.ConcursosBindingSource.EndEdit()
            Me.ConcursosTableAdapter.Update(Me.AviCDatosDataSet.Concursos)

            Me.ConcursosTableAdapter.Fill(Me.AviCDatosDataSet.Concursos)
            Me.ConcursosBindingSource.MoveLast()
            ' Mono binds the lines grid's columns only when it is bound, so it is bound again now that the
            ' lines follow an invoice.
            ConcursoAvesDataGridView.BindingContext = New BindingContext()

            If Form1.ActivaSonido.Checked = True Then

                Dim avisoNuevo As String = Application.StartupPath & "\Resource\avanceNuevo.wav"
                My.Computer.Audio.Play(avisoNuevo, AudioPlayMode.Background)
            End If

            ' With AlCrearNu3 checked, the new invoice immediately gets its first line through the
            ' same path as the add-line button.
            If AlCrearNu3.Checked = True Then
                Me.Button18_Click(sender, e)
            End If


        Catch ex As Exception
            ' Shows the error description followed directly by its number. It also restores the
            ' default cursor, because the hand cursor set over the navigator would otherwise stay.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Starting a cell edit in the invoices grid marks the form as having unsaved changes.
    ''' </summary>
    Private Sub ConcursosDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles ConcursosDataGridView.CellBeginEdit
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    Private Sub ConcursosDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ConcursosDataGridView.CellContentClick

    End Sub

    Private Sub ConcursosDataGridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConcursosDataGridView.CurrentCellChanged

        Dim LastID1 As Object
        ' Compute sums TotalFactura over every row of the Concursos table with a positive total,
        ' not just the rows in view. For totals of 100, -20 and 50.5, it gives 150.5, which is
        ' shown as "150.50".
        LastID1 = Me.AviCDatosDataSet.Tables("Concursos").Compute("Sum(TotalFactura)", "TotalFactura > 0")

        On Error Resume Next

        ' When Form1's currency option is checked, the text of Form1.TextBox12 is appended after
        ' the formatted sum, separated by a space.
        If Form1.UsuarFmoneda.Checked = True Then
            Me.ToolStripTextBox3.Text = Format(LastID1, "#,#0.00") & " " & Form1.TextBox12.Text
        Else
            Me.ToolStripTextBox3.Text = Format(LastID1, "#,#0.00")
        End If
    End Sub

    ''' <summary>
    ''' Adds up the column-3 values of invoice rows that pass the selection test and shows the
    ''' result in ToolStripTextBox4. For values 10 and 2.5, it shows "12.50". Null cells are
    ''' skipped, and any error leaves the box as it was.
    ''' </summary>
    Private Sub ConcursosDataGridView_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ConcursosDataGridView.MouseUp
        Try
            Dim rowa As DataGridViewRow
            Dim T As Decimal = 0
            For Each rowa In Me.ConcursosDataGridView.Rows
                If rowa.Cells(3).Value IsNot DBNull.Value Then
                    If Val(rowa.Cells(3).Selected) = True Then T = T + Val(rowa.Cells(3).Value)
                End If
            Next rowa

            ToolStripTextBox4.Text = Format(T, "#,#0.00")

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub


    ''' <summary>
    ''' Scrolling the wheel down moves to the next invoice and scrolling up moves to the previous
    ''' one; a zero delta does nothing.
    ''' </summary>
    Private Sub ConcursosDataGridView_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ConcursosDataGridView.MouseWheel
        If e.Delta < 0 Then
            Me.ConcursosBindingSource.MoveNext()
        End If
        If e.Delta > 0 Then
            Me.ConcursosBindingSource.MovePrevious()
        End If

    End Sub

    Private Sub ConcursosDataGridView_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConcursosDataGridView.SelectionChanged
        On Error Resume Next
        ' Copies the first cell of the current invoice row into TextBox1. Resume Next skips the
        ' copy when there is no current row.
        TextBox1.Text = Me.ConcursosDataGridView.CurrentRow.Cells(0).FormattedValue
    End Sub

    ''' <summary>
    ''' Discards unsaved changes by refilling the invoices from the database. It then reselects the
    ''' row at the position in ToolStripTextBox2, read as one-based: "4" selects row index 3 and
    ''' puts the current cell in column 3.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.ToolStripButton3.Enabled = False
        ToolStripStatusLabel5.Text = "Sin cambios"
        ToolStripStatusLabel5.Enabled = False
        Dim LastID As String = (ToolStripTextBox2.Text) - 1
        Me.ConcursosTableAdapter.Fill(Me.AviCDatosDataSet.Concursos)

        ' If that position no longer exists after the reload, the selection steps fail quietly and
        ' the sound still plays.
        On Error Resume Next

        Me.ConcursosDataGridView.Rows(LastID).Selected = 1
        Me.ConcursosDataGridView.CurrentCell = ConcursosDataGridView.Rows(LastID).Cells(3)

        Me.ToolStripButton3.Enabled = False
        If Form1.ActivaSonido.Checked = True Then
            Dim anulando As String = Application.StartupPath & "\Resource\retroceso.wav"
            My.Computer.Audio.Play(anulando, AudioPlayMode.Background)


        End If

    End Sub

    ''' <summary>
    ''' Typing in the client or Otrototal box marks the form as having unsaved changes. Only typed
    ''' keys count here.
    ''' </summary>
    Private Sub ClienteTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClienteTextBox.KeyPress, OtrototalTextBox.KeyPress
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    ''' <summary>
    ''' This handler is empty, so text set in code, such as Otrototal in the new-invoice path, does
    ''' not mark the form as changed.
    ''' </summary>
    Private Sub ClienteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClienteTextBox.TextChanged, OtrototalTextBox.TextChanged, Otrodatocliente100TextBox.TextChanged, TotalFacturaTextBox.TextChanged, TextBox11.TextChanged

    End Sub

    ''' <summary>
    ''' Same unsaved-changes marking as the client box, for the address field.
    ''' </summary>
    Private Sub DireccionTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DireccionTextBox.KeyPress
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    Private Sub DireccionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DireccionTextBox.TextChanged

    End Sub

    Private Sub MunicipioTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MunicipioTextBox.KeyPress
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    Private Sub MunicipioTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MunicipioTextBox.TextChanged

    End Sub

    Private Sub LocalidadTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalidadTextBox.KeyPress
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    Private Sub LocalidadTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocalidadTextBox.TextChanged

    End Sub

    Private Sub Telefono_TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Telefono_TextBox.KeyPress
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    Private Sub Telefono_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Telefono_TextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Same unsaved-changes marking, for the NIF field; each of these fields has its own KeyPress
    ''' handler that does the same thing.
    ''' </summary>
    Private Sub NifTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NifTextBox.KeyPress
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    Private Sub NifTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NifTextBox.TextChanged

    End Sub

    Private Sub NumCriadorTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumCriadorTextBox.KeyPress
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    Private Sub NumCriadorTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumCriadorTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Starting a cell edit in the lines grid also marks unsaved changes, because lines are saved
    ''' together with invoices.
    ''' </summary>
    Private Sub ConcursoAvesDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles ConcursoAvesDataGridView.CellBeginEdit
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True

    End Sub

    Private Sub ConcursoAvesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ConcursoAvesDataGridView.CellContentClick

    End Sub

    Private Sub NotaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NotaTextBox.KeyPress
        Me.ToolStripButton3.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub

    Private Sub NotaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotaTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Saves everything. The current invoice row index is remembered first and stays 0 when the
    ''' grid is empty. Invoices are written before lines, so an invoice exists before the lines that
    ''' follow it. AcceptChanges marks each table's rows unchanged once it is written, and UpdateAll
    ''' then runs over the whole data set.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click, GuardarToolStripMenuItem.Click
        Dim ND As Integer
        Try
            If Me.ConcursosDataGridView.RowCount <> 0 Then
                ND = Me.ConcursosDataGridView.CurrentCell.RowIndex
            End If

            Me.Validate()
            Me.ConcursosBindingSource.EndEdit()
            Me.ConcursoAvesBindingSource.EndEdit()
            Me.ConcursosTableAdapter.Update(Me.AviCDatosDataSet.Concursos)
            Me.AviCDatosDataSet.Tables("Concursos").AcceptChanges()
            Me.ConcursoAvesTableAdapter.Update(Me.AviCDatosDataSet.ConcursoAves)
            Me.AviCDatosDataSet.Tables("ConcursoAves").AcceptChanges()
            Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

            ' The remembered row is reselected with column 0 current, so saving keeps the user on
            ' the invoice they were editing.
            If Me.ConcursosDataGridView.RowCount <> 0 Then
                Me.ConcursosDataGridView.Rows(ND).Selected = 1
                ConcursosDataGridView.CurrentCell = ConcursosDataGridView.Rows(ND).Cells(0)
            End If
            Me.ToolStripButton3.Enabled = False
            Me.ToolStripStatusLabel5.Text = "Sin cambios"
            Me.ToolStripStatusLabel5.Enabled = False
            If Form1.ActivaSonido.Checked = True Then
                ' The sound is wrapped separately, so that a failure to play it does not show the
                ' save error box after a successful save.
                Try

                    Dim guardado As String = Application.StartupPath & "\Resource\guardar.wav"
                    My.Computer.Audio.Play(guardado, AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try


    End Sub

    ''' <summary>
    ''' Does nothing when there are no invoices. Otherwise it sets the eliminar form's control text
    ''' to "7" before showing it, in the same way the date handlers set "6" on the calendar.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click, EliminarToolStripMenuItem.Click
        If Me.ConcursosDataGridView.RowCount = 0 Then

            Exit Sub
        End If

        eliminar.control.Text = "7"
        eliminar.Show()
        eliminar.BringToFront()
    End Sub

    Private Sub ConcursosBindingNavigator_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ConcursosBindingNavigator.MouseMove
        ' The hand cursor stays on the form until other code resets it; the error path of the
        ' new-invoice method resets it.
        Me.Cursor = Cursors.Hand

    End Sub

    Private Sub ConcursosBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConcursosBindingNavigator.RefreshItems

    End Sub
    ''' <summary>
    ''' Double-clicking the date opens Calendario on that date, or on today when the box is empty.
    ''' It does this only while there are invoices. If the text cannot be read as a date, the
    ''' assignment throws, the error is swallowed and the calendar is not shown.
    ''' </summary>
    Private Sub FechaTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaTextBox.MouseDoubleClick
        Try

            If Me.ConcursosDataGridView.RowCount <> 0 Then
                If FechaTextBox.Text.ToString = "" Then
                    Calendario.AxMonthView1.Value = Today

                Else

                    Calendario.AxMonthView1.Value = FechaTextBox.Text
                End If

                ' Places the calendar with its top at the pointer and its right edge at the
                ' pointer. For a pointer at (800, 300) and a width of 250, Left becomes 550 and
                ' Top becomes 300.
                Calendario.Top = MousePosition.Y
                Calendario.Left = MousePosition.X - Calendario.Width

                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "6"

            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub FechaTextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaTextBox.MouseDown
        ' Giving the box a new empty context menu replaces the standard text-box menu, so a right
        ' click opens the calendar instead.
        FechaTextBox.ContextMenu = New ContextMenu
        Try
            If Me.ConcursosDataGridView.RowCount <> 0 Then
                ' MouseButtons reads the buttons held down at that moment. Only the right button
                ' opens the calendar, on the same terms as the double-click.
                If MouseButtons = Windows.Forms.MouseButtons.Right Then


                    If FechaTextBox.Text.ToString = "" Then
                        Calendario.AxMonthView1.Value = Today

                    Else

                        Calendario.AxMonthView1.Value = FechaTextBox.Text
                    End If

                    Calendario.Top = MousePosition.Y
                    Calendario.Left = MousePosition.X - Calendario.Width

                    Calendario.Show()
                    Calendario.BringToFront()
                    Calendario.controlfechacalendario.Text = "6"
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub FechaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaTextBox.TextChanged

    End Sub


    ''' <summary>
    ''' Adds a line to the current invoice. It refuses when there are no invoices, and when the
    ''' lines grid already holds 18 or more rows. The new rows are written at once, then the table
    ''' is refilled and the last row selected.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click, AñadirNuevoCanceptoToolStripMenuItem.Click
        Dim ContRegresDataBind As Integer

        If Me.ConcursosDataGridView.RowCount = 0 Then
            MsgBox("Imposible, no hay registros para crear la factura . .  Utiliza primero <Nueva Factura> ", MsgBoxStyle.Information)
            Exit Sub
        End If


        If Me.ConcursoAvesDataGridView.Rows.Count >= 18 Then
            MsgBox("Las filas o conceptos para editar la factura ya están completas, si fuese " _
                   & "necesario crea otra factura   ", MsgBoxStyle.Information)
            Exit Sub


        End If

        Try
            ' The filter and sort are cleared so that the refilled lines come back in ascending ID
            ' order, which MoveLast depends on.
            ConcursoAvesBindingSource.RemoveFilter()
            ConcursoAvesBindingSource.RemoveSort()
            ConcursoAvesBindingSource.Sort = "IDavesConcurso ASC"

            ' With MoLosCoem checked, an invoice with no lines is first given a block of 17 blank
            ' rows, and the add below brings it to 18.
            If Me.ConcursoAvesDataGridView.Rows.Count = 0 Then
                If MoLosCoem.Checked = True Then
                    For ContRegresDataBind = 1 To 17
                        ConcursoAvesBindingSource.AddNew()
                    Next
                End If

            End If

            ' With MoLosCoem checked, an invoice that already has lines gets one more, for example
            ' 5 becoming 6. After the block of 17 blank rows, this same step adds the eighteenth.
            If MoLosCoem.Checked = True Then
                If Me.ConcursoAvesDataGridView.Rows.Count >= 1 Then
                    ConcursoAvesBindingSource.AddNew()
                End If
            End If

            ' Without MoLosCoem, exactly one line is added each time.
            If MoLosCoem.Checked = False Then
                ConcursoAvesBindingSource.AddNew()
            End If

            ' Lines are committed and written to the database here, without waiting for the save
            ' button.
            Me.Validate()
            Me.ConcursoAvesBindingSource.EndEdit()
            Me.ConcursoAvesTableAdapter.Update(Me.AviCDatosDataSet.ConcursoAves)

            Me.ConcursoAvesTableAdapter.Fill(Me.AviCDatosDataSet.ConcursoAves)
            Me.ConcursoAvesBindingSource.MoveLast()


            If Form1.ActivaSonido.Checked = True Then
                Dim avisoNuevo1 As String = Application.StartupPath & "\Resource\avanceNuevo.wav"
                My.Computer.Audio.Play(avisoNuevo1, AudioPlayMode.Background)
            End If
            ' After MoveLast, the current cell is set to the first line's first cell, so editing
            ' starts at the top row.
            ConcursoAvesDataGridView.CurrentCell = ConcursoAvesDataGridView.Rows(0).Cells(0)

        Catch ex As Exception
            ' Any failure while adding is swallowed with no message, and the grid shows whatever
            ' state was reached.
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Removes the current line with no confirmation and writes the deletion to the database
    ''' straight away. Errors are shown as a message box.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click, EliminarUnConceptoToolStripMenuItem.Click
        If Me.ConcursoAvesDataGridView.RowCount = 0 Then Exit Sub
        Try

            ConcursoAvesDataGridView.Rows.Remove(ConcursoAvesDataGridView.CurrentRow)
            Me.Validate()
            Me.ConcursoAvesBindingSource.EndEdit()

            Me.ConcursoAvesTableAdapter.Update(Me.AviCDatosDataSet.ConcursoAves)

            If Form1.ActivaSonido.Checked = True Then

                Try
                    Dim borra As String
                    borra = Application.StartupPath & "\Resource\borrar.wav"
                    My.Computer.Audio.Play(borra, AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Clears every line of the current invoice. The loop bounds are evaluated once, so with 3 rows
    ''' it runs three times, each time removing whichever row is current. Nothing is written to the
    ''' database: the form is only marked as changed, so saving stores the removal and cancelling
    ''' reloads the lines.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click, BorrarTodosToolStripMenuItem.Click
        Dim ContRegres As Integer
        Try

            For ContRegres = 0 To Me.ConcursoAvesDataGridView.RowCount - 1
                ConcursoAvesDataGridView.Rows.Remove(ConcursoAvesDataGridView.CurrentRow)
            Next

            ToolStripButton3.Enabled = True
            Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            Me.ToolStripStatusLabel5.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Reopens the options menu so it stays open after the click. It then stores the item's Checked
    ''' state with SaveSetting, so the auto-date option keeps its value between runs.
    ''' </summary>
    Private Sub PonerLaFech2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PonerLaFech2.Click

        Me.OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "ponefechafactura", PonerLaFech2.Checked)
    End Sub

    ''' <summary>
    ''' Same as the date option, for the setting that adds a first line when an invoice is created.
    ''' </summary>
    Private Sub AlCrearNu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlCrearNu3.Click

        Me.OpcionesToolStripMenuItem.ShowDropDown()
        SaveSetting("MyApp", "FormSettings", "ponenuevoconcep", AlCrearNu3.Checked)


    End Sub
    ''' <summary>
    ''' Runs only when CalcularToolStripMenuItem is checked. Editing quantity (column 0) or price
    ''' (column 2) rewrites the total in column 3 as their product, with null cells read as 0. For
    ''' example, 3 and 2.5 give 7.5.
    ''' </summary>
    Private Sub ConcursoAvesDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ConcursoAvesDataGridView.CellEndEdit
        Try

            Dim can As Double = 0
            Dim pvp As Double = 0
            Dim TOTPROD As Double

            If CalcularToolStripMenuItem.Checked = True Then


                If Me.ConcursoAvesDataGridView.CurrentCell.ColumnIndex = 2 Then
                    If Me.ConcursoAvesDataGridView.CurrentRow.Cells(0).Value Is DBNull.Value Then
                        can = 0
                    Else
                        can = CDbl(Me.ConcursoAvesDataGridView.CurrentRow.Cells(0).Value)
                    End If
                    If Me.ConcursoAvesDataGridView.CurrentRow.Cells(2).Value Is DBNull.Value Then
                        pvp = 0
                    Else
                        pvp = CDbl(Me.ConcursoAvesDataGridView.CurrentRow.Cells(2).Value)
                    End If

                    TOTPROD = can * pvp
                    Me.ConcursoAvesDataGridView.CurrentRow.Cells(3).Value = CDbl(TOTPROD)
                    ' A recomputed total matches by construction, so the mismatch marker is
                    ' hidden.
                    PictureBox2.Visible = False
                End If

                If Me.ConcursoAvesDataGridView.CurrentCell.ColumnIndex = 0 Then
                    If Me.ConcursoAvesDataGridView.CurrentRow.Cells(0).Value Is DBNull.Value Then
                        can = 0
                    Else
                        can = CDbl(Me.ConcursoAvesDataGridView.CurrentRow.Cells(0).Value)
                    End If
                    If Me.ConcursoAvesDataGridView.CurrentRow.Cells(2).Value Is DBNull.Value Then
                        pvp = 0
                    Else
                        pvp = CDbl(Me.ConcursoAvesDataGridView.CurrentRow.Cells(2).Value)
                    End If

                    TOTPROD = can * pvp
                    Me.ConcursoAvesDataGridView.CurrentRow.Cells(3).Value = CDbl(TOTPROD)
                    PictureBox2.Visible = False
                End If

                ' Editing the total itself does not overwrite it. Instead, the product is
                ' recomputed and PictureBox2 is shown when the typed total differs: 3 × 2.5 = 7.5
                ' against a typed 8 shows the marker.
                If Me.ConcursoAvesDataGridView.CurrentCell.ColumnIndex = 3 Then

                    Dim TotalFactur As Double
                    Dim can1 As Double = 0
                    Dim pvp1 As Double = 0

                    If Me.ConcursoAvesDataGridView.CurrentRow.Cells(0).Value Is DBNull.Value Then
                        can1 = 0
                    Else
                        can1 = CDbl(Me.ConcursoAvesDataGridView.CurrentRow.Cells(0).Value)
                    End If
                    If Me.ConcursoAvesDataGridView.CurrentRow.Cells(2).Value Is DBNull.Value Then
                        pvp1 = 0
                    Else
                        pvp1 = CDbl(Me.ConcursoAvesDataGridView.CurrentRow.Cells(2).Value)
                    End If

                    TotalFactur = can1 * pvp1

                    If Not TotalFactur = Me.ConcursoAvesDataGridView.CurrentRow.Cells(3).Value Then
                        Me.PictureBox2.Visible = True
                    Else
                        Me.PictureBox2.Visible = False
                    End If

                End If
            End If

        Catch ex As Exception
            ' Errors here, such as a null total in the comparison or text that cannot be
            ' converted, are swallowed, and the cells and marker are left as they were.
            Err.Clear()

        End Try

    End Sub

    ''' <summary>
    ''' The grid can reuse one editing text box for many cells, so the handler is removed before it
    ''' is added. Without that, each edit would attach the filter again and it would run several
    ''' times per key.
    ''' </summary>
    Private Sub ConcursoAvesDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles ConcursoAvesDataGridView.EditingControlShowing

        Dim valcelda As TextBox
        valcelda = e.Control
        RemoveHandler valcelda.KeyPress, AddressOf Me.validar_Keypress
        AddHandler valcelda.KeyPress, AddressOf Me.validar_Keypress

    End Sub
    ''' <summary>
    ''' Filters keys while a line cell is edited. In price (2) and total (3), a typed period becomes
    ''' a comma, a comma passes, and other keys that are neither digits nor backspace have their
    ''' character replaced, so they are not typed as entered.
    ''' </summary>
    Private Sub validar_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim columna_validar = ConcursoAvesDataGridView.CurrentCell.ColumnIndex
        Dim caracter As Char = e.KeyChar

        If columna_validar = 2 Then
            If e.KeyChar = Convert.ToChar(46) Then
                e.KeyChar = Convert.ToChar(44)
            ElseIf e.KeyChar = Convert.ToChar(44) Then
            ElseIf Char.IsNumber(caracter) = False And caracter <> ChrW(Keys.Back) Then
                e.KeyChar = ""
            End If
        End If

        If columna_validar = 3 Then
            If e.KeyChar = Convert.ToChar(46) Then
                e.KeyChar = Convert.ToChar(44)
            ElseIf e.KeyChar = Convert.ToChar(44) Then
            ElseIf Char.IsNumber(caracter) = False And caracter <> ChrW(Keys.Back) Then
                e.KeyChar = ""
            End If
        End If

        ' Quantity (column 0) takes only digits and backspace, with no decimal separator, so
        ' quantities are whole numbers.
        If columna_validar = 0 Then
            If Char.IsNumber(caracter) = False And caracter <> ChrW(Keys.Back) Then
                e.KeyChar = ""
            End If
        End If
    End Sub

    Private Sub ConcursoAvesDataGridView_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ConcursoAvesDataGridView.KeyPress

    End Sub

    Private Sub ConcursoAvesDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ConcursoAvesDataGridView.KeyUp

    End Sub

End Class
