' Event handlers for the parejas form's menus, text boxes and grids. Copy commands clear the
' clipboard and put the selected cells, or all cells, of the Puestas, Parejas or Crias grid on it.
' Sex and parent commands write a value into selected cells of a fixed column of
' CriasDataGridView, then commit with Validate, CriasBindingSource.EndEdit and
' CriasTableAdapter.Update, in that order, so the edit reaches the database. Key presses in the
' parent and note boxes enable ToolStripButton2 and show an unsaved-changes status. Copy,
' print-preview and save commands play a background sound when Form1.ActivaSonido is checked, and
' a sound failure never stops the command.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Security.Cryptography.SHA512
Imports System.Data.SqlServerCe
Imports System.Net.Mail
Imports System.Drawing.Printing

Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the clipboard before checking the selection, so with no selected Puestas cells the
    ''' clipboard ends up empty rather than keeping older content. GetClipboardContent packs the
    ''' selected cells in the grid's clipboard formats, and any failure there or in SetDataObject is
    ''' shown to the user in a message box.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        My.Computer.Clipboard.Clear()
        If PuestasDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(PuestasDataGridView.GetClipboardContent())
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        ' The sound plays asynchronously with AudioPlayMode.Background. A missing
                        ' or unreadable file under Resource throws here and is swallowed, so the
                        ' copy still counts as done.
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        My.Computer.Clipboard.Clear()
        ' Selects every cell of the Parejas grid first, so the count check below fails only when
        ' the grid has no cells. The whole grid is copied, and the selection stays on all cells
        ' afterwards.
        ParejasDataGridView.SelectAll()
        If ParejasDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(ParejasDataGridView.GetClipboardContent())
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\guardar.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ' With no Puestas rows the preview is refused with a message that has today's date
        ' appended, and nothing else in the method runs.
        If PuestasDataGridView.RowCount = 0 Then
            MsgBox("Imposible visualizar imprimir, no hay registros para ello . . .    " & Today, MsgBoxStyle.Information, "CuniCria, no se puede visualizar")
            Exit Sub
        End If
        Try
            ' The shared field is set before SetupThePrinting runs, so it already holds this value
            ' during setup and while the preview renders PrintDocument1.
            imrpimircriasoparejas = "imprimepuestas"
            ' The preview is built only when SetupThePrinting returns True; otherwise the method
            ' ends without a message.
            If SetupThePrinting() = True Then
                Dim printpreview As New PrintPreviewDialog()
                printpreview.Document = PrintDocument1
                PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
                printpreview.WindowState = FormWindowState.Maximized
                printpreview.Icon = Form1.Icon
                printpreview.Text = "CuniCria, vista preliminar"
                printpreview.PrintPreviewControl.Zoom = 1.0
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
                ' ShowDialog blocks until the preview is closed. The dialog is disposed right
                ' after, because a form shown modally is not disposed when it closes.
                printpreview.ShowDialog()
                printpreview.Dispose()
            End If
        Catch ex As Exception
            ' Inside a Catch block the legacy Err object reflects the caught exception, so the
            ' message shows its description followed directly by its number, with no separator.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' KeyPress fires for character keys, Backspace included, but not for arrows or other
    ''' non-character keys. So only typing marks the record as changed and enables ToolStripButton2.
    ''' </summary>
    Private Sub CriadorTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CriadorTextBox.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ' The string "90" is converted to a number for the comparison. KeyPress runs before the
        ' new character is inserted, so TextLength is the old length: the notice first appears on
        ' the key pressed at 91 characters and then on every further key. The key itself is not
        ' blocked.
        If CriadorTextBox.TextLength > "90" Then
            ' On Error Resume Next stays active for the rest of the handler, so a failure while
            ' showing the message box is ignored.
            On Error Resume Next
            MsgBox("La nota es solo para 90 caracteres", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub N_padreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles N_padreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub


    ''' <summary>
    ''' Empty: unsaved changes are flagged only from KeyPress, so text that code or data binding
    ''' puts into this box does not mark the form as changed.
    ''' </summary>
    Private Sub N_padreTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N_padreTextBox1.TextChanged
    End Sub
    Private Sub AnillaPadreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnillaPadreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub AnillaPadreTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnillaPadreTextBox1.TextChanged
    End Sub
    Private Sub AñoPadreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AñoPadreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub AñoPadreTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AñoPadreTextBox1.TextChanged
    End Sub

    Private Sub PadreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PadreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        If PadreTextBox1.TextLength > "90" Then
            On Error Resume Next
            MsgBox("La nota es solo para 90 caracteres", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub NotaPadreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NotaPadreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ' Same flagging as the other boxes, but the notice threshold is 490 characters. As with
        ' the 90-character boxes, it only warns and lets the key through.
        If NotaPadreTextBox1.TextLength > "490" Then
            On Error Resume Next
            MsgBox("La nota es solo para 490 caracteres", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub AñoMadreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AñoMadreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub AnillaMadreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnillaMadreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub N_madreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles N_madreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    Private Sub MadreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MadreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        If MadreTextBox1.TextLength > "90" Then
            On Error Resume Next
            MsgBox("La nota es solo para 90 caracteres", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub NotaMadreTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NotaMadreTextBox1.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        If NotaMadreTextBox1.TextLength > "490" Then
            On Error Resume Next
            MsgBox("La nota es solo para 490 caracteres", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub MachoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MachoToolStripMenuItem.Click
        Dim row As DataGridViewRow
        ' The shared flag cargainfopuesta is raised before any cell changes, and this handler does
        ' not reset it.
        cargainfopuesta = True
        Try
            ' Walks every grid row and writes "M" only where the cell at column index 8 is
            ' selected, so several rows change in one pass when several cells are selected. The
            ' index is positional, so moving or inserting grid columns changes which field
            ' receives the code.
            For Each row In CriasDataGridView.Rows
                If Val(row.Cells(8).Selected) = True Then
                    row.Cells(8).Value = "M"
                End If
            Next
            ' Order matters: Validate commits the grid's current cell edit, EndEdit pushes the
            ' pending edit of the current row into its DataRow, and only then does Update write
            ' the modified Crias rows to the database. Skipping EndEdit could leave the row under
            ' edit out of the save.
            Validate()
            Me.CriasBindingSource.EndEdit()
            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
            ' colorporsexo runs only after a successful save; if Update throws, control jumps to
            ' the Catch and this call is skipped.
            colorporsexo()
        Catch ex As Exception
            ' Any exception ends the operation with an error message. If Update failed, the edited
            ' cells stay in the DataSet as pending changes.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub HembraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HembraToolStripMenuItem.Click
        Dim row As DataGridViewRow
        ' Same steps as the "M" command, with code "H": raise the flag, write to the selected
        ' column-8 cells, commit, play the sound, call colorporsexo.
        cargainfopuesta = True
        Try
            For Each row In CriasDataGridView.Rows
                If Val(row.Cells(8).Selected) = True Then
                    row.Cells(8).Value = "H"
                End If
            Next
            Validate()
            Me.CriasBindingSource.EndEdit()
            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
            colorporsexo()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub IndeterminadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndeterminadoToolStripMenuItem.Click
        Dim row As DataGridViewRow
        ' Same sequence as the other sex commands, writing "X" into the selected column-8 cells.
        cargainfopuesta = True
        Try
            For Each row In CriasDataGridView.Rows
                If Val(row.Cells(8).Selected) = True Then
                    row.Cells(8).Value = "X"

                End If
            Next
            Validate()
            Me.CriasBindingSource.EndEdit()
            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
            colorporsexo()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub VacioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VacioToolStripMenuItem.Click
        Dim row As DataGridViewRow
        cargainfopuesta = True
        Try
            For Each row In CriasDataGridView.Rows
                If Val(row.Cells(8).Selected) = True Then
                    ' Writes an empty string instead of a sex code into the selected column-8
                    ' cells, then commits exactly like the other three sex commands.
                    row.Cells(8).Value = ""

                End If
            Next
            Validate()
            Me.CriasBindingSource.EndEdit()
            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
            colorporsexo()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub MachoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MachoToolStripMenuItem.MouseMove
        ' Sets the cursor of the whole form, not of the menu item, and it stays a hand until some
        ' code assigns Me.Cursor again. The other MouseMove handlers that set Cursors.Hand work
        ' the same way.
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub HembraToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HembraToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub IndeterminadoToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IndeterminadoToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub VacioToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VacioToolStripMenuItem.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ParejasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasToolStripMenuItem.MouseMove
        ' Hovering puts a short description of the menu into the ayudas label.
        ayudas.Text = "Menú parejas"
    End Sub

    Private Sub CriasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CriasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Menú datos de la camada"
    End Sub

    Private Sub CríasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datoscriasxsa.Click

    End Sub

    Private Sub CríasToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles datoscriasxsa.MouseMove
        ayudas.Text = "Menú datos de las crías"
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Any error while switching TabControl4 to TabPage12 is ignored.
        On Error Resume Next
        TabControl4.SelectedTab = TabPage12
    End Sub
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Try
            Dim row As DataGridViewRow
            ' Filter and sort are removed first because the loop walks grid rows, and the grid
            ' holds only rows that pass the current filter. Without this, hidden Crias rows would
            ' be skipped.
            CriasBindingSource.RemoveFilter()
            CriasBindingSource.RemoveSort()
            For Each row In CriasDataGridView.Rows

                ' Every row's cell at column index 1 receives TriState.True, whose numeric value
                ' is -1, whether or not the cell is selected.
                row.Cells(1).Value = TriState.True
            Next
            Validate()
            Me.CriasBindingSource.EndEdit()
            ' Update saves the marked rows. AcceptChanges then marks every Crias row in the
            ' DataSet as unchanged, so later Update calls do not send these rows again.
            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            AviCDatosDataSet.Tables("Crias").AcceptChanges()
            ' Only the sort is restored, to IDcrias ascending. The filter removed above stays off,
            ' and any sort the user had chosen is replaced.
            CriasBindingSource.Sort = "IDcrias ASC"
            If Form1.ActivaSonido.Checked = True Then
                Try

                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            ' Any failure ends the command with an error message. If Update was the step that failed,
            ' the marked rows stay pending in the DataSet.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripMenuItem13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem13.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub DialogoVari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DialogoVari.Click
        ' TextBox1 is set before Show, so the value is in place when the Variedades form appears.
        ' BringToFront raises the form if it was already open behind other windows.
        Variedades.TextBox1.Text = "1"
        Variedades.Show()
        Variedades.BringToFront()
    End Sub

    Private Sub DialogoVari_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DialogoVari.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Try
            Dim row As DataGridViewRow
            ' An empty grid ends the command before anything is saved. Unlike the mark-all
            ' command, the filter is kept, so only visible rows can be changed.
            If CriasDataGridView.RowCount = 0 Then
                Exit Sub
            End If
            For Each row In CriasDataGridView.Rows
                ' Copies PadreTextBox1's text into each selected cell at column index 6; rows
                ' without a selected cell there keep their value.
                If row.Cells(6).Selected = True Then
                    row.Cells(6).Value = PadreTextBox1.Text
                End If
            Next
            Validate()
            Me.CriasBindingSource.EndEdit()
            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            ' As in the mark-all command, AcceptChanges after a successful Update leaves the Crias
            ' table with no pending changes, and the sort is reset to IDcrias ascending.
            AviCDatosDataSet.Tables("Crias").AcceptChanges()
            CriasBindingSource.Sort = "IDcrias ASC"
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripMenuItem15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem15.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Try
            Dim row As DataGridViewRow
            If CriasDataGridView.RowCount = 0 Then
                Exit Sub
            End If
            For Each row In CriasDataGridView.Rows
                ' Same as the Padre command but with MadreTextBox1's text. It targets the same
                ' column index 6, so whichever of the two commands runs last sets those cells.
                If row.Cells(6).Selected = True Then
                    row.Cells(6).Value = MadreTextBox1.Text

                End If
            Next
            Validate()
            Me.CriasBindingSource.EndEdit()
            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            AviCDatosDataSet.Tables("Crias").AcceptChanges()
            CriasBindingSource.Sort = "IDcrias ASC"
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripMenuItem23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem23.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem28_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem28.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub RegistrarLasA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrarLasA.Click
        ' Reuses Button1's click logic. That handler receives the menu item as sender, so any code
        ' in it that inspects sender sees RegistrarLasA rather than Button1.
        Call Button1_Click(sender, e)
    End Sub

    Private Sub RegistrarLasA_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RegistrarLasA.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        My.Computer.Clipboard.Clear()
        ' Same copy pattern as the Puestas command, for the selected Crias cells. The clipboard is
        ' cleared first, so it is left empty when nothing is selected.
        If CriasDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(CriasDataGridView.GetClipboardContent())
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem24.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        My.Computer.Clipboard.Clear()
        ' SelectAll changes the visible selection of the Crias grid, and it stays on all cells
        ' after the copy. A later column-8 or column-6 command would then apply to every row.
        CriasDataGridView.SelectAll()
        If CriasDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(CriasDataGridView.GetClipboardContent())
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\guardar.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem25_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem25.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        ' Delegates to Button4's click handler, passing the menu item as sender.
        Call Button4_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem26.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem8.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem11.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem19.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem20.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem21.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem22.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub CriasDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
End Class
