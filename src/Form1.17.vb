Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports SkinSoft.OSSkin
Imports System.Globalization.CultureInfo

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ConserPosición_Click(sender As Object, e As EventArgs) Handles ConserPosición.Click
        ' Reopens the Options dropdown, which the click would otherwise close.
        Me.OpcionesToolStripMenuItem.ShowDropDown()
        Try
            ' The checked state is stored before anything else, so it is kept even if the layout
            ' restore below fails partway.
            SaveSetting("MyApp", "FormSettings", "guardaposicioncolx", ConserPosición.Checked)

            If ConserPosición.Checked = True Then
                Guardposi.Enabled = True

                ' Each GetSetting gets the column's current value as its default, so a key that
                ' was never saved leaves that column as it is. The returned string is converted to
                ' Integer implicitly, and a stored value that is not numeric or is out of range
                ' throws, which skips every later column. The key names must match the ones
                ' written in Guardposi_Click.
                PajarosDataGridView.Columns(0).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnacriadorx", PajarosDataGridView.Columns(0).DisplayIndex)
                PajarosDataGridView.Columns(1).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnajaulax", PajarosDataGridView.Columns(1).DisplayIndex)
                PajarosDataGridView.Columns(2).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnapajarox", PajarosDataGridView.Columns(2).DisplayIndex)
                PajarosDataGridView.Columns(3).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaanillax", PajarosDataGridView.Columns(3).DisplayIndex)
                PajarosDataGridView.Columns(4).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaañox", PajarosDataGridView.Columns(4).DisplayIndex)
                PajarosDataGridView.Columns(5).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnasexox", PajarosDataGridView.Columns(5).DisplayIndex)
                PajarosDataGridView.Columns(6).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnavariedadx", PajarosDataGridView.Columns(6).DisplayIndex)
                PajarosDataGridView.Columns(7).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnaestadox", PajarosDataGridView.Columns(7).DisplayIndex)
                PajarosDataGridView.Columns(8).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnacostox", PajarosDataGridView.Columns(8).DisplayIndex)
                PajarosDataGridView.Columns(9).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnapadresx", PajarosDataGridView.Columns(9).DisplayIndex)
                PajarosDataGridView.Columns(10).DisplayIndex = GetSetting("MyApp", "FormSettings", "colnamarcarx", PajarosDataGridView.Columns(10).DisplayIndex)

                ' Widths are restored after the display order, using the same rule: a missing key
                ' keeps the current width.
                PajarosDataGridView.Columns(0).Width = GetSetting("MyApp", "FormSettings", "anchocriadorx", PajarosDataGridView.Columns(0).Width)
                PajarosDataGridView.Columns(1).Width = GetSetting("MyApp", "FormSettings", "anchojaulax", PajarosDataGridView.Columns(1).Width)
                PajarosDataGridView.Columns(2).Width = GetSetting("MyApp", "FormSettings", "anchopajarox", PajarosDataGridView.Columns(2).Width)
                PajarosDataGridView.Columns(3).Width = GetSetting("MyApp", "FormSettings", "anchoanillax", PajarosDataGridView.Columns(3).Width)
                PajarosDataGridView.Columns(4).Width = GetSetting("MyApp", "FormSettings", "anchoañox", PajarosDataGridView.Columns(4).Width)
                PajarosDataGridView.Columns(5).Width = GetSetting("MyApp", "FormSettings", "anchosexox", PajarosDataGridView.Columns(5).Width)
                PajarosDataGridView.Columns(6).Width = GetSetting("MyApp", "FormSettings", "anchovariedadx", PajarosDataGridView.Columns(6).Width)
                PajarosDataGridView.Columns(7).Width = GetSetting("MyApp", "FormSettings", "anchoestadox", PajarosDataGridView.Columns(7).Width)
                PajarosDataGridView.Columns(8).Width = GetSetting("MyApp", "FormSettings", "anchocostox", PajarosDataGridView.Columns(8).Width)
                PajarosDataGridView.Columns(9).Width = GetSetting("MyApp", "FormSettings", "anchopadresx", PajarosDataGridView.Columns(9).Width)
                PajarosDataGridView.Columns(10).Width = GetSetting("MyApp", "FormSettings", "anchomarcarx", PajarosDataGridView.Columns(10).Width)

            ElseIf ConserPosición.Checked = False Then
                ' Unchecking only disables saving; the layout on screen is not changed.
                Guardposi.Enabled = False

            End If

        Catch ex As Exception
            ' Any failure, such as a grid with fewer than eleven columns, is swallowed, and
            ' assignments made before it stay applied.
            Err.Clear()
        End Try

    End Sub

    Private Sub Guardposi_Click(sender As Object, e As EventArgs) Handles Guardposi.Click
        ' Writes only while preservation is on, and stores the order and width of columns 0 to 10
        ' as they are on screen at the moment of the click.
        If ConserPosición.Checked = True Then
            Try
                ' Each key here is read back by the same name in ConserPosición_Click.
                SaveSetting("MyApp", "FormSettings", "colnacriadorx", PajarosDataGridView.Columns(0).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnajaulax", PajarosDataGridView.Columns(1).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnapajarox", PajarosDataGridView.Columns(2).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnaanillax", PajarosDataGridView.Columns(3).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnaañox", PajarosDataGridView.Columns(4).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnasexox", PajarosDataGridView.Columns(5).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnavariedadx", PajarosDataGridView.Columns(6).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnaestadox", PajarosDataGridView.Columns(7).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnacostox", PajarosDataGridView.Columns(8).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnapadresx", PajarosDataGridView.Columns(9).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnamarcarx", PajarosDataGridView.Columns(10).DisplayIndex)

                SaveSetting("MyApp", "FormSettings", "anchocriadorx", PajarosDataGridView.Columns(0).Width)
                SaveSetting("MyApp", "FormSettings", "anchojaulax", PajarosDataGridView.Columns(1).Width)
                SaveSetting("MyApp", "FormSettings", "anchopajarox", PajarosDataGridView.Columns(2).Width)
                SaveSetting("MyApp", "FormSettings", "anchoanillax", PajarosDataGridView.Columns(3).Width)
                SaveSetting("MyApp", "FormSettings", "anchoañox", PajarosDataGridView.Columns(4).Width)
                SaveSetting("MyApp", "FormSettings", "anchosexox", PajarosDataGridView.Columns(5).Width)
                SaveSetting("MyApp", "FormSettings", "anchovariedadx", PajarosDataGridView.Columns(6).Width)
                SaveSetting("MyApp", "FormSettings", "anchoestadox", PajarosDataGridView.Columns(7).Width)
                SaveSetting("MyApp", "FormSettings", "anchocostox", PajarosDataGridView.Columns(8).Width)
                SaveSetting("MyApp", "FormSettings", "anchopadresx", PajarosDataGridView.Columns(9).Width)
                SaveSetting("MyApp", "FormSettings", "anchomarcarx", PajarosDataGridView.Columns(10).Width)

            Catch ex As Exception
                Err.Clear()
            End Try
        End If

    End Sub

    Private Sub Guardposi_MouseMove(sender As Object, e As MouseEventArgs) Handles Guardposi.MouseMove
        ' Sets the cursor on the whole form, not just on the button.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub RestablecerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestablecerT.Click
        Try
            ' The display order is reset only for columns 0 to 9; column 10 keeps its current
            ' position and width.
            PajarosDataGridView.Columns(0).DisplayIndex = 0
            PajarosDataGridView.Columns(1).DisplayIndex = 1
            PajarosDataGridView.Columns(2).DisplayIndex = 2
            PajarosDataGridView.Columns(3).DisplayIndex = 3
            PajarosDataGridView.Columns(4).DisplayIndex = 4
            PajarosDataGridView.Columns(5).DisplayIndex = 5
            PajarosDataGridView.Columns(6).DisplayIndex = 6
            PajarosDataGridView.Columns(7).DisplayIndex = 7
            PajarosDataGridView.Columns(8).DisplayIndex = 8
            PajarosDataGridView.Columns(9).DisplayIndex = 9

            ' Widths are fractions of the form width, rounded to Integer on assignment. For a
            ' 1300-pixel form: column 0 = 1300/6.5 = 200, columns 1, 2 and 5 = 65, columns 3 and 4
            ' = 100, column 6 = 1300/5.3 ≈ 245, column 7 ≈ 108, column 8 ≈ 87, column 9 = 130.
            PajarosDataGridView.Columns(0).Width = Me.Width / 6.5
            PajarosDataGridView.Columns(1).Width = Me.Width / 20
            PajarosDataGridView.Columns(2).Width = Me.Width / 20
            PajarosDataGridView.Columns(3).Width = Me.Width / 13
            PajarosDataGridView.Columns(4).Width = Me.Width / 13
            PajarosDataGridView.Columns(5).Width = Me.Width / 20
            PajarosDataGridView.Columns(6).Width = Me.Width / 5.3
            PajarosDataGridView.Columns(7).Width = Me.Width / 12
            PajarosDataGridView.Columns(8).Width = Me.Width / 15
            PajarosDataGridView.Columns(9).Width = Me.Width / 10

            ' Turning preservation off does not delete the saved column keys, so checking
            ' ConserPosición again brings back the last saved layout.
            ConserPosición.Checked = False
            SaveSetting("MyApp", "FormSettings", "guardaposicioncolx", ConserPosición.Checked)
            Guardposi.Enabled = False
            colorporsexo()

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub RestablecerToolStripMenuItem_MouseMove(sender As Object, e As MouseEventArgs) Handles RestablecerT.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub CantoTextBox_TextChanged(sender As Object, e As EventArgs) Handles CantoTextBox.TextChanged
        Try
            ' SelectedIndex is compared with a string that is converted implicitly. The print
            ' preview follows the path only on tab 2, only with CheckBox11 checked, and only when
            ' Laágenesdatos is unchecked, because in that mode images come from bindings instead.
            If TabControl1.SelectedIndex = "2" Then
                If CheckBox11.Checked = True Then
                    If Laágenesdatos.Checked = False Then
                        ' ImageLocation loads from the path text; an empty path does not clear the
                        ' old picture by itself, so Image is set to Nothing explicitly.
                        imagimprime.ImageLocation = CantoTextBox.Text
                        If CantoTextBox.Text.ToString = "" Then
                            imagimprime.Image = Nothing
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

        ' A separate Try means a failure in the first preview does not skip this one.
        Try
            If TabControl2.SelectedIndex = "4" Then
                If Laágenesdatos.Checked = False Then
                    PictureBox6.ImageLocation = CantoTextBox.Text
                    If CantoTextBox.Text.ToString = "" Then
                        PictureBox6.Image = Nothing
                    End If
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub Laágenesdatos_Click(sender As Object, e As EventArgs) Handles Laágenesdatos.Click
        Try
            ' Only the state read here matters. If the item reads checked, the dropdown is just
            ' reopened; if it reads unchecked, the handler switches fully to data mode and forces
            ' the item checked.
            If Laágenesdatos.Checked = True Then
                Me.OpcionesToolStripMenuItem.ShowDropDown()
            End If

            If Laágenesdatos.Checked = False Then
                Me.OpcionesToolStripMenuItem.ShowDropDown()
                ' Sets GroupBox visibility the opposite way from Lgenecarpeta_Click.
                GroupBox6.Visible = False
                GroupBox8.Visible = True
                Laágenesdatos.Checked = True
                Lgenecarpeta.Checked = False
                ' Both flags are saved together, so the stored pair always names exactly one mode.
                SaveSetting("MyApp", "FormSettings", "guaendatosx", Laágenesdatos.Checked)
                SaveSetting("MyApp", "FormSettings", "guaencarpetax", Lgenecarpeta.Checked)

                If ToolStripMenuItem2.Checked = True Then
                    ' fotoAve is bound to the Foto field through ImagenBinding. PictureBox3 has
                    ' its bindings cleared before its Image binding is added, and that binding is
                    ' added only when tab 6 is showing.
                    fotoAve.DataBindings.Add(New ImagenBinding(Me.PajarosBindingSource, "Foto"))
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.DataBindings.Clear()
                        PictureBox3.DataBindings.Add(New Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))
                    End If
                    tamañodeimagen()
                End If

            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub Lgenecarpeta_Click(sender As Object, e As EventArgs) Handles Lgenecarpeta.Click
        Try
            If Lgenecarpeta.Checked = True Then
                Me.OpcionesToolStripMenuItem.ShowDropDown()
                ' In folder mode a click on the already-checked item only reopens the menu and
                ' reruns tamañodeimagen.
                tamañodeimagen()
            End If

            If Lgenecarpeta.Checked = False Then
                Me.OpcionesToolStripMenuItem.ShowDropDown()
                GroupBox6.Visible = True
                GroupBox8.Visible = False
                Lgenecarpeta.Checked = True
                Laágenesdatos.Checked = False
                SaveSetting("MyApp", "FormSettings", "guaendatosx", Laágenesdatos.Checked)
                SaveSetting("MyApp", "FormSettings", "guaencarpetax", Lgenecarpeta.Checked)


                ' fotoAve's bindings are removed first, so the bound Foto value cannot replace the
                ' image loaded from the path.
                fotoAve.DataBindings.Clear()

                If ToolStripMenuItem2.Checked = True Then
                    fotoAve.ImageLocation = CantoTextBox.Text
                    ' An empty path clears both picture boxes, because ImageLocation alone would
                    ' keep the last image.
                    If CantoTextBox.Text.ToString = "" Then
                        PictureBox3.Image = Nothing
                        fotoAve.Image = Nothing
                    End If
                    If TabControl2.SelectedIndex = "6" Then
                        PictureBox3.DataBindings.Clear()
                        PictureBox3.ImageLocation = CantoTextBox.Text
                    End If
                End If
                ' Label4 goes back to its placeholder text.
                Label4.Text = "X Y - Mb/Kb"
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Works as a pair with KeyDown. In data mode, KeyDown removes the Image bindings and this
    ''' handler adds them back, so each control ends with a single binding; an add that collides
    ''' with an existing binding throws and is swallowed. Tab 0 drives fotoAve, and only when
    ''' ToolStripMenuItem2 is checked; tab 6 drives PictureBox3 regardless. In folder mode, the
    ''' images reload from the CantoTextBox path.
    ''' </summary>
    Private Sub PajarosDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles PajarosDataGridView.KeyUp
        Try
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                If Lgenecarpeta.Checked = True Then
                    If ToolStripMenuItem2.Checked = True Then
                        If Me.TabControl2.SelectedIndex = "0" Then
                            fotoAve.ImageLocation = CantoTextBox.Text
                        End If
                        If Me.TabControl2.SelectedIndex = "6" Then
                            PictureBox3.ImageLocation = CantoTextBox.Text
                        End If
                    End If
                Else
                    If Me.TabControl2.SelectedIndex = "0" Then
                        If ToolStripMenuItem2.Checked = True Then
                            fotoAve.DataBindings.Add(New Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))
                        End If
                    End If
                    If Me.TabControl2.SelectedIndex = "6" Then
                        PictureBox3.DataBindings.Add(New Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))
                    End If
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


    Private Sub PajarosDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles PajarosDataGridView.KeyDown
        Try
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                ' Folder mode needs nothing before the key moves the row, so this branch is empty.
                If Lgenecarpeta.Checked = True Then
                Else
                    If Me.TabControl2.SelectedIndex = "0" Then
                        If ToolStripMenuItem2.Checked = True Then
                            fotoAve.DataBindings.Clear()
                        End If
                    End If
                    If Me.TabControl2.SelectedIndex = "6" Then
                        PictureBox3.DataBindings.Clear()
                    End If
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


    Private Sub fotoAve_LoadCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles fotoAve.LoadCompleted

    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Try
            ' The input box only displays the path, prefilled with the current path or with a
            ' notice when none is set; nothing is done with its result.
            If CantoTextBox.Text.ToString = "" Then
                Dim proba As String = InputBox("Directorio donde se encuentra la imagen.", " CuniCria 1.0 ", "NO HAY IMAGEN ASIGNADA A ESTE CONEJO")
            Else
                Dim proba As String = InputBox("Directorio donde se encuentra la imagen.", " CuniCria 1.0 ", CantoTextBox.Text)
            End If


        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button37_MouseMove(sender As Object, e As MouseEventArgs) Handles Button37.MouseMove
        ayudas.Text = "Muestra la dirección donde se encuentra la imagen"
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Try
            Dim Auxinventario As New TextBox()
            Auxinventario.Text = CantoTextBox.Text

            ' The upper bound is taken once from the starting length. Each pass deletes the last
            ' character until a backslash ends the text, and later passes then change nothing.
            ' Example: "C:\fotos\c1.jpg" (15 characters) loses 6 characters and becomes
            ' "C:\fotos\". A path longer than 255 characters overflows the Byte counter, and the
            ' Catch swallows that, so no folder opens.
            For i As Byte = 1 To Auxinventario.TextLength
                Auxinventario.SelectionStart = Auxinventario.TextLength - 1
                Auxinventario.SelectionLength = Auxinventario.TextLength
                If Not Auxinventario.SelectedText.ToString = "\" Then
                    Auxinventario.SelectedText = ""
                End If
            Next
            ' Window style 1 opens Explorer normally and with focus. An empty path starts Explorer
            ' with no folder argument.
            Shell("explorer.exe " & Auxinventario.Text, 1)

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button31_MouseMove(sender As Object, e As MouseEventArgs) Handles Button31.MouseMove
        ayudas.Text = "Muestra la carpeta donde se encuentran las imagenes"
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        ' Loads the image on demand only in folder mode and only when ToolStripMenuItem2 is
        ' unchecked, which is the case where the other handlers do not load it automatically.
        If Lgenecarpeta.Checked = True Then
            If ToolStripMenuItem2.Checked = False Then
                fotoAve.ImageLocation = CantoTextBox.Text
            End If
        End If
    End Sub

    Private Sub Button39_MouseMove(sender As Object, e As MouseEventArgs) Handles Button39.MouseMove
        ayudas.Text = "Visualizar la imagen si está desactivada"
    End Sub

    Private Sub ToolStripStatusLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel1.Click
        Calendario.controlfechacalendario.Text = "0"
        ' The calendar's bottom edge is placed at the cursor's Y and its left edge at the cursor's
        ' X, and it opens on today's date.
        Calendario.Top = MousePosition.Y - Calendario.Height
        Calendario.Left = MousePosition.X
        Calendario.AxMonthView1.Value = Today
        Calendario.Show()
        Calendario.BringToFront()
    End Sub


    ' Contacta con nosotros
    Private Sub DejanosTuCo_Click(sender As Object, e As EventArgs) Handles DejanosTuCo.Click
        ' Starting a URL as the file name depends on shell execution to open the default browser.
        ' The Using disposes only the Process object, not the browser it starts.
        Using Pweb As New Process()
            With Pweb
                .StartInfo.FileName = "http://www.contacto-criadores.example/"
                .Start()
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Each of the four labels clears its paired box: ToolStripLabel4 clears TextBox3, Label2
    ''' clears TextBox5, Label1 clears TextBox2 and Label5 clears TextBox4.
    ''' </summary>
    Private Sub ToolStripLabel4_Click(sender As Object, e As EventArgs) Handles ToolStripLabel4.Click
        ToolStripTextBox3.Text = ""
    End Sub

    Private Sub ToolStripLabel2_Click(sender As Object, e As EventArgs) Handles ToolStripLabel2.Click
        ToolStripTextBox5.Text = ""
    End Sub

    Private Sub ToolStripLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripLabel1.Click
        ToolStripTextBox2.Text = ""
    End Sub

    Private Sub ToolStripLabel5_Click(sender As Object, e As EventArgs) Handles ToolStripLabel5.Click
        ToolStripTextBox4.Text = ""
    End Sub

    Private Sub ToolStripLabel4_MouseMove(sender As Object, e As MouseEventArgs) Handles ToolStripLabel4.MouseMove
        ' Hover help is written to ayudas and is not cleared by these handlers.
        ayudas.Text = "Limpia etiqueta Jaula"
    End Sub

    Private Sub ToolStripLabel2_MouseMove(sender As Object, e As MouseEventArgs) Handles ToolStripLabel2.MouseMove
        ayudas.Text = "Limpia etiqueta conejo"
    End Sub

    Private Sub ToolStripLabel1_MouseMove(sender As Object, e As MouseEventArgs) Handles ToolStripLabel1.MouseMove
        ayudas.Text = "Limpia etiqueta MicroChip"
    End Sub

    Private Sub ToolStripLabel5_MouseMove(sender As Object, e As MouseEventArgs) Handles ToolStripLabel5.MouseMove
        ayudas.Text = "Limpia etiqueta Año"
    End Sub

    '    ELIMINA LOS CONEJOS AUNKE ESTEN VENIDOS EN LAS CONSULTAS QUE INCLUYAN ESTADO


    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        ' Saves the checkbox state on every click; nothing else is changed here.
        SaveSetting("MyApp", "FormSettings", "eliminavendidosx", CheckBox2.Checked)
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        gastos.Show()
        gastos.BringToFront()
        ' The tab is selected after the form is shown; the string "1" is converted to index 1.
        gastos.TabControl1.SelectedIndex = "1"
    End Sub

End Class
