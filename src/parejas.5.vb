' Event handlers for a breeding-records form that adds seasons, pairs and litters to three data
' tables, discards or reloads edits, prints grids and shows hover hints. Each add handler follows
' the same path: clear filter and sort, sort by the ID column, AddNew, Validate, EndEdit, table
' adapter Update, then Fill and MoveLast so the grid shows the saved row. Adding a pair needs at
' least one season row, saves any pending pair edits first and then calls the litter handler, so a
' first litter is created with the pair. Pair and season adds are capped while Form1's license
' field holds none of the accepted values. Key presses and cell edits enable the undo button and
' the unsaved-changes label, and the undo and add handlers reset them.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Data.OleDb
Imports System.ComponentModel
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class parejas
    Inherits System.Windows.Forms.Form

#Region "parejas"

    ''' <summary>
    ''' Adds a new pair and its first litter. The steps run in this order: license cap, season
    ''' check, optional sound, save of pending edits, insert of the new row, default values, second
    ''' save and reload, photo rebinding, and then the litter handler.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The cap applies only when the license text matches none of the listed values, because
        ' every comparison is joined with And.
        If Form1.NumeroLicencia.Text <> "<LICENSE_KEY_1>" And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_2>" _
            And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_3>" And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_4>" And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_5>" And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_6>" Then
            ' The filter is removed first, so Count covers every pair and not just the visible
            ' ones. For example, with 5 stored pairs and a filter showing 2, the cap still
            ' applies.
            ParejasBindingSource.RemoveFilter()
            If ParejasBindingSource.Count >= 5 Then
                ' Yes opens the licensing page with the system's default handler for the link. No
                ' opens the Licencia form. Both answers leave without adding a pair.
                If MsgBox("El programa esta funcionando en modo de prueba y requiere de licencia.   ¿Deseas ir a la Web para ver como obtener una licencia?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "CuniCria 1.0 licencia") = MsgBoxResult.Yes Then
                    Dim p As New System.Diagnostics.Process
                    With p
                        .StartInfo.FileName = "http://www.licencias.example/"
                        .Start()
                    End With
                    Exit Sub
                Else
                    Licencia.Show()
                    Licencia.BringToFront()
                    Exit Sub
                End If
            End If
        End If
        ' A pair can only be created inside a season, so an empty season grid stops the handler
        ' before anything is changed.
        If TemporadaDataGridView.RowCount = 0 Then MsgBox("Imposible, no hay ninguna temporada para agregar una pareja . . .  Crea primero una temporada de cría para luego crear la pareja ", MsgBoxStyle.Information) : Exit Sub
        If Form1.ActivaSonido.Checked = True Then
            ' Play a file.
            Try
                ' The sound is optional. A missing or unplayable wave file is ignored so it cannot
                ' block the insert.
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", _
                   AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
        ' The shared flag is set before the binding source is changed. The other add handlers and
        ' the pair grid's CellBeginEdit handler set it as well.
        cargainfopuesta = True
        Try
            ' The string "1" is compared with SelectedIndex, so this is True only while the second
            ' tab page is showing. The photo bindings exist only in that case.
            If TabControl2.SelectedIndex = "1" = True Then
                ' The photo bindings are removed for the duration of the save, insert and reload.
                ' They are added again after the final reload only if the folder option is off.
                fotodelpadre.DataBindings.Clear()
                fotodelamadre.DataBindings.Clear()
            End If
            ' The undo button is enabled only by the edit handlers, so it serves as the
            ' unsaved-changes marker. Those edits are committed before the new row is added.
            If ToolStripButton2.Enabled = True Then 'si hay cambios sin guardar, los guardamos
                Me.Validate()
                Me.ParejasBindingSource.EndEdit()
                Me.ParejasTableAdapter.Update(Me.AviCDatosDataSet.Parejas)
                ' After the reload, the grid reflects the database before the new row is appended.
                Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
                ToolStripButton2.Enabled = False
                ToolStripStatusLabel5.Enabled = False
                ToolStripStatusLabel5.Text = "Sin cambios"
            End If
            'insertamos nuevo
            Me.ParejasBindingSource.RemoveFilter()
            Me.ParejasBindingSource.RemoveSort()
            ' With the sort on IDparejas ascending, MoveLast after AddNew or Fill lands on the
            ' last row in ID order.
            Me.ParejasBindingSource.Sort = "IDparejas ASC"
            Me.ParejasBindingSource.AddNew() : Me.ParejasBindingSource.MoveLast()
            ' Column 0 of every grid row is rewritten as the row position plus one. For example,
            ' with three rows, the values become 1, 2 and 3 from top to bottom, including the new
            ' row.
            If ActivarNu.Checked = True Then
                For Each row As DataGridViewRow In ParejasDataGridView.Rows 'para numerar autmaticamente la nueva pareja
                    row.Cells(0).Value = row.Cells(0).RowIndex + 1
                Next
            End If
            If ToolStripMenuItem67.Checked = True Then
                ' When the menu option is checked, the new pair's pairing date defaults to today's
                ' date.
                ParejasBindingSource.Current("FechaEmparjamiento") = Today
            End If

            ' The breeder field is filled from values saved under MyApp/FormSettings. If more than
            ' one option is checked, the last matching If wins, so UtilizarMiNom overrides the
            ' other two.
            If ToolStripMenuItem1.Checked = True Then
                If UtilizarMiNúmeroDeCriad.Checked = True Then
                    CriadorTextBox.Text = GetSetting("MyApp", "FormSettings", "avinumerocrix")
                End If
                If UtilizarElNo.Checked = True Then
                    CriadorTextBox.Text = GetSetting("MyApp", "FormSettings", "NombreAviariox")
                End If
                If UtilizarMiNom.Checked = True Then
                    CriadorTextBox.Text = GetSetting("MyApp", "FormSettings", "avinombrex")
                End If
            End If
            ' This second commit saves the new row together with the defaults set above. Fill and
            ' MoveLast then show the saved row as current.
            Me.Validate()
            Me.ParejasBindingSource.EndEdit()
            Me.ParejasTableAdapter.Update(Me.AviCDatosDataSet.Parejas)
            Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
            ParejasBindingSource.MoveLast() 'nos movemos al ultimo registro
            ' When the folder option is off, the photos come from the FotoPadre and FotoMadre
            ' fields through bindings. When it is on, the pictures are only blanked here.
            If Form1.Lgenecarpeta.Checked = False Then
                If TabControl2.SelectedIndex = "1" = True Then
                    fotodelpadre.DataBindings.Add(New Binding("IMAGE", ParejasBindingSource, "FotoPadre", True))
                    fotodelamadre.DataBindings.Add(New Binding("IMAGE", ParejasBindingSource, "FotoMadre", True))
                End If
            End If
            If Form1.Lgenecarpeta.Checked = True Then
                If TabControl2.SelectedIndex = "1" = True Then
                    Try
                        fotodelpadre.Image = Nothing
                    Catch ex As Exception
                        fotodelpadre.Image = Nothing
                        Err.Clear()
                    End Try
                    Try
                        fotodelamadre.Image = Nothing
                    Catch ex As Exception
                        fotodelamadre.Image = Nothing
                        Err.Clear()
                    End Try
                End If
            End If

            ' The litter handler is called directly with the same arguments, so each new pair gets
            ' a first litter row straight away.
            ToolStripButton4_Click(sender, e)
        Catch ex As Exception
            ' Any failure in the insert path, including the litter call, ends up here as a message
            ' showing the error text followed by its number.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .") ' capturamos otros errores
            Err.Clear()
        End Try
    End Sub

#End Region

#Region "Puestas"

    ''' <summary>
    ''' Adds a litter row, optionally fills its dates, saves it and reloads the table so the new row
    ''' becomes current.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            cargainfopuesta = True
            Me.PuestasBindingSource.RemoveFilter()
            Me.PuestasBindingSource.RemoveSort()
            Me.PuestasBindingSource.Sort = "IDpuestas ASC"
            Me.PuestasBindingSource.AddNew() : Me.PuestasBindingSource.MoveLast()
            ' Dates are derived from the calendar value plus two day counts. For example, with a
            ' calendar date of 1 March, TextBox2 set to 7 and TextBox3 set to 14, the banding date
            ' is 8 March and the leave date is 22 March.
            If ToolStripMenuItem2.Checked = True Then
                FechaNacerTextBox.Text = AxMonthView1.Value
                Dim test As Date = CType(AxMonthView1.Value, Date)
                ' CDbl fails on blank or non-numeric text. The error jumps to the catch before
                ' Validate and Update run, so the save steps are skipped.
                FechaAnillarTextBox1.Text = DateAdd(DateInterval.Day, CDbl(TextBox2.Text), test)
                FechaSalirTextBox1.Text = DateAdd(DateInterval.Day, CDbl(TextBox2.Text) + CDbl(TextBox3.Text), test)
            End If
            Me.Validate()
            Me.PuestasBindingSource.EndEdit()
            Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)
            Me.PuestasTableAdapter.Fill(Me.AviCDatosDataSet.Puestas)
            PuestasBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .") ' capturamos otros errores
            Err.Clear()
        End Try
    End Sub

    Private Sub MenuStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip1.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub BindingNavigator1_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' soloNumeros receives the character's code. Its result becomes Handled, so a True return
        ' drops the keystroke. The KeyPress handlers below all follow the same pattern.
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub

    Private Sub incubacion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub
    Private Sub ovoscopio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub
    Private Sub diasanacer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub
    Private Sub diasanillar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub
    Private Sub diassalir_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub
    Private Sub PuestasDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A right-button press sets copiarporta to 2 before any other check, even when the litter
        ' grid is empty.
        If MouseButtons = Windows.Forms.MouseButtons.Right Then copiarporta = 2 'nos indica en donde cojones poner los datos pues aparentemente no paso nada a criasDatagridview
        If PuestasDataGridView.RowCount = 0 Then Exit Sub
        If PuestasDataGridView.CurrentCell.ColumnIndex = 1 Then
            If MouseButtons = Windows.Forms.MouseButtons.Right Then
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves pending litter edits and always returns 0. Save errors are shown in a message.
    ''' </summary>
    Public Function buscarprimerafecha() As Integer
        Try
            ' RefreshEdit acts on the current cell in edit mode. The save then pushes the litter
            ' table to the database without reloading it.
            PuestasDataGridView.RefreshEdit()
            Me.Validate()
            Me.PuestasBindingSource.EndEdit()
            Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .") ' capturamos otros errores
            Err.Clear()
        End Try
        Return 0
    End Function
    Private Sub ToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub AplicarFechaACeldaSeleccionadaToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
        ' Hover hints go to the ayudas label. This one explains the date menu item, and the next
        ' one shows today's date.
        ayudas.Text = "Aplicar fecha seleccionada a la celda"
    End Sub
    Private Sub SeleccionaHoyToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
        ayudas.Text = Today
    End Sub
    Private Sub NotaPadreTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Any keystroke in the note box marks the form as having unsaved changes by enabling the
        ' undo button and the status label.
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub
    ''' <summary>
    ''' Each page draws a header chosen by the imrpimircriasoparejas mode string at position 50, 70.
    ''' The grid printer then draws the grid body.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            Using mybrush As SolidBrush = New SolidBrush(Color.Black), myfont As Font = New Font("Arial", 9, FontStyle.Bold) 'creamos una texto negro

            ' The current-litter header reads CurrentRow in both the pair grid and the litter
            ' grid. If either grid has no current row, the error goes to the catch and the message
            ' is shown.
            If imrpimircriasoparejas = "imprimecrias" Then  'imprimimos la puesta actual
                e.Graphics.DrawString("Pareja: " & ParejasDataGridView.CurrentRow.Cells(0).Value & "    Puesta: " & PuestasDataGridView.CurrentRow.Cells(0).Value, myfont, mybrush, 50, 70)
            End If
            If imrpimircriasoparejas = "imprimeparejas" Then  'imprimimos la parejas
                e.Graphics.DrawString("Parejas: ", myfont, mybrush, 50, 70)
            End If
            If imrpimircriasoparejas = "imprimepuestas" Then  'imprimimos la puestas
                e.Graphics.DrawString("Puestas: ", myfont, mybrush, 50, 70)
            End If
            If imrpimircriasoparejas = "imprimeinforme" Then  'imprimimos el informe de camadas
                e.Graphics.DrawString("Informe de camadas ", myfont, mybrush, 50, 70)
            End If
            If imrpimircriasoparejas = "imprimedatocrias" Then  'imprimimos el informe de crías
                e.Graphics.DrawString("Informe de crías ", myfont, mybrush, 50, 70)
            End If
            End Using
            ' The printer's return value sets HasMorePages, so PrintPage is raised again for each
            ' further page until it returns False.
            If MyDataGridViewPrinter.DrawDataGridView(e.Graphics) = True Then 'invocamos al datagrid y si quedan mas paginas generamos automaticamente nuevas hojas
                e.HasMorePages = True
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .joder ") ' capturamos otros errores
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the pairs without filter or sort, restores the column order and widths, and, in
    ''' folder mode on the second tab, loads the two photos from file paths.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Try
            Me.ParejasBindingSource.RemoveFilter()
            Me.ParejasBindingSource.RemoveSort()
            Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
            Me.ParejasBindingSource.Sort = "IDparejas ASC"
            ParejasDataGridView.Columns(0).DisplayIndex = 0 'iddpareja
            ParejasDataGridView.Columns(1).DisplayIndex = 1 'criadornumero
            ParejasDataGridView.Columns(2).DisplayIndex = 2
            ParejasDataGridView.Columns(3).DisplayIndex = 3
            ParejasDataGridView.Columns(4).DisplayIndex = 4
            ' Widths are fractions of the form width. For example, a form 1200 pixels wide gives
            ' 60, 100, 300 and about 133 pixels for the first four columns.
            ParejasDataGridView.Columns(0).Width = Me.Width / 20 'id
            ParejasDataGridView.Columns(1).Width = Me.Width / 12 'criador
            ParejasDataGridView.Columns(2).Width = Me.Width / 4 'observaciones general de la pareja
            ParejasDataGridView.Columns(3).Width = Me.Width / 9 'fecha inicio
            If Form1.Lgenecarpeta.Checked = True Then
                If TabControl2.SelectedIndex = "1" = True Then
                    ' In folder mode, the first line of Tratamiento1TextBox holds the father's
                    ' photo path and the second holds the mother's. ReDim Preserve sizes the array
                    ' to three elements, so indexes 0 and 1 exist even when the text has fewer
                    ' lines, and absent lines become Nothing.
                    Dim stringbuscado() As String = Tratamiento1TextBox.Lines
                    ReDim Preserve stringbuscado(2)
                    Try
                        Me.fotodelpadre.ImageLocation = stringbuscado(0)
                    Catch ex As Exception
                        fotodelpadre.Image = Nothing
                        Err.Clear()
                    End Try
                    Try
                        Me.fotodelamadre.ImageLocation = stringbuscado(1)
                    Catch ex As Exception
                        fotodelamadre.Image = Nothing
                        Err.Clear()
                    End Try
                End If
            End If
            If Form1.ActivaSonido.Checked = True Then
                ' Play a file.
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", _
                       AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .") ' capturamos otros errores
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton3.MouseMove
        ayudas.Text = "Nueva pareja "
    End Sub

    Private Sub ToolStripButton4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton4.MouseMove
        ayudas.Text = "Nueva puesta "
    End Sub

    Private Sub ToolStripButton1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton1.MouseMove
        ayudas.Text = "Guardar todos los cambios "
    End Sub

    ''' <summary>
    ''' Discards unsaved edits by reloading all three tables from the database, then reselects the
    ''' rows that were current before and resets the unsaved-changes markers.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If ParejasDataGridView.RowCount = 0 Then Exit Sub
        Try
            ' The row indexes are kept as strings and converted back when used as row indexes. A
            ' grid that was empty before the reload leaves its index as an empty string.
            Dim a As String
            Dim b As String
            Dim c As String
            a = ""
            b = ""
            c = ""
            If ParejasDataGridView.RowCount <> 0 Then
                a = ParejasDataGridView.CurrentCell.RowIndex
            End If
            If PuestasDataGridView.RowCount <> 0 Then
                b = PuestasDataGridView.CurrentCell.RowIndex
            End If
            If CriasDataGridView.RowCount <> 0 Then
                c = CriasDataGridView.CurrentCell.RowIndex
            End If
            ' The reload replaces every in-memory change, including edits the user never saved.
            ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
            PuestasTableAdapter.Fill(Me.AviCDatosDataSet.Puestas)
            CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
            If ParejasDataGridView.RowCount <> 0 Then
                ' The previous index is reused as it stands. If a reload returns fewer rows, or an
                ' index is still empty, the error goes to the catch. That catch only clears the
                ' error, so the markers and sound that follow are skipped without any message.
                ParejasDataGridView.Rows(a).Selected = True
                ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(a).Cells(1)
            End If
            If PuestasDataGridView.RowCount <> 0 Then
                PuestasDataGridView.Rows(b).Selected = True
                PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(b).Cells(1)
            End If
            If CriasDataGridView.RowCount <> 0 Then
                CriasDataGridView.Rows(c).Selected = True
                CriasDataGridView.CurrentCell = CriasDataGridView.Rows(c).Cells(1)
            End If
            ToolStripButton2.Enabled = False
            ToolStripStatusLabel5.Enabled = False
            ToolStripStatusLabel5.Text = "Sin cambios"
            If Form1.ActivaSonido.Checked = True Then
                ' Play a file.
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", _
                       AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub ToolStripButton2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseMove
        ayudas.Text = "Deshacer los cambios "
    End Sub

    Private Sub ToolStripButton5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton5.MouseMove
        ayudas.Text = "Actualizar / refrescar registros "
    End Sub

    Private Sub ToolStripButton6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton6.MouseMove
        ayudas.Text = "Eliminar un registro de pareja "
    End Sub

    Private Sub ParejasBindingNavigator_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasBindingNavigator.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

#End Region

#Region "temporadas"

    ''' <summary>
    ''' Adds a new breeding season. Without an accepted license, only one season is allowed;
    ''' otherwise it uses the same add, save, reload and move-last path as the pair and litter
    ''' handlers.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        If Form1.NumeroLicencia.Text <> "<LICENSE_KEY_1>" And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_2>" _
            And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_3>" And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_4>" And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_5>" And Form1.NumeroLicencia.Text <> "<LICENSE_KEY_6>" Then
            ' The season cap is one row, while the pair cap is five. The Count here is taken
            ' without first removing the filter.
            If TemporadaBindingSource.Count >= 1 Then
                If MsgBox("El programa esta funcionando en modo de prueba y requiere de licencia.   ¿Deseas ir a la Web para ver como obtener una licencia?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "CuniCria 1.0 licencia") = MsgBoxResult.Yes Then
                    Dim p As New System.Diagnostics.Process
                    With p
                        .StartInfo.FileName = "http://www.licencias.example/"
                        .Start()
                    End With
                    Exit Sub
                Else
                    Licencia.Show()
                    Licencia.BringToFront()
                    Exit Sub
                End If
            End If
        End If
        Try
            cargainfopuesta = True
            Me.TemporadaBindingSource.RemoveFilter()
            Me.TemporadaBindingSource.RemoveSort()
            Me.TemporadaBindingSource.Sort = "IDtemporada ASC"
            ' No MoveLast follows AddNew. The new row is committed by EndEdit and selected only
            ' after the reload.
            Me.TemporadaBindingSource.AddNew()
            Me.Validate()
            Me.TemporadaBindingSource.EndEdit()
            Me.TemporadaTableAdapter.Update(Me.AviCDatosDataSet.temporada)
            Me.TemporadaTableAdapter.Fill(Me.AviCDatosDataSet.temporada)
            TemporadaBindingSource.MoveLast()
            If Form1.ActivaSonido.Checked = True Then
                ' Play a file.
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", _
                       AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .") ' capturamos otros errores
            Err.Clear()
        End Try

    End Sub

#End Region

    Private Sub NodrizanumeroTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub NodrizanotaTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NodrizanotaTextBox.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Starting a cell edit in the pair grid marks unsaved changes and sets the shared flag, just
    ''' as the add handlers do.
    ''' </summary>
    Private Sub ParejasDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles ParejasDataGridView.CellBeginEdit
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        cargainfopuesta = True
    End Sub

    Private Sub ParejasDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ParejasDataGridView.KeyPress
        ' Character code 6 is replaced with code 0 (Keys.None) before the grid processes it. All
        ' other characters pass through unchanged.
        If e.KeyChar = Convert.ToChar(6) Then
            e.KeyChar = Convert.ToChar(Keys.None)
        End If
    End Sub

End Class
