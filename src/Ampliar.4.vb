' Browses the rows of PajarosBindingSource, keeps PictureBox1 showing the current row's picture,
' and hands a chosen row back to Form1. The picture has two modes, picked by Form1.Lgenecarpeta.
' When it is checked, PictureBox1 loads the file path held in CantoTextBox. Otherwise PictureBox1
' is bound to the Foto column through ImagenEnlace. In the bound mode each row change is
' bracketed: a MouseDown handler clears PictureBox1's bindings before the position moves, and the
' matching MouseUp handler adds a fresh binding, so the Add never meets the previous row's
' binding. Handlers read Form1's state (ActivaSonido for sounds, contrPedrigri for where
' ToolStripButton7 writes) and absorb exceptions with Err.Clear.
Imports SkinSoft.OSSkin
Imports System.Drawing.Printing
Imports System.Resources
Imports System.Data.SqlServerCe
Imports System.Media

Partial Public Class Ampliar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both menus are declared WithEvents so that the Opening handlers further down can attach
    ''' through their Handles clauses.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Imagen As System.Windows.Forms.ContextMenuStrip

    ''' <summary>
    ''' Loads the picture for the current row once, then stops the timer, so each tick only follows
    ''' a fresh enabling of Timer3. Nothing is loaded while GroupBox1 is hidden.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If GroupBox1.Visible = True Then
            If Form1.Lgenecarpeta.Checked = True Then
                ' Folder mode: the picture comes from the path text, and PictureBox1 loads it by
                ' itself through ImageLocation.
                PictureBox1.ImageLocation = CantoTextBox.Text
                Timer3.Enabled = False
            Else
                Try
                    ' Formatting is enabled (ImagenEnlace) so the stored Foto value can be
                    ' converted to an Image. A duplicate binding throws and is absorbed here.
                    PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        End If
        ' Runs on every path, including the hidden-GroupBox1 case, so the timer never ticks a
        ' second time unless something sets Enabled back to True.
        Timer3.Enabled = False
    End Sub


#Region "Botones Navegacion"

    ''' <summary>
    ''' The Click handlers only play sounds; the actual move happens in the MouseDown handlers
    ''' below. First plays retroceso.wav, Previous and Next play Operadores.wav, and Last plays
    ''' avanceNuevo.wav, all from the Resource folder under the startup path.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If Form1.ActivaSonido.Checked = True Then
            ' A missing or unplayable wav file raises an error that Resume Next skips, and
            ' Background playback returns at once, so navigation never waits on the sound.
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
        End If
    End Sub
    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub
    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub
    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Moves to the first row on MouseDown. In bound mode the bindings are cleared before the move,
    ''' and BindingNavigatorMoveFirstItem_MouseUp adds a new one once the row has changed. Any
    ''' exception from the move or the Clear is dropped.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveFirstItem.MouseDown
        Try
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = True Then
                    PajarosBindingSource.MoveFirst()
                Else
                    PictureBox1.DataBindings.Clear()
                    PajarosBindingSource.MoveFirst()
                End If
            Else
                ' With GroupBox1 hidden no picture is shown, so only the position moves, and the
                ' MouseUp handler does nothing either.
                PajarosBindingSource.MoveFirst()
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Same clear-then-move pattern as MoveFirst, stepping one row back.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMovePreviousItem.MouseDown
        Try
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = True Then
                    PajarosBindingSource.MovePrevious()
                Else
                    PictureBox1.DataBindings.Clear()
                    PajarosBindingSource.MovePrevious()
                End If
            Else
                PajarosBindingSource.MovePrevious()
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Same clear-then-move pattern as MoveFirst, stepping one row forward.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveNextItem.MouseDown
        Try
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = True Then
                    PajarosBindingSource.MoveNext()
                Else
                    PictureBox1.DataBindings.Clear()
                    PajarosBindingSource.MoveNext()
                End If
            Else
                PajarosBindingSource.MoveNext()
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Same clear-then-move pattern as MoveFirst, jumping to the last row.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveLastItem.MouseDown
        Try
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = True Then
                    PajarosBindingSource.MoveLast()
                Else
                    PictureBox1.DataBindings.Clear()
                    PajarosBindingSource.MoveLast()
                End If
            Else
                PajarosBindingSource.MoveLast()
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Restores the picture after the MouseDown move. Folder mode reads CantoTextBox as it stands
    ''' after the move. Bound mode adds back the binding that MouseDown removed. When GroupBox1 is
    ''' hidden neither happens, which matches MouseDown skipping the Clear in that case.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveFirstItem.MouseUp
        If GroupBox1.Visible = True Then
            Try
                If Form1.Lgenecarpeta.Checked = True Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                Else
                    PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
                End If
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Counterpart of BindingNavigatorMovePreviousItem_MouseDown. It works the same way as the
    ''' MoveFirst MouseUp handler.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMovePreviousItem.MouseUp
        If GroupBox1.Visible = True Then
            Try
                If Form1.Lgenecarpeta.Checked = True Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                Else
                    PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
                End If
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Counterpart of BindingNavigatorMoveNextItem_MouseDown. It works the same way as the
    ''' MoveFirst MouseUp handler.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveNextItem.MouseUp
        If GroupBox1.Visible = True Then
            Try
                If Form1.Lgenecarpeta.Checked = True Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                Else
                    PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
                End If
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Counterpart of BindingNavigatorMoveLastItem_MouseDown. It works the same way as the
    ''' MoveFirst MouseUp handler.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveLastItem.MouseUp
        If GroupBox1.Visible = True Then
            Try
                If Form1.Lgenecarpeta.Checked = True Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                Else
                    PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
                End If
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

#End Region


    ''' <summary>
    ''' A click in the grid may change the current row, so in bound mode the binding is removed
    ''' before the grid acts on the click. Folder mode and the hidden case need nothing here, so
    ''' those branches are empty.
    ''' </summary>
    Private Sub PajarosDataGridView_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosDataGridView.MouseDown
        Try
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = True Then
                Else
                    PictureBox1.DataBindings.Clear()
                End If
            Else
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Re-adds the binding, or reloads the path, whether or not the click changed the row. This
    ''' depends on the MouseDown handler having cleared the bindings just before.
    ''' </summary>
    Private Sub PajarosDataGridView_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PajarosDataGridView.MouseUp
        If GroupBox1.Visible = True Then
            Try
                If Form1.Lgenecarpeta.Checked = True Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                Else
                    PictureBox1.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
                End If
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Hides the picture group and stores its visibility with SaveSetting. CStr(False) makes the
    ''' stored value the string "False" under the key visblimagegx. The sound is played after the
    ''' setting is saved.
    ''' </summary>
    Private Sub CerrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CerrarToolStripMenuItem.Click

        GroupBox1.Visible = False
        SaveSetting("MyApp", "FormSettings", "visblimagegx", CStr(Me.GroupBox1.Visible))

        If Form1.ActivaSonido.Checked = True Then
            'cerrar ficha
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & _
                                   "\Resource\borrar.wav", AudioPlayMode.Background)
        End If

    End Sub

    ''' <summary>
    ''' Opens Visor only when PictureBox1 holds an image. Otherwise it shows a message and the GoTo
    ''' jumps to the label at the end of the method.
    ''' </summary>
    Private Sub VerEnElVisorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerEnElVisorToolStripMenuItem.Click
        If PictureBox1.Image Is Nothing Then
            MsgBox("No existe imagen", MsgBoxStyle.Information)
            GoTo salir
        End If
        Visor.Show()
        Visor.BringToFront()
salir:
    End Sub

    ''' <summary>
    ''' Sets the Hand cursor on the menu itself each time it opens, not on the form.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ContextMenuStrip1.Cursor = Cursors.Hand
    End Sub

    Private Sub Imagen_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Imagen.Opening
        Imagen.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Hands the image currently shown in PictureBox1 straight to Visor, so this works the same in
    ''' folder and bound mode. It refuses when there is no image, like VerEnElVisor.
    ''' </summary>
    Private Sub CambiarColor23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiarColor23.Click
        If PictureBox1.Image Is Nothing Then
            MsgBox("No existe imagen", MsgBoxStyle.Information)
            GoTo salir
        End If
        ' Clearing Visor's picture bindings first keeps a binding on FotoPictureBox from replacing
        ' the image assigned two lines below.
        Visor.FotoPictureBox.DataBindings.Clear()
        Visor.cargarposicionfoto = "2"
        Visor.FotoPictureBox.Image = PictureBox1.Image
        Visor.Show()
        Visor.BringToFront()
salir:
    End Sub


    ''' <summary>
    ''' Narrows the rows to those whose Marcar1 column is true, using DataView filter syntax. The
    ''' filter can change the current row, so folder mode reloads the path at once. colorporsexo
    ''' then runs on the filtered rows, and the sound plays last. Any exception, such as a Marcar1
    ''' column that does not exist, is absorbed and the rest of the steps are skipped.
    ''' </summary>
    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        Try
            PajarosBindingSource.Filter = "Marcar1 = true"
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = True Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                Else
                End If
            Else
            End If
            colorporsexo()
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Menu entry with the same steps as ToolStripButton14.
    ''' </summary>
    Private Sub VerSeleccionadoSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerSeleccionadoSToolStripMenuItem.Click
        Try
            ' Like the other two filter handlers, this one reloads the photo path after
            ' filtering.
            PajarosBindingSource.Filter = "Marcar1 = true"
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = True Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                End If
            End If
            colorporsexo()
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' A third entry point with the same steps as ToolStripButton14.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            PajarosBindingSource.Filter = "Marcar1 = true"
            If GroupBox1.Visible = True Then
                If Form1.Lgenecarpeta.Checked = True Then
                    PictureBox1.ImageLocation = CantoTextBox.Text
                Else
                End If
            Else
            End If
            colorporsexo()
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Forwards its own sender and arguments, so ToolStripButton6_Click sees this menu item as the
    ''' sender.
    ''' </summary>
    Private Sub ImagenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImagenToolStripMenuItem.Click
        ToolStripButton6_Click(sender, e)
    End Sub

    Private Sub ToolStripTextBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox13.Click

    End Sub

    ''' <summary>
    ''' Cursor here is the form's own property, so the Help cursor covers the whole form and not
    ''' just the text box.
    ''' </summary>
    Private Sub ToolStripTextBox13_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox13.MouseMove
        Cursor = Cursors.Help
    End Sub

    Private Sub ToolStripTextBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox12.Click

    End Sub

    ''' <summary>
    ''' Same as ToolStripTextBox13: the whole form takes the Help cursor.
    ''' </summary>
    Private Sub ToolStripTextBox12_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox12.MouseMove
        Cursor = Cursors.Help
    End Sub

    ''' <summary>
    ''' Copies grid columns 2, 3 and 6 of the current row into TextBox1 to TextBox3. It cuts each to
    ''' at most 100 characters and writes them into the Form1 boxes picked by Form1.contrPedrigri (1
    ''' to 6). It then closes this form, commits Form1's pending edit and saves the Pajaros table.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Try
            ' An empty grid leaves CurrentRow as Nothing, and the NullReferenceException lands in
            ' the Catch below. A DBNull cell yields an empty string through ToString.
            TextBox1.Text = PajarosDataGridView.CurrentRow.Cells(2).Value.ToString
            TextBox2.Text = PajarosDataGridView.CurrentRow.Cells(3).Value.ToString
            TextBox3.Text = PajarosDataGridView.CurrentRow.Cells(6).Value.ToString
            If Form1.contrPedrigri = 1 Then
                ' The For bound is read once, so a text of length L gets L-100 passes with a >
                ' 100, each removing one character. For example L = 105 gives passes 101 to 105,
                ' five removals, and ends at 100 characters. L at or below 100, including 0,
                ' removes nothing.
                For a = 0 To TextBox1.TextLength
                    If a > 100 Then
                        ' SelectionStart sits on the last character, and SelectionLength is
                        ' clamped to the single character left after it, so clearing SelectedText
                        ' drops exactly one character from the end.
                        TextBox1.SelectionStart = TextBox1.TextLength - 1
                        TextBox1.SelectionLength = TextBox1.TextLength
                        TextBox1.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox2.TextLength
                    If a > 100 Then
                        TextBox2.SelectionStart = TextBox2.TextLength - 1
                        TextBox2.SelectionLength = TextBox2.TextLength
                        TextBox2.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox3.TextLength
                    If a > 100 Then
                        TextBox3.SelectionStart = TextBox3.TextLength - 1
                        TextBox3.SelectionLength = TextBox3.TextLength
                        TextBox3.SelectedText = ""
                    End If
                Next
                ' Builds three lines: TextBox1 and TextBox2 each followed by vbNewLine, then
                ' TextBox3 with no trailing break. For example "A", "B", "C" become "A" &
                ' vbNewLine & "B" & vbNewLine & "C". The three separate father fields below get
                ' the same values one each.
                Form1.Texmpadre.Text = ""
                Form1.Texmpadre.Text = Form1.Texmpadre.Text & TextBox1.Text & vbNewLine
                Form1.Texmpadre.Text = Form1.Texmpadre.Text & TextBox2.Text & vbNewLine
                Form1.Texmpadre.Text = Form1.Texmpadre.Text & TextBox3.Text
                Form1.FPadreTextBox.Text = ""
                Form1.FPadreAnillaTextBox.Text = ""
                Form1.FPadreVariedadTextBox.Text = ""
                Form1.FPadreTextBox.Text = TextBox1.Text
                Form1.FPadreAnillaTextBox.Text = TextBox2.Text
                Form1.FPadreVariedadTextBox.Text = TextBox3.Text
                ' Close does not leave this method. contrPedrigri is not changed here, so the
                ' later If blocks stay false and execution reaches the save at the end.
                Me.Close()
            End If

            ' Value 2 mirrors value 1 but fills Texmadre and the three FMadre fields.
            If Form1.contrPedrigri = 2 Then
                For a = 0 To TextBox1.TextLength
                    If a > 100 Then
                        TextBox1.SelectionStart = TextBox1.TextLength - 1
                        TextBox1.SelectionLength = TextBox1.TextLength
                        TextBox1.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox2.TextLength
                    If a > 100 Then
                        TextBox2.SelectionStart = TextBox2.TextLength - 1
                        TextBox2.SelectionLength = TextBox2.TextLength
                        TextBox2.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox3.TextLength
                    If a > 100 Then
                        TextBox3.SelectionStart = TextBox3.TextLength - 1
                        TextBox3.SelectionLength = TextBox3.TextLength
                        TextBox3.SelectedText = ""
                    End If
                Next
                Form1.Texmadre.Text = ""
                Form1.Texmadre.Text = Form1.Texmadre.Text & TextBox1.Text & vbNewLine
                Form1.Texmadre.Text = Form1.Texmadre.Text & TextBox2.Text & vbNewLine
                Form1.Texmadre.Text = Form1.Texmadre.Text & TextBox3.Text
                Form1.FMadreTextBox.Text = ""
                Form1.FMadreAnillaTextBox.Text = ""
                Form1.FMadreVariedadTextBox.Text = ""
                Form1.FMadreTextBox.Text = TextBox1.Text
                Form1.FMadreAnillaTextBox.Text = TextBox2.Text
                Form1.FMadreVariedadTextBox.Text = TextBox3.Text
                Me.Close()
            End If

            ' Value 3 fills only Campo3TextBox with the three-line text.
            If Form1.contrPedrigri = 3 Then
                For a = 0 To TextBox1.TextLength
                    If a > 100 Then
                        TextBox1.SelectionStart = TextBox1.TextLength - 1
                        TextBox1.SelectionLength = TextBox1.TextLength
                        TextBox1.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox2.TextLength
                    If a > 100 Then
                        TextBox2.SelectionStart = TextBox2.TextLength - 1
                        TextBox2.SelectionLength = TextBox2.TextLength
                        TextBox2.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox3.TextLength
                    If a > 100 Then
                        TextBox3.SelectionStart = TextBox3.TextLength - 1
                        TextBox3.SelectionLength = TextBox3.TextLength
                        TextBox3.SelectedText = ""
                    End If
                Next
                Form1.Campo3TextBox.Text = ""
                Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & TextBox1.Text & vbNewLine
                Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & TextBox2.Text & vbNewLine
                Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & TextBox3.Text
                Me.Close()
            End If

            ' Value 4 fills only FCriadorTextBox with the three-line text.
            If Form1.contrPedrigri = 4 Then
                For a = 0 To TextBox1.TextLength
                    If a > 100 Then
                        TextBox1.SelectionStart = TextBox1.TextLength - 1
                        TextBox1.SelectionLength = TextBox1.TextLength
                        TextBox1.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox2.TextLength
                    If a > 100 Then
                        TextBox2.SelectionStart = TextBox2.TextLength - 1
                        TextBox2.SelectionLength = TextBox2.TextLength
                        TextBox2.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox3.TextLength
                    If a > 100 Then
                        TextBox3.SelectionStart = TextBox3.TextLength - 1
                        TextBox3.SelectionLength = TextBox3.TextLength
                        TextBox3.SelectedText = ""
                    End If
                Next
                Form1.FCriadorTextBox.Text = ""
                Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & TextBox1.Text & vbNewLine
                Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & TextBox2.Text & vbNewLine
                Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & TextBox3.Text
                Me.Close()
            End If

            ' Value 5 fills only FMadre2Otro100TextBox with the three-line text.
            If Form1.contrPedrigri = 5 Then
                For a = 0 To TextBox1.TextLength
                    If a > 100 Then
                        TextBox1.SelectionStart = TextBox1.TextLength - 1
                        TextBox1.SelectionLength = TextBox1.TextLength
                        TextBox1.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox2.TextLength
                    If a > 100 Then
                        TextBox2.SelectionStart = TextBox2.TextLength - 1
                        TextBox2.SelectionLength = TextBox2.TextLength
                        TextBox2.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox3.TextLength
                    If a > 100 Then
                        TextBox3.SelectionStart = TextBox3.TextLength - 1
                        TextBox3.SelectionLength = TextBox3.TextLength
                        TextBox3.SelectedText = ""
                    End If
                Next
                Form1.FMadre2Otro100TextBox.Text = ""
                Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & TextBox1.Text & vbNewLine
                Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & TextBox2.Text & vbNewLine
                Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & TextBox3.Text
                Me.Close()
            End If

            ' Value 6 fills only FPadre2Otro100TextBox with the three-line text.
            If Form1.contrPedrigri = 6 Then
                For a = 0 To TextBox1.TextLength
                    If a > 100 Then
                        TextBox1.SelectionStart = TextBox1.TextLength - 1
                        TextBox1.SelectionLength = TextBox1.TextLength
                        TextBox1.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox2.TextLength
                    If a > 100 Then
                        TextBox2.SelectionStart = TextBox2.TextLength - 1
                        TextBox2.SelectionLength = TextBox2.TextLength
                        TextBox2.SelectedText = ""
                    End If
                Next
                For a = 0 To TextBox3.TextLength
                    If a > 100 Then
                        TextBox3.SelectionStart = TextBox3.TextLength - 1
                        TextBox3.SelectionLength = TextBox3.TextLength
                        TextBox3.SelectedText = ""
                    End If
                Next
                Form1.FPadre2Otro100TextBox.Text = ""
                Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & TextBox1.Text & vbNewLine
                Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & TextBox2.Text & vbNewLine
                Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & TextBox3.Text
                Me.Close()
            End If

            ' This is reached for every contrPedrigri value. For values outside 1 to 6, nothing is
            ' copied and the form stays open, but the save still runs. Mono's EndEdit reads no control, so
            ' what Form1's bound boxes show is written into the row first, as .NET's EndEdit does.
            EscribirEnlaces(Form1.BindingContext(Form1.PajarosBindingSource))
            ' EndEdit must come before Update, or the current row's pending edit would not yet be
            ' in the table that Update saves.
            Form1.PajarosBindingSource.EndEdit()
            ' The table adapter sends the added, changed and deleted rows of the Pajaros table to
            ' the database.
            Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)
        Catch ex As Exception
            ' The error number follows the description with no separator between them.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Menu entry that runs the same copy-and-save steps as ToolStripButton7, passing its own
    ''' sender and arguments.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ToolStripButton7_Click(sender, e)
    End Sub
End Class
