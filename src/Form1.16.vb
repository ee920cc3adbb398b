' Handles the pedigree labels on one tab of the form, which are multi-line text boxes holding
' three lines each. Clicking the mother label marks its frame. Double-clicking opens a draggable
' editor panel (GroupBox5) filled with the label's lines, and Button28 writes them back, splits
' them into the bound mother or father fields and saves the Pajaros table. The shared field
' contrPedrigri, set by mouse-down or double-click, picks which of six label boxes the save,
' reload, edit, copy, paste and lookup handlers work on. A string field acts as a private
' clipboard between labels, and hover handlers write help text into ayudas.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Closes both floating panels and marks the mother label as selected. RectangleShape3 turns
    ''' red and dashed, and the other five listed frames go back to solid blue, so only this frame
    ''' shows as highlighted.
    ''' </summary>
    Private Sub Texmadre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Texmadre.Click

        If GroupBox10.Visible = True Then GroupBox10.Visible = False
        If GroupBox5.Visible = True Then GroupBox5.Visible = False


        RectangleShape1.BorderColor = System.Drawing.Color.Blue
        RectangleShape1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape3.BorderColor = System.Drawing.Color.Red
        RectangleShape3.BorderStyle = Drawing2D.DashStyle.Dash
        RectangleShape4.BorderColor = System.Drawing.Color.Blue
        RectangleShape4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape5.BorderColor = System.Drawing.Color.Blue
        RectangleShape5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape6.BorderColor = System.Drawing.Color.Blue
        RectangleShape6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape7.BorderColor = System.Drawing.Color.Blue
        RectangleShape7.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid

    End Sub

    ''' <summary>
    ''' Opens the editor panel for the mother label and loads the label's three lines into
    ''' TextBox30, TextBox29 and TextBox28.
    ''' </summary>
    Private Sub Texmadre_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Texmadre.DoubleClick
        Try
            If GroupBox10.Visible = True Then GroupBox10.Visible = False

            ' Places the panel 5 px left of the label, with its bottom edge 5 px below the label's
            ' bottom edge. For example, with label Top 100, label Height 60 and panel Height 120,
            ' Top = 100 + 60 - 120 + 5 = 45.
            GroupBox5.Left = Texmadre.Left - 5
            GroupBox5.Top = Texmadre.Top + Texmadre.Height - GroupBox5.Height + 5
            GroupBox5.Visible = True
            GroupBox5.Text = "Editar datos del madre"

            ' Selector value 2 is what later makes Button28, Button32 and the menu handlers target
            ' Texmadre and the FMadre fields.
            contrPedrigri = 2


            ' MaxLength only limits what the user types, so the lines assigned below are not cut
            ' to 100 characters.
            TextBox30.MaxLength = 100
            TextBox29.MaxLength = 100
            TextBox28.MaxLength = 100

            ' The fields are cleared first because a label with fewer than three lines makes the
            ' indexing below throw. For example, label text "A" splits to one element, TextBox30
            ' gets "A", and Lineasmpadre(1) throws, so the other two fields stay blank instead of
            ' keeping an older label's text.
            TextBox30.Text = ""
            TextBox29.Text = ""
            TextBox28.Text = ""

            Dim Lineasmpadre() As String = Split(Texmadre.Text, vbCrLf)


            TextBox30.Text = Lineasmpadre(0)
            TextBox29.Text = Lineasmpadre(1)
            TextBox28.Text = Lineasmpadre(2)
        Catch ex As Exception
            ' Errors, mainly a short label, are swallowed silently; the panel is already visible,
            ' so it stays open with whatever fields were filled.
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' A press on the label sets the selector before any menu opens, so the edit, copy, paste and
    ''' lookup handlers that read contrPedrigri act on the mother label.
    ''' </summary>
    Private Sub Texmadre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Texmadre.MouseDown
        contrPedrigri = 2

    End Sub

    Private Sub Texmadre_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Texmadre.MouseMove
        ayudas.Text = "Etiqueta de la madre"
    End Sub

    Private Sub Texmadre_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Texmadre.TextChanged
        Try
            If (CType(sender, TextBox).Lines.Length > 3) Then
                ' The label is cut to its first three lines, joined with vbCrLf as the Split
                ' calls expect. That assignment raises TextChanged again, but the length is then
                ' three and nothing more happens.
                Texmadre.Text = String.Join(vbCrLf, Texmadre.Lines, 0, 3)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    ''' <summary>
    ''' Starts a drag of the editor panel; GroupBox5_MouseMove does the moving and GroupBox5_MouseUp
    ''' ends it.
    ''' </summary>
    Private Sub GroupBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox5.MouseDown

        Moviendose = True '.... Poner a True el control para que el cuadro siga el puntero del ratón
        ' e.Button: Botón del ratón pulsado . ..

        GroupBox5.Cursor = Cursors.NoMove2D '..... Modificar el icono del cursor . ..

    End Sub

    ''' <summary>
    ''' A click on the tab background clears the selection: both panels are hidden and all six
    ''' listed frames return to solid blue.
    ''' </summary>
    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

        If GroupBox10.Visible = True Then GroupBox10.Visible = False
        If GroupBox5.Visible = True Then GroupBox5.Visible = False


        RectangleShape1.BorderColor = System.Drawing.Color.Blue
        RectangleShape1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape3.BorderColor = System.Drawing.Color.Blue
        RectangleShape3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape4.BorderColor = System.Drawing.Color.Blue
        RectangleShape4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape5.BorderColor = System.Drawing.Color.Blue
        RectangleShape5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape6.BorderColor = System.Drawing.Color.Blue
        RectangleShape6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape7.BorderColor = System.Drawing.Color.Blue
        RectangleShape7.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid

    End Sub

    ''' <summary>
    ''' e.X and e.Y are relative to GroupBox5 itself. The first move of a drag stores where the
    ''' panel was grabbed, and each later move shifts the panel by how far the pointer is from that
    ''' grab point.
    ''' </summary>
    Private Sub GroupBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox5.MouseMove

        Try
            If Moviendose = True Then ' si el botón ya fue pulsado entonces...
                If Not PrimeraMovida = True Then ' Si es la primera vez que se mueve o no está en movimiento (no hay botón pulsado)...
                    PrimeraMovida = True ' Cambiar el valor
                    posicionInicialCursorX = e.X ' Captura la posición X inicial
                    posicionInicialCursorY = e.Y ' Captura la posición Y inicial
                End If

                ' Worked example: grabbed at (10, 8) with the panel at (200, 150). When the
                ' pointer reaches (15, 8) inside the panel, the new location is (15 + 200 - 10, 8
                ' + 150 - 8) = (205, 150). After the panel moves, the pointer is again at the grab
                ' offset, so the panel follows without drifting.
                Me.GroupBox5.Location = New Point(e.X + Me.GroupBox5.Location.X - posicionInicialCursorX, e.Y + Me.GroupBox5.Location.Y - posicionInicialCursorY) ' Cambiar la situación del cuadro
            End If



        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    Private Sub GroupBox5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox5.MouseUp

        Try
            '.... Abandonar el proceso de arrastre del cuadro. ...
            Moviendose = False
            ' Resetting this flag makes the next drag record a fresh grab point instead of reusing
            ' the old one.
            PrimeraMovida = False

            GroupBox5.Cursor = Cursors.SizeAll '.... Restaurar el icono del cursor a su estado original. ..

            ' e.Button: Botón del ratón pulsado . ..
        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Cancels editing. The panel is hidden without writing anything back, both action buttons are
    ''' disabled, and every listed frame goes back to solid blue.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        GroupBox5.Visible = False
        Button28.Enabled = False
        Button32.Enabled = False

        RectangleShape1.BorderColor = System.Drawing.Color.Blue
        RectangleShape1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape3.BorderColor = System.Drawing.Color.Blue
        RectangleShape3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape4.BorderColor = System.Drawing.Color.Blue
        RectangleShape4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape5.BorderColor = System.Drawing.Color.Blue
        RectangleShape5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape6.BorderColor = System.Drawing.Color.Blue
        RectangleShape6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        RectangleShape7.BorderColor = System.Drawing.Color.Blue
        RectangleShape7.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid

    End Sub

    ''' <summary>
    ''' Any keystroke in one of the three editor fields enables Button28 (write back and save) and
    ''' Button32 (reload from the label).
    ''' </summary>
    Private Sub TextBox30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress
        Button28.Enabled = True
        Button32.Enabled = True

    End Sub

    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged

    End Sub

    Private Sub TextBox29_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox29.KeyPress
        Button28.Enabled = True
        Button32.Enabled = True


    End Sub

    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged

    End Sub

    Private Sub TextBox28_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        Button28.Enabled = True
        Button32.Enabled = True

    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged

    End Sub

    ''' <summary>
    ''' Discards edits by disabling both buttons and re-running the double-click handler of the
    ''' selected label, which reloads the fields from the label text and repositions the panel.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Button28.Enabled = False
        Button32.Enabled = False

        ' A selector outside 1 to 6, such as 0, matches no branch, so only the buttons are
        ' disabled.
        If contrPedrigri = 1 Then Texmpadre_DoubleClick(sender, e)
        If contrPedrigri = 2 Then Texmadre_DoubleClick(sender, e)
        If contrPedrigri = 3 Then Campo3TextBox_DoubleClick(sender, e)
        If contrPedrigri = 4 Then FCriadorTextBox_DoubleClick(sender, e)
        If contrPedrigri = 5 Then FMadre2Otro100TextBox_DoubleClick(sender, e)
        If contrPedrigri = 6 Then FPadre2Otro100TextBox_DoubleClick(sender, e)
    End Sub

    ''' <summary>
    ''' Writes the three editor fields back into the selected label and saves the Pajaros table.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Try
            ' The label is rebuilt as three vbCrLf-separated lines. For example, TextBox30 "P12",
            ' TextBox29 "R-45" and TextBox28 "Gris" give "P12" & vbCrLf & "R-45" & vbCrLf &
            ' "Gris".
            If contrPedrigri = 1 Then 'padre
                Texmpadre.Text = ""
                Texmpadre.Text = Texmpadre.Text & TextBox30.Text & vbCrLf
                Texmpadre.Text = Texmpadre.Text & TextBox29.Text & vbCrLf
                Texmpadre.Text = Texmpadre.Text & TextBox28.Text


                FPadreTextBox.Text = ""
                FPadreAnillaTextBox.Text = ""
                FPadreVariedadTextBox.Text = ""

                ' The text was just built with two vbCrLf, so the split yields at least three
                ' parts. These go into FPadreTextBox, FPadreAnillaTextBox and
                ' FPadreVariedadTextBox, which saves the parts to their own bound columns.
                Dim Lineaspadre() As String = Split(Texmpadre.Text, vbCrLf)

                FPadreTextBox.Text = Lineaspadre(0)
                FPadreAnillaTextBox.Text = Lineaspadre(1)
                FPadreVariedadTextBox.Text = Lineaspadre(2)

            End If
            If contrPedrigri = 2 Then ' madre
                Texmadre.Text = ""
                Texmadre.Text = Texmadre.Text & TextBox30.Text & vbCrLf
                Texmadre.Text = Texmadre.Text & TextBox29.Text & vbCrLf
                Texmadre.Text = Texmadre.Text & TextBox28.Text

                FMadreTextBox.Text = ""
                FMadreAnillaTextBox.Text = ""
                FMadreVariedadTextBox.Text = ""

                ' Same split as the father branch, feeding the three FMadre fields, so the
                ' record's separate columns match the label.
                Dim Lineasmadre() As String = Split(Texmadre.Text, vbCrLf)


                FMadreTextBox.Text = Lineasmadre(0)
                FMadreAnillaTextBox.Text = Lineasmadre(1)
                FMadreVariedadTextBox.Text = Lineasmadre(2)
            End If

            ' Selectors 3 to 6 only rewrite their label box; no other fields are filled from the
            ' lines.
            If contrPedrigri = 3 Then 'Da Hijo Otro
                Campo3TextBox.Text = ""
                Campo3TextBox.Text = Campo3TextBox.Text & TextBox30.Text & vbCrLf
                Campo3TextBox.Text = Campo3TextBox.Text & TextBox29.Text & vbCrLf
                Campo3TextBox.Text = Campo3TextBox.Text & TextBox28.Text
            End If
            If contrPedrigri = 4 Then 'Criador de
                FCriadorTextBox.Text = ""
                FCriadorTextBox.Text = FCriadorTextBox.Text & TextBox30.Text & vbCrLf
                FCriadorTextBox.Text = FCriadorTextBox.Text & TextBox29.Text & vbCrLf
                FCriadorTextBox.Text = FCriadorTextBox.Text & TextBox28.Text
            End If
            If contrPedrigri = 5 Then 'Madre 2  Otro Criador
                FMadre2Otro100TextBox.Text = ""
                FMadre2Otro100TextBox.Text = FMadre2Otro100TextBox.Text & TextBox30.Text & vbCrLf
                FMadre2Otro100TextBox.Text = FMadre2Otro100TextBox.Text & TextBox29.Text & vbCrLf
                FMadre2Otro100TextBox.Text = FMadre2Otro100TextBox.Text & TextBox28.Text
            End If
            If contrPedrigri = 6 Then 'Padre 2  Otro Criador
                FPadre2Otro100TextBox.Text = ""
                FPadre2Otro100TextBox.Text = FPadre2Otro100TextBox.Text & TextBox30.Text & vbCrLf
                FPadre2Otro100TextBox.Text = FPadre2Otro100TextBox.Text & TextBox29.Text & vbCrLf
                FPadre2Otro100TextBox.Text = FPadre2Otro100TextBox.Text & TextBox28.Text
            End If


            ' Order matters. Validate commits the value of the control being edited, EndEdit
            ' pushes the current row's bound values into the DataSet, and Update then writes the
            ' changed Pajaros rows to the database. Skipping EndEdit would leave the new label
            ' text out of the update.
            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            ' The sound file is loaded from the Resource folder under the startup path and plays
            ' in the background, so saving does not wait for it.
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            End If
            ' The panel is hidden only after the save succeeds. On an exception the message box
            ' shows and the panel stays open with both buttons still enabled, so the user can
            ' retry.
            GroupBox5.Visible = False
            Button28.Enabled = False
            Button32.Enabled = False
        Catch ex As Exception
            MsgBox("No se pudo guardar la etiqueta: " & ex.Message, vbExclamation)
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Shows the Ampliar form on top and enables two of its items, ToolStripButton7 and
    ''' ToolStripMenuItem12.
    ''' </summary>
    Private Sub AgregarAveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgregarAveToolStripMenuItem.Click
        Ampliar.Show() : Ampliar.BringToFront()
        Ampliar.ToolStripButton7.Enabled = True : Ampliar.ToolStripMenuItem12.Enabled = True

    End Sub

    Private Sub menupedigri_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles menupedigri.Opening
        menupedigri.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Routes the menu command to the double-click handler of whichever label the selector names,
    ''' opening the editor for it.
    ''' </summary>
    Private Sub EditarEtiquetaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditarEtiquetaToolStripMenuItem.Click
        Try

            If contrPedrigri = 1 Then Texmpadre_DoubleClick(sender, e)
            If contrPedrigri = 2 Then Texmadre_DoubleClick(sender, e)
            If contrPedrigri = 3 Then Campo3TextBox_DoubleClick(sender, e)
            If contrPedrigri = 4 Then FCriadorTextBox_DoubleClick(sender, e)
            If contrPedrigri = 5 Then FMadre2Otro100TextBox_DoubleClick(sender, e)
            If contrPedrigri = 6 Then FPadre2Otro100TextBox_DoubleClick(sender, e)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected label into portapapelespedigri, a form field, not the system clipboard;
    ''' SelectAll only highlights the text for the user.
    ''' </summary>
    Private Sub CopiarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem1.Click
        Try
            If contrPedrigri = 1 Then
                Texmpadre.SelectAll()
                portapapelespedigri = Texmpadre.Text
            End If
            If contrPedrigri = 2 Then
                Texmadre.SelectAll()
                portapapelespedigri = Texmadre.Text
            End If
            If contrPedrigri = 3 Then
                Campo3TextBox.SelectAll()
                portapapelespedigri = Campo3TextBox.Text
            End If
            If contrPedrigri = 4 Then
                FCriadorTextBox.SelectAll()
                portapapelespedigri = FCriadorTextBox.Text
            End If
            If contrPedrigri = 5 Then
                FMadre2Otro100TextBox.SelectAll()
                portapapelespedigri = FMadre2Otro100TextBox.Text
            End If
            If contrPedrigri = 6 Then
                FPadre2Otro100TextBox.SelectAll()
                portapapelespedigri = FPadre2Otro100TextBox.Text
            End If
            ' Paste is enabled even when the selector matched no label, in which case the stored
            ' value is whatever was copied last.
            PegarToolStripMenuItem1.Enabled = True
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Pastes the stored label text into the selected label and saves at once.
    ''' </summary>
    Private Sub PegarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem1.Click
        Try
            If contrPedrigri = 1 Then
                Texmpadre.SelectAll()
                Texmpadre.Text = portapapelespedigri
                ' Two extra vbCrLf are appended so the split always has at least three parts. For
                ' example, "A" becomes "A" & vbCrLf & vbCrLf, which splits to {"A", "", ""}, so
                ' the ring and variety fields are cleared instead of throwing.
                Dim Lineaspadre() As String = Split(Texmpadre.Text & vbCrLf & vbCrLf, vbCrLf)
                FPadreTextBox.Text = Lineaspadre(0)
                FPadreAnillaTextBox.Text = Lineaspadre(1)
                FPadreVariedadTextBox.Text = Lineaspadre(2)
            End If
            If contrPedrigri = 2 Then
                Texmadre.SelectAll()
                Texmadre.Text = portapapelespedigri
                Dim Lineasmadre() As String = Split(Texmadre.Text & vbCrLf & vbCrLf, vbCrLf)
                FMadreTextBox.Text = Lineasmadre(0)
                FMadreAnillaTextBox.Text = Lineasmadre(1)
                FMadreVariedadTextBox.Text = Lineasmadre(2)
            End If
            ' Selectors 3 to 6 take the pasted text as it is, with no split into other fields.
            If contrPedrigri = 3 Then
                Campo3TextBox.SelectAll()
                Campo3TextBox.Text = portapapelespedigri
            End If
            If contrPedrigri = 4 Then
                FCriadorTextBox.SelectAll()
                FCriadorTextBox.Text = portapapelespedigri
            End If
            If contrPedrigri = 5 Then
                FMadre2Otro100TextBox.SelectAll()
                FMadre2Otro100TextBox.Text = portapapelespedigri
            End If
            If contrPedrigri = 6 Then
                FPadre2Otro100TextBox.SelectAll()
                FPadre2Otro100TextBox.Text = portapapelespedigri
            End If
            ' Same commit-then-update sequence as Button28. Paste is disabled only after a
            ' successful save; on failure it stays enabled.
            Me.Validate()

            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            PegarToolStripMenuItem1.Enabled = False
        Catch ex As Exception
            MsgBox("No se pudo guardar la etiqueta: " & ex.Message, vbExclamation)
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Jumps the bound form to the bird named on the first line of the selected label. Each branch
    ''' follows the same pattern for a different label box.
    ''' </summary>
    Private Sub VerDesendenciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerDesendenciaToolStripMenuItem.Click
        Try
            Dim contactborramientopedigri() As String
            Dim localizahijopedigri As String = ""

            If contrPedrigri = 1 Then 'padre
                localizahijopedigri = PajarosBindingSource.Position
                ' The first line of the label is taken as the identifier. BindingSource.Find looks
                ' it up in the "Pajaro" column and returns the row index, or -1 when there is no
                ' match.
                contactborramientopedigri = Split(Texmpadre.Text, vbCrLf)
                ' A blank first line (for example, an empty label) shows a message and leaves
                ' without moving the current record.
                If contactborramientopedigri(0).ToString = "" Then
                    MsgBox("No puedo encontrar el Ide.conejo, esta función debe tener un identificador para poder localizarle", vbInformation) : Exit Sub
                Else
                    Dim indicepedigri As Integer = PajarosBindingSource.Find("Pajaro", contactborramientopedigri(0))
                    ' Setting Position moves every bound control to the found row, so the form now
                    ' shows that bird instead of the one it showed before.
                    If indicepedigri = -1 Then MsgBox("No puedo encontrar el Ide.conejo " & contactborramientopedigri(0), vbInformation) Else PajarosBindingSource.Position = indicepedigri
                End If
            End If
            If contrPedrigri = 2 Then ' madre
                localizahijopedigri = PajarosBindingSource.Position

                contactborramientopedigri = Split(Texmadre.Text, vbCrLf)
                If contactborramientopedigri(0).ToString = "" Then
                    MsgBox("No puedo encontrar el Ide.conejo, esta función debe tener un identificador para poder localizarle", vbInformation) : Exit Sub
                Else
                    Dim indicepedigri As Integer = PajarosBindingSource.Find("Pajaro", contactborramientopedigri(0))
                    If indicepedigri = -1 Then MsgBox("No puedo encontrar el Ide.conejo " & contactborramientopedigri(0), vbInformation) Else PajarosBindingSource.Position = indicepedigri
                End If
            End If
            If contrPedrigri = 3 Then ' Hijo De Otro
                localizahijopedigri = PajarosBindingSource.Position


                contactborramientopedigri = Split(Campo3TextBox.Text, vbCrLf)
                If contactborramientopedigri(0).ToString = "" Then
                    MsgBox("No puedo encontrar el Ide.conejo, esta función debe tener un identificador para poder localizarle", vbInformation) : Exit Sub
                Else
                    Dim indicepedigri As Integer = PajarosBindingSource.Find("Pajaro", contactborramientopedigri(0))
                    If indicepedigri = -1 Then MsgBox("No puedo encontrar el Ide.conejo " & contactborramientopedigri(0), vbInformation) Else PajarosBindingSource.Position = indicepedigri
                End If
            End If

            If contrPedrigri = 4 Then 'criador de
                localizahijopedigri = PajarosBindingSource.Position


                contactborramientopedigri = Split(FCriadorTextBox.Text, vbCrLf)
                If contactborramientopedigri(0).ToString = "" Then
                    MsgBox("No puedo encontrar el Ide.conejo, esta función debe tener un identificador para poder localizarle", vbInformation) : Exit Sub
                Else
                    Dim indicepedigri As Integer = PajarosBindingSource.Find("Pajaro", contactborramientopedigri(0))
                    If indicepedigri = -1 Then MsgBox("No puedo encontrar el Ide.conejo " & contactborramientopedigri(0), vbInformation) Else PajarosBindingSource.Position = indicepedigri
                End If


            End If
            If contrPedrigri = 5 Then 'madre 2 otro 100
                localizahijopedigri = PajarosBindingSource.Position


                contactborramientopedigri = Split(FMadre2Otro100TextBox.Text, vbCrLf)
                If contactborramientopedigri(0).ToString = "" Then
                    MsgBox("No puedo encontrar el Ide.conejo, esta función debe tener un identificador para poder localizarle", vbInformation) : Exit Sub
                Else
                    Dim indicepedigri As Integer = PajarosBindingSource.Find("Pajaro", contactborramientopedigri(0))
                    If indicepedigri = -1 Then MsgBox("No puedo encontrar el Ide.conejo " & contactborramientopedigri(0), vbInformation) Else PajarosBindingSource.Position = indicepedigri
                End If

            End If

            If contrPedrigri = 6 Then  'padre 2 otro 100
                localizahijopedigri = PajarosBindingSource.Position

                contactborramientopedigri = Split(FPadre2Otro100TextBox.Text, vbCrLf)
                If contactborramientopedigri(0).ToString = "" Then
                    MsgBox("No puedo encontrar el Ide.conejo, esta función debe tener un identificador para poder localizarle", vbInformation) : Exit Sub
                Else
                    Dim indicepedigri As Integer = PajarosBindingSource.Find("Pajaro", contactborramientopedigri(0))
                    If indicepedigri = -1 Then MsgBox("No puedo encontrar el Ide.conejo " & contactborramientopedigri(0), vbInformation) Else PajarosBindingSource.Position = indicepedigri
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the lookup for the selected label, then closes GroupBox10.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        VerDesendenciaToolStripMenuItem_Click(sender, e)
        If GroupBox10.Visible = True Then GroupBox10.Visible = False
    End Sub

    Private Sub Button36_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Borra memoria de almacenada del pedigrí "
    End Sub

    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Navegador para la memoria del pedigrí"
    End Sub

    Private Sub Button27_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Navegador para la memoria del pedigrí "
    End Sub

    Private Sub Button38_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button38.MouseMove
        ayudas.Text = "Muestra pedigrí seleccionado de los padres o abuelos"
    End Sub

    Private Sub texhijo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles texhijo.MouseMove
        ayudas.Text = "Etiqueta del conejo seleccionada"
    End Sub

    Private Sub texhijo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texhijo.TextChanged

    End Sub

    ''' <summary>
    ''' Same as the edit menu command, plus closing GroupBox10.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        EditarEtiquetaToolStripMenuItem_Click(sender, e)
        If GroupBox10.Visible = True Then GroupBox10.Visible = False

    End Sub

    Private Sub Button30_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button30.MouseMove
        ayudas.Text = "Editar datos de la etiqueta seleccionada"

    End Sub

    ''' <summary>
    ''' Opens the Ampliar form through the menu handler, then closes GroupBox10.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        AgregarAveToolStripMenuItem_Click(sender, e)
        If GroupBox10.Visible = True Then GroupBox10.Visible = False

    End Sub

    Private Sub Button4_MouseMove1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseMove
        ayudas.Text = "Agregar conejo a la etiqueta seleccionada"

    End Sub
End Class
