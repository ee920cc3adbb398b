' Event handlers for Form1 that act on PajarosDataGridView and the record's text boxes.
' Context-menu items cycle the grid's cell border style and store it with SaveSetting, copy the
' current cell to the clipboard, and write a fixed text into every selected cell of column 7
' before committing through Validate, PajarosBindingSource.EndEdit and PajarosTableAdapter.Update.
' Other popup items only forward to toolbar button handlers. The text boxes flag unsaved changes
' on key presses, put hint text in ayudas on mouse move and open Calendario at the pointer. The
' ActivaSonido check gates every sound, and both saved settings go under MyApp/FormSettings.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances the grid's border style one step per click in the cycle None, Single,
    ''' SingleHorizontal, SingleVertical, then back to None. Any other style, such as Raised,
    ''' matches none of the tests, so it is left as is and nothing is saved. On an empty grid
    ''' nothing happens at all, not even the sound.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        If Me.PajarosDataGridView.RowCount = 0 Then Exit Sub

        If Me.ActivaSonido.Checked = True Then


            ' A missing or unplayable sound file only raises an exception here, and it is
            ' swallowed so the style change below still runs.
            Try

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)


            Catch er As Exception
                Err.Clear()
            End Try

        End If

        Try

            ' Each branch ends in Exit Sub because the tests run in sequence. Without it, None
            ' would become Single, then match the next test, and so on, ending back at None after
            ' a single click.
            If Me.PajarosDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.None Then
                Me.PajarosDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.Single

                ' The new style is written under estiloinforme2x right after it is set, so the
                ' stored value always matches what the grid shows after the click.
                SaveSetting("MyApp", "FormSettings", "estiloinforme2x", Me.PajarosDataGridView.CellBorderStyle)
                Exit Sub
            End If

            If Me.PajarosDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.Single Then
                Me.PajarosDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal

                SaveSetting("MyApp", "FormSettings", "estiloinforme2x", Me.PajarosDataGridView.CellBorderStyle)
                Exit Sub
            End If

            If Me.PajarosDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal Then
                Me.PajarosDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical

                SaveSetting("MyApp", "FormSettings", "estiloinforme2x", Me.PajarosDataGridView.CellBorderStyle)
                Exit Sub
            End If


            If Me.PajarosDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical Then
                Me.PajarosDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.None

                SaveSetting("MyApp", "FormSettings", "estiloinforme2x", Me.PajarosDataGridView.CellBorderStyle)
                Exit Sub
            End If

        Catch er As Exception
            ' Err still holds the caught exception here, so its description and number are shown
            ' joined with no separator between them.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try



    End Sub

    Private Sub RegistroContext_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RegistroContext.Opening
        Me.RegistroContext.Cursor = Cursors.Hand

        ' On an empty grid the column check is skipped, so ToolStripMenuItem18 and the paste item
        ' keep whatever state the previous opening left them in.
        If Me.PajarosDataGridView.RowCount <> 0 Then


            ' Columns 5, 8 and 10 disable ToolStripMenuItem18 and hide paste. The Else branch
            ' re-enables ToolStripMenuItem18 and shows paste again; copy and paste set whether it is enabled.
            If PajarosDataGridView.CurrentCell.ColumnIndex = 5 Or PajarosDataGridView.CurrentCell.ColumnIndex = 8 Or PajarosDataGridView.CurrentCell.ColumnIndex = 10 Then
                ToolStripMenuItem18.Enabled = False
                PegarEnLaSelecciónToolStripMenuItem.Visible = False

            Else
                ToolStripMenuItem18.Enabled = True
                PegarEnLaSelecciónToolStripMenuItem.Visible = True

            End If
        End If
    End Sub


    Private Sub PajarosDataGridView_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles PajarosDataGridView.CellMouseClick

        ' Errors are skipped rather than caught. If there is no current cell, or its Value is
        ' Nothing, ToString fails and the status label keeps its previous text. A database null
        ' shows as an empty string, since DBNull.ToString returns one.
        On Error Resume Next

        ToolStripStatusLabel2.Text = Me.PajarosDataGridView.CurrentCell.Value.ToString

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        ' On an empty grid there is no current cell to copy, so the clipboard is left untouched.
        If Me.PajarosDataGridView.RowCount = 0 Then Exit Sub
        Try

            ' The clipboard is emptied first, so a failed copy leaves it blank rather than holding
            ' older text. SetText rejects an empty string, so copying an empty or database-null
            ' cell ends with a cleared clipboard and the error swallowed.
            Clipboard.Clear()
            Clipboard.SetText(Me.PajarosDataGridView.CurrentCell.Value.ToString)
        Catch er As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub estado_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles estado.Opening
        Me.estado.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click

        ' Shows estado again and writes the text now in ToolStripTextBox6 to the registry under
        ' eventopersonalpajarosx. PersonalizadoToolStripMenuItem_Click later writes this same text
        ' into the grid.
        estado.Show()

        SaveSetting("MyApp", "FormSettings", "eventopersonalpajarosx", Me.ToolStripTextBox6.Text)

        If Me.ActivaSonido.Checked = True Then

            Try

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)


            Catch er As Exception
                Err.Clear()
            End Try

        End If

    End Sub

    Private Sub ToolStripMenuItem6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem6.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PersonalizadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonalizadoToolStripMenuItem.Click

        Try



            ' Walks every grid row but changes only column 7 cells that are selected; selected
            ' cells in other columns are ignored. Val applied to the Boolean Selected gives -1 for
            ' True and 0 for False, so this test matches the Selected = True test in
            ' PropioToolStripMenuItem_Click.
            For Each Columnas As DataGridViewRow In PajarosDataGridView.Rows

                If Val(Columnas.Cells(7).Selected) = -1 Then
                    ' The value is read from ToolStripTextBox6, the same text that
                    ' ToolStripMenuItem6_Click saved to the registry.
                    Columnas.Cells(7).Value() = ToolStripTextBox6.Text.ToString
                End If

            Next

            ' The order matters. Validate commits the focused control's edit, and EndEdit pushes
            ' the binding source's pending row edit into AviCDatosDataSet.Pajaros. Only then does
            ' Update send the table's changed rows to the database. Without EndEdit, the current
            ' row's new value could be left out of the update. If no column 7 cell was selected,
            ' Update still runs and saves any other pending changes.
            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            ' estado is closed only after a successful save, because any exception above jumps
            ' straight to the Catch.
            estado.Close()


            If Me.ActivaSonido.Checked = True Then

                ' The save sound plays last, so it is heard only when Update succeeded and estado
                ' was closed.
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

            End If

        Catch ex As Exception
            ' Any failure while saving is shown in a message. The grid keeps the new values
            ' in memory, estado stays open and no sound plays.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same write-and-save sequence as PersonalizadoToolStripMenuItem_Click. The value
    ''' written is this menu item's own caption, and Selected is compared directly with True.
    ''' </summary>
    Private Sub PropioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropioToolStripMenuItem.Click
        Try

            For Each Columnas As DataGridViewRow In PajarosDataGridView.Rows

                If Columnas.Cells(7).Selected = True Then
                    Columnas.Cells(7).Value() = PropioToolStripMenuItem.Text.ToString
                End If

            Next

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            estado.Close()

            If Me.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Writes CompradoToolStripMenuItem's caption into each selected column 7 cell. The text stored
    ''' in the database is exactly the item's Text, so renaming the item changes what later saves
    ''' record.
    ''' </summary>
    Private Sub CompradoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompradoToolStripMenuItem.Click
        Try

            For Each Columnas As DataGridViewRow In PajarosDataGridView.Rows

                If Val(Columnas.Cells(7).Selected) = -1 Then
                    Columnas.Cells(7).Value() = CompradoToolStripMenuItem.Text.ToString
                End If

            Next

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            estado.Close()

            If Me.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern with CambiadoToolStripMenuItem's caption as the value. Rows whose
    ''' column 7 cell is not selected keep their old value.
    ''' </summary>
    Private Sub CambiadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiadoToolStripMenuItem.Click
        Try

            For Each Columnas As DataGridViewRow In PajarosDataGridView.Rows

                If Val(Columnas.Cells(7).Selected) = -1 Then
                    Columnas.Cells(7).Value() = CambiadoToolStripMenuItem.Text.ToString
                End If

            Next

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            estado.Close()

            If Me.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern with CedidoToolStripMenuItem's caption. Update runs once after the
    ''' loop, so all selected cells are sent in one call, and a failure leaves them changed only in
    ''' memory.
    ''' </summary>
    Private Sub CedidoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CedidoToolStripMenuItem.Click
        Try

            For Each Columnas As DataGridViewRow In PajarosDataGridView.Rows

                If Val(Columnas.Cells(7).Selected) = -1 Then
                    Columnas.Cells(7).Value() = CedidoToolStripMenuItem.Text.ToString
                End If

            Next

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            estado.Close()

            If Me.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()

        End Try


    End Sub

    ''' <summary>
    ''' Follows the same pattern with RegaladoToolStripMenuItem's caption. When several column 7
    ''' cells are selected, each one gets the same text.
    ''' </summary>
    Private Sub RegaladoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegaladoToolStripMenuItem.Click
        Try

            For Each Columnas As DataGridViewRow In PajarosDataGridView.Rows

                If Val(Columnas.Cells(7).Selected) = -1 Then
                    Columnas.Cells(7).Value() = RegaladoToolStripMenuItem.Text.ToString
                End If

            Next

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            estado.Close()

            If Me.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern with DesconozidoToolStripMenuItem's caption as the value written
    ''' and saved.
    ''' </summary>
    Private Sub DesconozidoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesconozidoToolStripMenuItem.Click
        Try

            For Each Columnas As DataGridViewRow In PajarosDataGridView.Rows

                If Val(Columnas.Cells(7).Selected) = -1 Then
                    Columnas.Cells(7).Value() = DesconozidoToolStripMenuItem.Text.ToString
                End If

            Next

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            estado.Close()

            If Me.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern with CapturadoToolStripMenuItem's caption. On an empty grid the
    ''' loop does nothing, but Validate, EndEdit and Update still run.
    ''' </summary>
    Private Sub CapturadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CapturadoToolStripMenuItem.Click
        Try

            For Each Columnas As DataGridViewRow In PajarosDataGridView.Rows

                If Val(Columnas.Cells(7).Selected) = -1 Then
                    Columnas.Cells(7).Value() = CapturadoToolStripMenuItem.Text.ToString
                End If

            Next

            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)

            estado.Close()

            If Me.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Shows Ampliar and brings it in front. Any failure is swallowed, and an error in Show or
    ''' BringToFront skips the sound.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Try

            Ampliar.Show()

            Ampliar.BringToFront()

            If Me.ActivaSonido.Checked = True Then

                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)

            End If
        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    Private Sub NuevaAvepop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevaAvepop.Click
        ToolStripButton38_Click(sender, e)
    End Sub

    Private Sub GuardarCambiosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarCambiosToolStripMenuItem.Click
        ToolStripButton2_Click(sender, e)
    End Sub

    Private Sub Actualizarpop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualizarpop.Click
        ToolStripButton9_Click(sender, e)
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarToolStripMenuItem.Click
        ToolStripButton15_Click(sender, e)
    End Sub

    Private Sub MachosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MachosToolStripMenuItem.Click
        ToolStripButton6_Click(sender, e)
    End Sub

    Private Sub HembrasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HembrasToolStripMenuItem.Click
        ToolStripButton7_Click(sender, e)
    End Sub

    Private Sub IndeterminadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndeterminadosToolStripMenuItem.Click
        ToolStripButton8_Click(sender, e)
    End Sub

    Private Sub TodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TodosToolStripMenuItem.Click
        ToolStripButton5_Click(sender, e)
    End Sub


    ''' <summary>
    ''' A typed character enables ToolStripButton21 and sets the status label to the unsaved-changes
    ''' text. KeyPress is raised only for character keys, so Delete or a mouse paste changes the
    ''' text without setting this flag.
    ''' </summary>
    Private Sub AnillaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnillaTextBox.KeyPress
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
    End Sub

    ''' <summary>
    ''' Mouse-move handlers like this one only put a hint for the hovered control into ayudas. They
    ''' run on every move but change nothing else.
    ''' </summary>
    Private Sub AnillaTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AnillaTextBox.MouseMove
        ayudas.Text = "Identificación del nº de microchip"
    End Sub

    Private Sub Button9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseMove
        ayudas.Text = "Borrar número de microchip"

    End Sub

    Private Sub Campo1TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

    End Sub
    Private Sub Campo1TextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Número de Tatooo"

    End Sub

    Private Sub Button8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove
        ayudas.Text = "Borrar número de Tatoo"

    End Sub

    Private Sub NotaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"


    End Sub

    Private Sub NotaTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Observaciones o detalles del conejo"

    End Sub

    Private Sub IDpajarosTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IDpajarosTextBox.MouseMove
        ayudas.Text = "Contador automático de todos los registros de conejos: existentes, eliminadas, vendidos etc. no es modificable por el usuario"

    End Sub

    Private Sub TextBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseMove
        ayudas.Text = "Edad del conejo en formato eje. <01-a 04-m 06-d> <1 año 4 meses y 6 días>, se rige por fecha de nacimiento"

    End Sub

    Private Sub FechaNacimientoTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaNacimientoTextBox.Click

    End Sub

    Private Sub FechaNacimientoTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaNacimientoTextBox.MouseClick

    End Sub

    ''' <summary>
    ''' Opens Calendario at the pointer with the birth date preselected, or today's date when the
    ''' box is empty. Nothing opens on an empty grid.
    ''' </summary>
    Private Sub FechaNacimientoTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaNacimientoTextBox.MouseDoubleClick

        Try


            If Me.PajarosDataGridView.RowCount = 0 Then Exit Sub

            If Me.FechaNacimientoTextBox.Text.ToString = "" Then

                Calendario.AxMonthView1.Value = Today

            Else
                ' If the text is not a valid date, the conversion throws and the error is
                ' swallowed, so Calendario is never shown.
                Calendario.AxMonthView1.Value = Me.FechaNacimientoTextBox.Text

            End If

            ' The pointer's screen coordinates become Calendario's Top and Left, placing its
            ' corner at the mouse.
            Calendario.Top = Control.MousePosition.Y
            Calendario.Left = Control.MousePosition.X
            Calendario.Show()
            Calendario.BringToFront()
            ' This is set after Show, to the same value as in FechaNacimientoTextBox_MouseDown, so
            ' both ways of opening leave controlfechacalendario alike.
            Calendario.controlfechacalendario.Text = "3"

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub FechaNacimientoTextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaNacimientoTextBox.MouseDown

        ' This runs before the Try and before the empty-grid check. On every press the box's
        ' shortcut menu is replaced by a new empty one, so a right-click brings up none of the
        ' text box's usual edit commands.
        Me.FechaNacimientoTextBox.ContextMenu = New System.Windows.Forms.ContextMenu

        Try


            If Me.PajarosDataGridView.RowCount = 0 Then Exit Sub

            ' Reads the shared MouseButtons state rather than e.Button. A right press opens
            ' Calendario exactly as a double-click does, and other buttons do nothing further.
            If MouseButtons = Windows.Forms.MouseButtons.Right Then

                If Me.FechaNacimientoTextBox.Text.ToString = "" Then

                    Calendario.AxMonthView1.Value = Today

                Else
                    Calendario.AxMonthView1.Value = Me.FechaNacimientoTextBox.Text

                End If

                Calendario.Top = Control.MousePosition.Y
                Calendario.Left = Control.MousePosition.X
                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "3"

            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub FechaNacimientoTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaNacimientoTextBox.MouseMove
        ayudas.Text = "Fecha de nacimiento"
    End Sub

    Private Sub PajaroTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PajaroTextBox.KeyPress
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"


    End Sub

    Private Sub PajaroTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajaroTextBox.MouseMove
        ayudas.Text = "Identificación del conejo"
    End Sub

    Private Sub CriadorTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CriadorTextBox.Click

        ' Toggles Button19 and hides Button6 and Button7 in either branch, so after a click at
        ' most Button19 of the three is visible. For example, with Button7 showing, a click here
        ' hides it and shows Button19.
        If Me.Button19.Visible = False Then
            Me.Button6.Visible = False
            Me.Button7.Visible = False
            Me.Button19.Visible = True


        ElseIf Me.Button19.Visible = True Then
            Me.Button6.Visible = False
            Me.Button7.Visible = False
            Me.Button19.Visible = False

        End If

    End Sub

    Private Sub CriadorTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CriadorTextBox.KeyPress
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"


    End Sub

    Private Sub CriadorTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CriadorTextBox.MouseMove
        ayudas.Text = "Criador al que pertenece el conejo"
    End Sub

    Private Sub JaulaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JaulaTextBox.KeyPress
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"


    End Sub

    Private Sub JaulaTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles JaulaTextBox.MouseMove
        ayudas.Text = "Jaula donde se encuentra el conejo"

    End Sub


    Private Sub AñoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AñoTextBox.KeyPress
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

    End Sub

    Private Sub AñoTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AñoTextBox.MouseMove

    End Sub

    ''' <summary>
    ''' Opens SexoTextBox's own ContextMenuStrip and then moves Sexo to the pointer. If the text box
    ''' has no strip assigned, the null reference is swallowed and Sexo is not moved.
    ''' </summary>
    Private Sub SexoTextBox_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SexoTextBox.MouseDoubleClick
        Try

            Me.SexoTextBox.ContextMenuStrip.Show()
            Sexo.Top = Control.MousePosition.Y
            Sexo.Left = Control.MousePosition.X

        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    Private Sub SexoTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SexoTextBox.MouseMove
        ayudas.Text = "Sexo del conejo"

    End Sub

    Private Sub SexoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SexoTextBox.TextChanged
        Try


            ' The comparisons are exact and case-sensitive: "M" turns the text green, "H" peru and
            ' "X" medium orchid. Any other text, such as "m" or an empty box, keeps the color set
            ' by the last match.
            If Me.SexoTextBox.Text = "M" Then
                Me.SexoTextBox.ForeColor = Drawing.Color.Green

            End If



            If Me.SexoTextBox.Text = "H" Then
                Me.SexoTextBox.ForeColor = Drawing.Color.Peru

            End If

            If Me.SexoTextBox.Text = "X" Then
                Me.SexoTextBox.ForeColor = Drawing.Color.MediumOrchid

            End If


        Catch ex As Exception
            Err.Clear()

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors CriadorTextBox_Click for Button7: it toggles Button7 and always hides Button6 and
    ''' Button19. Clicking Padres and then Criador therefore moves the single visible button from
    ''' Button7 to Button19.
    ''' </summary>
    Private Sub PadresTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PadresTextBox.Click

        If Me.Button7.Visible = False Then
            Me.Button6.Visible = False
            Me.Button7.Visible = True
            Me.Button19.Visible = False


        ElseIf Me.Button7.Visible = True Then
            Me.Button6.Visible = False
            Me.Button7.Visible = False
            Me.Button19.Visible = False
        End If

    End Sub

    Private Sub PadresTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PadresTextBox.KeyPress
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

    End Sub

    Private Sub PadresTextBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PadresTextBox.MouseMove
        ayudas.Text = "Padres del conejo, esta etiqueta va conjunta con la pestaña (Padres) donde están sus datos"

    End Sub

    ''' <summary>
    ''' Sets the same unsaved-changes flag as the other text boxes. Nothing here checks whether the
    ''' key actually changed the text.
    ''' </summary>
    Private Sub EstadoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EstadoTextBox.KeyPress
        Me.ToolStripButton21.Enabled = True
        Me.ToolStripStatusLabel5.Enabled = True
        Me.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

    End Sub

End Class
