' Handles mouse, keyboard and menu events on the parejas form for its pairs grid and its seasons
' grid. Date cells and the season date box open the shared Calendario form at the pointer, tagging
' it with a code string: "1" for the pairs grid and "2" for the season box. Edits to either grid
' mark the form as having unsaved changes. The clear, renumber and season-select actions write
' straight back through their table adapters after Validate and EndEdit. Context menu items
' forward to other handlers of the class, copy grid cells to the clipboard or open the eliminar
' form with a code, and a sound plays when Form1's sound option is checked.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlServerCe
Imports System.Math
Imports System.IO.IsolatedStorage
Imports System.CodeDom.Compiler
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Management
Imports AxMSComCtl2

Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Double-clicking a date cell (column 3) of the pairs grid opens the calendar at the pointer,
    ''' starting on the cell's date or on today when the cell is empty. An empty grid or any other
    ''' column returns at once.
    ''' </summary>
    Private Sub ParejasDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasDataGridView.MouseDoubleClick

        If ParejasDataGridView.RowCount = 0 Then Exit Sub
        If ParejasDataGridView.CurrentCell.ColumnIndex <> 3 Then Exit Sub
        ayudas.Text = "Fecha de emparejamiento (o fecha de la boda) "
        If ParejasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then
            Calendario.AxMonthView1.Value = Today
        Else
            ' From here to the end of the handler any error is skipped, so a cell value that the
            ' month view rejects leaves it on its previous date and the calendar still opens.
            On Error Resume Next
            Calendario.AxMonthView1.Value = ParejasDataGridView.CurrentRow.Cells(3).Value

        End If
        Calendario.Top = MousePosition.Y
        Calendario.Left = MousePosition.X
        Calendario.Show()
        Calendario.BringToFront()
        ' The code "1" is written after Show, while the calendar is already visible; the season
        ' date box writes "2" the same way.
        Calendario.controlfechacalendario.Text = "1"
    End Sub

    ''' <summary>
    ''' Runs for any mouse button and before the double-click logic. Every exception is swallowed by
    ''' the Catch, so a failing step ends the handler silently.
    ''' </summary>
    Private Sub ParejasDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasDataGridView.MouseDown
        Try
            ' SelectedIndex is an Integer, so the string "1" is converted before comparing. On
            ' that tab the parent photo boxes lose their data bindings on every press.
            If TabControl2.SelectedIndex = "1" Then
                fotodelpadre.DataBindings.Clear()
                fotodelamadre.DataBindings.Clear()

            End If
            ' MouseButtons is the live button state of the control, not e.Button. A right press
            ' sets copiarporta to 1 even when the click lands outside column 3, because this runs
            ' before the column check.
            If MouseButtons = Windows.Forms.MouseButtons.Right Then
                copiarporta = 1
            End If


            If ParejasDataGridView.RowCount = 0 Then Exit Sub
            If ParejasDataGridView.CurrentCell.ColumnIndex <> 3 Then Exit Sub
            ' A right click on a date cell opens the same calendar as a double click, with the
            ' same help text and code "1".
            If MouseButtons = Windows.Forms.MouseButtons.Right Then

                If ParejasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then
                    Calendario.AxMonthView1.Value = Today
                Else
                    Calendario.AxMonthView1.Value = ParejasDataGridView.CurrentRow.Cells(3).Value


                End If
                ayudas.Text = "Fecha de emparejamiento (o fecha de la boda) "
                Calendario.Top = MousePosition.Y
                Calendario.Left = MousePosition.X
                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "1"
            End If

        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' The help text is left unchanged while tab index 2 is shown.
    ''' </summary>
    Private Sub ParejasDataGridView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasDataGridView.MouseMove
        If TabControl2.SelectedIndex = "2" Then Exit Sub
        ayudas.Text = "Registro de las parejas"
    End Sub

    ''' <summary>
    ''' Shows the hand cursor while the pointer is over a menu item; the same one-line body repeats
    ''' for the items that follow.
    ''' </summary>
    Private Sub ToolStripMenuItem4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub BorrarDat_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub BorrarTodo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub EliminarLaFilaSeleccionadaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub EliminarTodasLasFilasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub CopiarLoSele_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub CopiarTo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub VistaPreli_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Me.Cursor = Cursors.Hand
    End Sub


    Private Sub BuenoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub MaloToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub


    Private Sub NacidoToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub NoNacidoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PicadoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub RotoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub FallecidoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub NuevoHuevoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' A wheel turned down (negative Delta) moves to the next pair, and one turned up moves to the
    ''' previous pair; a Delta of 0 does nothing. In each direction both paths make the same single
    ''' move and start Timer3 only when tab index 1 is selected.
    ''' </summary>
    Private Sub ParejasDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasDataGridView.MouseWheel
        Try
            If e.Delta < 0 Then
                ' With Lgenecarpeta checked on tab 1 the handler returns right after starting
                ' Timer3, so the second Delta test is never reached.
                If Form1.Lgenecarpeta.Checked = True And TabControl2.SelectedIndex = "1" Then
                    ParejasBindingSource.MoveNext()

                    Timer3.Enabled = True
                    Exit Sub
                End If
                ParejasBindingSource.MoveNext()
                If TabControl2.SelectedIndex = "1" Then Timer3.Enabled = True
            End If

            If e.Delta > 0 Then
                If Form1.Lgenecarpeta.Checked = True And TabControl2.SelectedIndex = "1" Then
                    ParejasBindingSource.MovePrevious()
                    Timer3.Enabled = True

                    Exit Sub

                End If
                ParejasBindingSource.MovePrevious()
                If TabControl2.SelectedIndex = "1" Then Timer3.Enabled = True
            End If
        Catch ex As Exception
            ' Any error is cleared without a message.
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Starting to edit a season cell enables the save button, shows the unsaved-changes status and
    ''' sets cargainfopuesta. Nothing is written to the database here.
    ''' </summary>
    Private Sub TemporadaDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles TemporadaDataGridView.CellBeginEdit
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        cargainfopuesta = True

    End Sub

    ''' <summary>
    ''' The wheel moves the current cell to column 0 of the next or previous row, turning the wheel
    ''' down going forward.
    ''' </summary>
    Private Sub TemporadaDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TemporadaDataGridView.MouseWheel
        If e.Delta < 0 Then

            ' At the first or last row, or with no current cell, Item throws and On Error Resume
            ' Next skips the assignment, so the selection stays where it was.
            On Error Resume Next
            TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Item(0, TemporadaDataGridView.CurrentCell.RowIndex + 1)

        End If

        If e.Delta > 0 Then
            On Error Resume Next
            TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Item(0, TemporadaDataGridView.CurrentCell.RowIndex - 1)

        End If
    End Sub

    ''' <summary>
    ''' Puts column 0 back in first place, sized to the grid width divided by 1.6 (a 400-pixel grid
    ''' gives 250), then drops any filter and sort on the season list.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        TemporadaDataGridView.Columns(0).DisplayIndex = 0
        TemporadaDataGridView.Columns(0).Width = TemporadaDataGridView.Width / 1.6
        TemporadaBindingSource.RemoveFilter()
        TemporadaBindingSource.RemoveSort()

    End Sub

    ''' <summary>
    ''' Nothing happens when the season grid is empty; otherwise the eliminar form is shown with
    ''' code "3" and does the deleting itself.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click


        If TemporadaDataGridView.RowCount = 0 Then Exit Sub
        cargainfopuesta = True
        eliminar.control.Text = "3"
        eliminar.Show()
        eliminar.BringToFront()


    End Sub

    ''' <summary>
    ''' Opens the calendar at the pointer with code "2" for the season start date, starting on today
    ''' when the box is empty.
    ''' </summary>
    Private Sub FechaTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FechaTextBox.Click
        Calendario.Top = MousePosition.Y
        Calendario.Left = MousePosition.X
        If FechaTextBox.Text.ToString = "" Then
            Calendario.AxMonthView1.Value = Today
        Else
            ' A non-empty text is converted to a date here. A text that cannot be converted is
            ' skipped, and the calendar opens on whatever date it already showed.
            If IsDate(FechaTextBox.Text) Then Calendario.AxMonthView1.Value = FechaTextBox.Text

        End If
        Calendario.Show()
        Calendario.BringToFront()
        Calendario.controlfechacalendario.Text = "2"


    End Sub

    Private Sub FechaTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaTextBox.MouseMove
        ayudas.Text = "Una fecha de comienzo para la temporada"
    End Sub

    ''' <summary>
    ''' KeyPress runs before the new character is added, so TextLength is the length before this
    ''' key. Once it is over 490, every key shows the warning but is still accepted. The string
    ''' "490" is converted to a number for the comparison.
    ''' </summary>
    Private Sub NotaañoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NotaañoTextBox.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        If NotaañoTextBox.TextLength > "490" Then
            On Error Resume Next
            MsgBox("La nota es solo para 490 caracteres", MsgBoxStyle.Information)
        End If


    End Sub
    Private Sub NotaañoTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotaañoTextBox.TextChanged

    End Sub

    Private Sub TemporadaDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TemporadaDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the current season from column 0 into the status bar and ToolStripTextBox3. On Error
    ''' Resume Next skips both lines when there is no current row.
    ''' </summary>
    Private Sub TemporadaDataGridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TemporadaDataGridView.CurrentCellChanged
        On Error Resume Next

        ToolStripStatusLabel1.Text = "Temporada: " & TemporadaDataGridView.CurrentRow.Cells(0).Value
        ToolStripTextBox3.Text = TemporadaDataGridView.CurrentRow.Cells(0).Value

    End Sub

    ''' <summary>
    ''' Makes the clicked season the only row marked in column 1: every row is set to False, then
    ''' the current row to True.
    ''' </summary>
    Private Sub TemporadaDataGridView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TemporadaDataGridView.MouseUp
        Try
            If TemporadaDataGridView.RowCount = 0 Then Exit Sub
            Dim row As DataGridViewRow
            For Each row In TemporadaDataGridView.Rows
                row.Cells(1).Value = False
            Next
            TemporadaDataGridView.CurrentRow.Cells(1).Value = True
            ' The row index is kept in TextBox1 and saved in the user settings under the key
            ' posiciontemporada.
            TextBox1.Text = TemporadaDataGridView.CurrentCell.RowIndex
            SaveSetting("MyApp", "FormSettings", "posiciontemporada", TextBox1.Text)
            ' Validate and EndEdit push the pending cell edits into the data rows before Update
            ' writes the temporada table. AcceptChanges then marks the rows of the table named
            ' Temporada as unchanged. Any failure is shown in a message box.
            Validate()
            TemporadaBindingSource.EndEdit()
            TemporadaTableAdapter.Update(Me.AviCDatosDataSet.temporada)
            AviCDatosDataSet.Tables("Temporada").AcceptChanges()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button38_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button38.MouseMove
        ayudas.Text = "Registrar una nueva temporada de cría"

    End Sub

    Private Sub Button43_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button43.MouseMove
        ayudas.Text = "El botón actualizar debuelve el registro a su estado original. . . . ."

    End Sub

    Private Sub Button44_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button44.MouseMove
        ayudas.Text = "Eliminar el registro seleccionado "

    End Sub

    Private Sub TemporadaDataGridView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TemporadaDataGridView.MouseMove
        ayudas.Text = "Registro de temporadas"

    End Sub

    ''' <summary>
    ''' Reopens the options drop-down so the menu stays open after the toggle, then stores the
    ''' checked state under numeroauto. A failure to play the sound is ignored.
    ''' </summary>
    Private Sub ActivarNu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivarNu.Click
        OToolStripMenuItem.ShowDropDown()

        SaveSetting("MyApp", "FormSettings", "numeroauto", ActivarNu.Checked)
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav",
                                        AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
    Private Sub AñoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AñoTextBox.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

    End Sub

    ''' <summary>
    ''' Follows the same pattern as ActivarNu, with the checked state stored under
    ''' numeroautopuestas.
    ''' </summary>
    Private Sub ActivaParaP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivaParaP.Click
        OToolStripMenuItem.ShowDropDown()

        SaveSetting("MyApp", "FormSettings", "numeroautopuestas", ActivaParaP.Checked)
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav",
                                        AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Returns the span between two dates as years, months and days, such as "02-a 10-m 16-d", and
    ''' also assigns it to MiEdad.
    ''' </summary>
    Public Function TuEdad(ByVal dInicio As Date, ByVal dFin As Date) As String


        Dim D, m, a As Integer
        ' Each part starts as a plain difference of date fields. DateDiff with "yyyy" counts
        ' calendar-year boundaries crossed, not whole years, so the borrows below correct it.
        D = DateAndTime.Day(dFin) - DateAndTime.Day(dInicio)
        m = DatePart("m", dFin) - DatePart("m", dInicio)
        a = DateDiff("yyyy", dInicio, dFin)

        ' A negative day count borrows a month. DateSerial with day 0 gives the last day of
        ' dInicio's month, and the days left in that month are added to dFin's day. From 25 Mar
        ' 2020 to 10 Feb 2023, D = 10 - 25 = -15 becomes 31 - 25 + 10 = 16, and m = 2 - 3 - 1 =
        ' -2.
        If D < 0 Then
            D = DateAndTime.Day(DateSerial(Year(dInicio), Month(dInicio) + 1, 0))
            D = D - DateAndTime.Day(dInicio) + DateAndTime.Day(dFin)
            m = m - 1

        End If
        ' A negative month count borrows a year. Continuing the example, m = 12 - 2 = 10 and a = 3
        ' - 1 = 2.
        If m < 0 Then
            m = 12 + m
            a = a - 1

        End If
        Dim resultado As String
        ' "00" pads each number to two digits, and the letters, dash and space are copied as
        ' literal text.
        resultado = Format(a, "00-a ") & Format(m, "00-m ") & Format(D, "00-d")
        MiEdad = resultado
        Return resultado
    End Function

    ''' <summary>
    ''' Clicking the season box sends focus straight to foco, so the box does not keep the focus.
    ''' </summary>
    Private Sub ToolStripTextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.Click
        foco.Focus()
    End Sub

    Private Sub ToolStripTextBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox3.MouseMove
        Me.Cursor = Cursors.Help
        ayudas.Text = "Temporada de cría"

    End Sub

    Private Sub ToolStripTextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        foco.Focus()
    End Sub

    Private Sub BorrarCeldax_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand

    End Sub

    Private Sub BorrarLaColumnaS_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Runs ToolStripButton3's click handler with the same sender and arguments.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ToolStripButton3_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem7.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Runs Button26's click handler with the same sender and arguments.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Button26_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem14.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Sets only the current cell to null and saves immediately. Any failure, including having no
    ''' current cell, is shown to the user.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Try
            ParejasDataGridView.CurrentCell.Value = DBNull.Value
            Validate()
            ParejasBindingSource.EndEdit()
            ParejasTableAdapter.Update(Me.AviCDatosDataSet.Parejas)
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav",
                                        AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem10.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Empties columns 0 to 3 of the current row but keeps the row itself. As with the single-cell
    ''' clear, a failure here is shown to the user.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Try
            ParejasDataGridView.CurrentRow.Cells(0).Value = DBNull.Value
            ParejasDataGridView.CurrentRow.Cells(1).Value = DBNull.Value
            ParejasDataGridView.CurrentRow.Cells(2).Value = DBNull.Value
            ParejasDataGridView.CurrentRow.Cells(3).Value = DBNull.Value
            Validate()
            ParejasBindingSource.EndEdit()

            ParejasTableAdapter.Update(Me.AviCDatosDataSet.Parejas)
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav",
                                        AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem12.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Renumbers column 0 as 1, 2, 3 and so on in grid row order, then saves. Filter and sort are
    ''' removed first, so every pair is visible and the numbers follow the unsorted order; with
    ''' three rows the values become 1, 2 and 3.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Try
            ParejasBindingSource.RemoveFilter()
            ParejasBindingSource.RemoveSort()
            For Each row As DataGridViewRow In ParejasDataGridView.Rows
                row.Cells(0).Value = row.Cells(0).RowIndex + 1
            Next
            Validate()
            ParejasBindingSource.EndEdit()
            ParejasTableAdapter.Update(Me.AviCDatosDataSet.Parejas)
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav",
                                        AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem9.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click


        ' The clipboard is cleared first, so when no cell is selected it ends up empty rather than
        ' holding older content.
        My.Computer.Clipboard.Clear()
        If ParejasDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try

                Clipboard.SetDataObject(
                    ParejasDataGridView.GetClipboardContent())
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav",
                                                AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem16.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click

        My.Computer.Clipboard.Clear()
        ' Every cell is selected before the count check, so the whole pairs grid is copied and the
        ' old selection is replaced.
        ParejasDataGridView.SelectAll()
        If ParejasDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(
                    ParejasDataGridView.GetClipboardContent())
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav",
                                                AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem17_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem17.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Runs Button27's click handler with the same sender and arguments.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Button27_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem18.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub JaulaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub JaulaTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs ToolStripButton4's click handler with the same sender and arguments.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ToolStripButton4_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Returns when PuestasDataGridView is empty. Otherwise it sets cargainfopuesta and opens
    ''' eliminar with code "2", as Button44 does with "3" for the seasons.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        If PuestasDataGridView.RowCount = 0 Then Exit Sub
        cargainfopuesta = True
        eliminar.control.Text = "2"
        eliminar.Show()
        eliminar.BringToFront()
    End Sub

End Class
