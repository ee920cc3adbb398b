' Event handlers for the pairs form. A menu action walks every pair row and copies the pair's cell
' 1 value into the matching bird records on Form1, then saves and reloads that bird table. Other
' handlers resize the two note boxes, load the male and female photos from the first two lines of
' Tratamiento1TextBox, show a photo path, or open the folder that holds a photo. Mouse-move
' handlers put help text in ayudas. Most photo handlers act only when Form1.Lgenecarpeta is
' checked. The pair-update pass depends on shared state on Form1: it moves the
' PajarosBindingSource position and then reads Form1's current grid row as the result of each
' lookup.
Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    Private Sub CorregirTodasLasJaulasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorregirTodasLasJaulasToolStripMenuItem.Click
        Try
            Dim posicion As String
            ' The selected bird row is captured before the loop, because every Find below moves
            ' Form1's current row. The index is held in a String and converted back implicitly
            ' when the selection is restored after the reload.
            posicion = Form1.PajarosDataGridView.CurrentRow.Index

            Dim contador As Integer
            contador = 0


            contarprogre.Visible = True
            contarprogre.Value = 0
            contarprogre.Minimum = 0
            ' Each pass of the loop adds one to Value, so the bar ends exactly at Maximum, which
            ' equals the number of pair rows.
            contarprogre.Maximum = Me.ParejasDataGridView.Rows.Count
            For Each row As DataGridViewRow In Me.ParejasDataGridView.Rows

                ' A pair with an empty cell 1 has nothing to copy, so both of its birds are
                ' skipped. A cell whose Value is Nothing makes ToString throw, which jumps
                ' straight to the Catch, so the save below does not run.
                If row.Cells(1).Value.ToString = "" Then
                Else


                    If row.Cells(5).Value.ToString = "" Then
                    Else

                        ' Find looks up the bird whose Pajaro column equals cell 5, and the
                        ' binding source moves Form1's grid to that row.
                        Form1.PajarosBindingSource.Position = Form1.PajarosBindingSource.Find("Pajaro", row.Cells(5).Value.ToString)

                        ' This only writes when the row Form1 landed on really is the searched
                        ' bird, so a name that Find cannot locate changes no record. For example,
                        ' cells 1, 5 and 6 holding J3, A12 and B07 give both A12 and B07 the value
                        ' J3, and contador rises by 2.
                        If row.Cells(5).Value.ToString = Form1.PajarosDataGridView.CurrentRow.Cells(2).Value.ToString Then

                            Form1.PajarosDataGridView.CurrentRow.Cells(1).Value = row.Cells(1).Value

                            contador = contador + 1
                        Else

                        End If


                    End If

                    ' Cell 6 gets the same lookup and copy as cell 5, so contador counts bird
                    ' records written, not pairs.
                    If row.Cells(6).Value.ToString = "" Then
                    Else

                        Form1.PajarosBindingSource.Position = Form1.PajarosBindingSource.Find("Pajaro", row.Cells(6).Value.ToString)

                        If row.Cells(6).Value.ToString = Form1.PajarosDataGridView.CurrentRow.Cells(2).Value.ToString Then

                            Form1.PajarosDataGridView.CurrentRow.Cells(1).Value = row.Cells(1).Value
                            contador = contador + 1

                        Else

                        End If


                    End If

                End If
                contarprogre.Value = contarprogre.Value + 1

            Next
            ' Pending grid edits are committed to the dataset before Update writes them to the
            ' database. Fill then reloads the table, so the grid reflects what was stored.
            Me.Validate()
            Form1.PajarosBindingSource.EndEdit()
            Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)
            Form1.PajarosTableAdapter.Fill(Form1.AviCDatosDataSet.Pajaros)

            ' The selection is restored by row position, not by bird, so it lands on whatever row
            ' sits at that index after the reload.
            Form1.PajarosDataGridView.Rows(posicion).Selected = True
            Form1.PajarosDataGridView.CurrentCell = Form1.PajarosDataGridView.Rows(posicion).Cells(0)
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            Else
            End If
            MsgBox("Se ha asignado en el registro del criadero la misma jaula en la que esta la pareja. " & contador & " jaula/s han sido midificada/s", MsgBoxStyle.Information, "CuniCria, corregir número de jaulas")
            contarprogre.Visible = False
        Catch ex As Exception
            ' The description and number are joined with no separator between them.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Try

            ' A Y of 97 marks the collapsed state. The box then moves up to PadreTextBox1's top
            ' and its height roughly doubles, so 29 becomes 29 * 2 - 3 = 55.
            If NotaMadreTextBox1.Location.Y = 97 Then
                NotaMadreTextBox1.Top = PadreTextBox1.Top
                NotaMadreTextBox1.Height = NotaMadreTextBox1.Height * 2 - 3
                Label43.Visible = False
                ' Leaving here is required. Once the box has moved, its Y is no longer 97, so the
                ' next check would immediately undo the expansion.
                Exit Sub
            End If
            If NotaMadreTextBox1.Location.Y = 97 Then
            Else
                ' Restores the collapsed position and height that the check above tests for.
                NotaMadreTextBox1.Top = 97
                NotaMadreTextBox1.Height = 29
                Label43.Visible = True
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Each MouseMove handler only writes its button's help sentence into ayudas.
    ''' </summary>
    Private Sub Button84_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button84.MouseMove
        ayudas.Text = "Permite obtener una visión más amplia de la etiqueta nota"
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        Try
            ' Same toggle as Button84, applied to the father's note box and Label42.
            If NotaPadreTextBox1.Location.Y = 97 Then
                NotaPadreTextBox1.Top = PadreTextBox1.Top
                NotaPadreTextBox1.Height = NotaPadreTextBox1.Height * 2 - 3
                Label42.Visible = False
                Exit Sub
            End If
            If NotaPadreTextBox1.Location.Y = 97 Then
            Else
                NotaPadreTextBox1.Top = 97
                NotaPadreTextBox1.Height = 29
                Label42.Visible = True


            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button85_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button85.MouseMove
        ayudas.Text = "Permite obtener una visión más amplia de la etiqueta nota"
    End Sub

    ''' <summary>
    ''' Runs after the navigator has moved to another pair. The photos are reloaded from the new
    ''' record only when folder mode is on and the second tab is showing.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveNextItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If Me.TabControl2.SelectedIndex = "1" Then
            Else
                Exit Sub
            End If
            ' Clearing the data bindings keeps them from overriding the ImageLocation values set
            ' below.
            Me.fotodelpadre.DataBindings.Clear()
            Me.fotodelamadre.DataBindings.Clear()

            Dim dato() As String = Me.Tratamiento1TextBox.Lines
            ' Resizing to index 2 guarantees that dato(0) and dato(1) exist even when the text has
            ' fewer lines. Missing entries are Nothing, which leaves the PictureBox without an
            ' image.
            ReDim Preserve dato(2)

            Try
                Me.fotodelpadre.ImageLocation = dato(0)

            Catch ex As Exception
                ' If a path cannot be used, that photo is blanked and the other photo is still
                ' attempted.
                fotodelpadre.Image = Nothing

                Err.Clear()
            End Try
            Try
                Me.fotodelamadre.ImageLocation = dato(1)

            Catch ex As Exception
                fotodelamadre.Image = Nothing

                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same photo reload as BindingNavigatorMoveNextItem_MouseUp, for a move to the first record.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveFirstItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If Me.TabControl2.SelectedIndex = "1" Then
            Else
                Exit Sub
            End If
            Me.fotodelpadre.DataBindings.Clear()
            Me.fotodelamadre.DataBindings.Clear()

            Dim dato() As String = Me.Tratamiento1TextBox.Lines
            ReDim Preserve dato(2)

            Try
                Me.fotodelpadre.ImageLocation = dato(0)

            Catch ex As Exception
                fotodelpadre.Image = Nothing

                Err.Clear()
            End Try
            Try
                Me.fotodelamadre.ImageLocation = dato(1)

            Catch ex As Exception
                fotodelamadre.Image = Nothing

                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same photo reload, for a move to the previous record.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMovePreviousItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If Me.TabControl2.SelectedIndex = "1" Then
            Else
                Exit Sub
            End If
            Me.fotodelpadre.DataBindings.Clear()
            Me.fotodelamadre.DataBindings.Clear()

            Dim dato() As String = Me.Tratamiento1TextBox.Lines
            ReDim Preserve dato(2)

            Try
                Me.fotodelpadre.ImageLocation = dato(0)

            Catch ex As Exception
                fotodelpadre.Image = Nothing

                Err.Clear()
            End Try
            Try
                Me.fotodelamadre.ImageLocation = dato(1)

            Catch ex As Exception
                fotodelamadre.Image = Nothing

                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same photo reload, for a move to the last record.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveLastItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True Then
            If Me.TabControl2.SelectedIndex = "1" Then
            Else
                Exit Sub
            End If
            Me.fotodelpadre.DataBindings.Clear()
            Me.fotodelamadre.DataBindings.Clear()

            Dim dato() As String = Me.Tratamiento1TextBox.Lines
            ReDim Preserve dato(2)

            Try
                Me.fotodelpadre.ImageLocation = dato(0)

            Catch ex As Exception
                fotodelpadre.Image = Nothing

                Err.Clear()
            End Try
            Try
                Me.fotodelamadre.ImageLocation = dato(1)

            Catch ex As Exception
                fotodelamadre.Image = Nothing

                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Same photo load as the navigator handlers, but it runs on entering the tab and leaves the
    ''' data bindings in place.
    ''' </summary>
    Private Sub TabPage8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage8.Enter
        If Form1.Lgenecarpeta.Checked = True Then
            If Me.TabControl2.SelectedIndex = "1" Then
            Else
                Exit Sub
            End If

            Dim dato() As String = Me.Tratamiento1TextBox.Lines
            ReDim Preserve dato(2)

            Try
                Me.fotodelpadre.ImageLocation = dato(0)

            Catch ex As Exception
                fotodelpadre.Image = Nothing

                Err.Clear()
            End Try
            Try
                Me.fotodelamadre.ImageLocation = dato(1)

            Catch ex As Exception
                fotodelamadre.Image = Nothing

                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub TabPage12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage12.Click

    End Sub

    ''' <summary>
    ''' Entering this tab in folder mode blanks both photos. The catch branches repeat that same
    ''' assignment.
    ''' </summary>
    Private Sub TabPage12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage12.Enter


        If Form1.Lgenecarpeta.Checked = True Then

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

    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        Dim ixvarel1 As String

        Dim ixvarel2 As String

        Dim dato() As String = Me.Tratamiento1TextBox.Lines
        ReDim Preserve dato(2)


        ' TextBox24 selects which parent is meant: "1" is the male photo (dato(0)) and "2" is the
        ' female photo (dato(1)).
        If Me.TextBox24.Text = "1" Then
            ixvarel1 = dato(0)


            ' With no image loaded, a fixed notice is shown instead of a path and the handler
            ' returns, so the female branch is not reached in this call.
            If Me.fotodelpadre.Image Is Nothing Then
                ixvarel1 = InputBox("Directorio donde se encuentra la imagen.", " CuniCria 1.0 ", "NO HAY IMAGEN ASIGNADA A ESTE AVE")
                Exit Sub

            End If
            ' The path is shown as the InputBox default so the user can read or copy it.
            ixvarel1 = InputBox("Directorio donde se encuentra la imagen del macho", " CuniCria 1.0 ", dato(0))
        End If
        If Me.TextBox24.Text = "2" Then
            ixvarel2 = dato(1)


            If Me.fotodelamadre.Image Is Nothing Then
                ixvarel2 = InputBox("Directorio donde se encuentra la imagen.", " CuniCria 1.0 ", "NO HAY IMAGEN ASIGNADA A ESTE AVE")
                Exit Sub

            End If
            ixvarel2 = InputBox("Directorio donde se encuentra la imagen de la hembra", " CuniCria 1.0 ", dato(1))
        End If
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        Try
            Dim carpetafoto As New TextBox
            Dim carpetafotomadre As New TextBox
            Dim dato() As String = Me.Tratamiento1TextBox.Lines
            ReDim Preserve dato(2)

            If Me.TextBox24.Text = "1" Then
                carpetafoto.Text = dato(0)

                ' Each pass deletes the last character until the text ends in "\". After that, the
                ' selected character is "\" and stays. Running once per original character is
                ' enough even if no backslash exists, so C:\fotos\a.jpg becomes C:\fotos\.
                For veces As Byte = 1 To carpetafoto.TextLength

                    carpetafoto.SelectionStart = carpetafoto.TextLength - 1
                    carpetafoto.SelectionLength = carpetafoto.TextLength

                    If Not carpetafoto.SelectedText.ToString = "\" Then

                        carpetafoto.SelectedText = ""
                    End If

                Next
                ' Opens Explorer on the trimmed folder. The path is wrapped in quotes so folders
                ' with spaces are passed as one argument.
                Shell("explorer.exe """ & carpetafoto.Text & """", vbNormalFocus)
            End If
            ' Same folder trimming and Explorer launch for the female photo path, dato(1).
            If Me.TextBox24.Text = "2" Then
                carpetafotomadre.Text = dato(1)

                For veces As Byte = 1 To carpetafotomadre.TextLength

                    carpetafotomadre.SelectionStart = carpetafotomadre.TextLength - 1
                    carpetafotomadre.SelectionLength = carpetafotomadre.TextLength

                    If Not carpetafotomadre.SelectedText.ToString = "\" Then

                        carpetafotomadre.SelectedText = ""
                    End If

                Next
                Shell("explorer.exe """ & carpetafotomadre.Text & """", vbNormalFocus)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Loads both photos from the first two lines whatever the folder-mode setting. The padding and
    ''' per-photo fallback match the navigator handlers.
    ''' </summary>
    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        Dim dato() As String = Me.Tratamiento1TextBox.Lines
        ReDim Preserve dato(2)
        Try
            Me.fotodelpadre.ImageLocation = dato(0)

        Catch ex As Exception
            fotodelpadre.Image = Nothing

            Err.Clear()
        End Try
        Try
            Me.fotodelamadre.ImageLocation = dato(1)

        Catch ex As Exception
            fotodelamadre.Image = Nothing

            Err.Clear()
        End Try

    End Sub

    Private Sub Button89_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button89.MouseMove
        ayudas.Text = "Muestra la dirección donde se encuentra la imagen"
    End Sub

    Private Sub Button88_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button88.MouseMove
        ayudas.Text = "Muestra la carpeta donde se encuentras las imagenes"
    End Sub

    Private Sub Button87_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button87.MouseMove
        ayudas.Text = "Visualizar las imagenes si estan desactivadas"
    End Sub

    Private Sub PictureBox18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox18.MouseMove
        ayudas.Text = "Indica si está seleccionado el macho o la hembra, para seleccionar hacer clic en la imagen"
    End Sub

End Class
