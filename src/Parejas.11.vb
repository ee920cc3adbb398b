' Handles the image-quality sliders, the image reset button, a treatment date panel and several
' menu shortcuts on the parejas form. Each slider value is written at once with SaveSetting under
' "MyApp"/"FormSettings". Button33 later resets those same keys to defaults. TrackBar2
' (resolution) and TrackBar3 (reduce) exclude each other: moving one sets the other to 0 and saves
' both. In the treatment panel, the days box, the start and end boxes and AxMonthView3 keep each
' other in step through their TextChanged handlers, and whichever date box is PaleGreen receives
' calendar double-clicks. Button56 and Button58 are enabled while treatment edits are unsaved;
' saving or undoing disables both, and the two share the same four setting keys.
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.FileIO
Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every MouseMove handler in this form only writes a hint sentence into ayudas, so hovering
    ''' over a control describes it.
    ''' </summary>
    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        ayudas.Text = "Guardar cambios en las imágenes"
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub


    Private Sub TrackBar1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar1.MouseMove
        ayudas.Text = "Compresión de la imagen, puede reducir la calidad de la imagen para hacerla mas ligera "
    End Sub


    ''' <summary>
    ''' Setting Value from code does not raise Scroll, so this runs only on user moves. A value of 0
    ''' shows "Compresión original"; any other value shows as a percent, e.g. 30 gives "Compresión:
    ''' 30%".
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        If TrackBar1.Value = "0" Then
            Label37.Text = "Compresión original "
        Else
            Label37.Text = "Compresión: " & TrackBar1.Value & "%"
        End If

        ' The value is persisted on every move, so the last choice is kept between sessions
        ' without a separate save step.
        SaveSetting("MyApp", "FormSettings", "compresionimage", TrackBar1.Value)
    End Sub

    Private Sub TrackBar2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar2.MouseMove
        ayudas.Text = "Cambiar la resolución de la imagen"
    End Sub

    ''' <summary>
    ''' Picking a resolution cancels any percent reduction: TrackBar3 is forced to 0 and that 0 is
    ''' saved, so only one resize mode is ever stored as active.
    ''' </summary>
    Private Sub TrackBar2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        TrackBar3.Value = 0

        ' TrackBar3 steps are tenths, so the label shows Value * 10; here it is always "Reducir:
        ' 0%".
        Label35.Text = "Reducir: " & (TrackBar3.Value * 10 & "%")
        SaveSetting("MyApp", "FormSettings", "reducirimage", TrackBar3.Value)

        ' Each step from 0 to 5 maps to one fixed size label; a value outside 0–5 would leave
        ' Label38 showing its previous text.
        If TrackBar2.Value = "0" Then
            Label38.Text = "Resolución original"
        End If

        If TrackBar2.Value = "1" Then
            Label38.Text = "Resolución 1024 x 768"
        End If

        If TrackBar2.Value = "2" Then
            Label38.Text = "Resolución 800 x 600"
        End If

        If TrackBar2.Value = "3" Then
            Label38.Text = "Resolución 640 x 480"
        End If

        If TrackBar2.Value = "4" Then
            Label38.Text = "Resolución 460 x 340"
        End If

        If TrackBar2.Value = "5" Then
            Label38.Text = "Resolución 320 x 240"
        End If

        SaveSetting("MyApp", "FormSettings", "resolucionimage", TrackBar2.Value)

    End Sub

    Private Sub TrackBar3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar3.MouseMove
        ayudas.Text = "Reducir el tamaño de la imagen al porcentaje seleccionado"
    End Sub

    ''' <summary>
    ''' Mirror of TrackBar2_Scroll: reducing by percent resets resolution to original and saves both
    ''' keys. For example, step 5 shows "Reducir: 50%".
    ''' </summary>
    Private Sub TrackBar3_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        TrackBar2.Value = 0
        Label38.Text = "Resolución original"
        SaveSetting("MyApp", "FormSettings", "resolucionimage", TrackBar2.Value)
        Label35.Text = "Reducir: " & (TrackBar3.Value * 10 & "%")
        SaveSetting("MyApp", "FormSettings", "reducirimage", TrackBar3.Value)
    End Sub


    ''' <summary>
    ''' Reverts images, with two modes chosen by Form1.Lgenecarpeta. When it is checked, the table
    ''' is reloaded and the photo locations are read again from the row's text. Otherwise, pending
    ''' image edits are rebound from the data source, or, if none are pending, the quality sliders
    ''' are reset to defaults.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Try
            If Form1.Lgenecarpeta.Checked = True Then
                ' The row index is captured before Fill, because reloading the table discards
                ' unsaved edits and moves the grid; the saved index is then used to reselect the
                ' same position.
                Dim posicionparejas As String = ParejasDataGridView.CurrentRow.Index
                ParejasTableAdapter.Fill(AviCDatosDataSet.Parejas)
                ParejasDataGridView.Rows(posicionparejas).Selected = True
                ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(posicionparejas).Cells(0)
                PictureBox5.Visible = True
                PictureBox16.Visible = False
                Dim borrarlineasimagenes() As String = Tratamiento1TextBox.Lines
                ReDim Preserve borrarlineasimagenes(2)
                fotodelpadre.ImageLocation = borrarlineasimagenes(0)
                fotodelamadre.ImageLocation = borrarlineasimagenes(1)

                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
                End If
            Else

                ' PictureBox16 being visible is taken as the sign that image edits are pending;
                ' every branch hides it again and shows PictureBox5.
                If PictureBox16.Visible = True Then
                    ' Existing bindings are cleared first because WinForms rejects a second
                    ' binding on the same Image property. Rebinding then reloads both photos from
                    ' the FotoPadre and FotoMadre columns of the current row.
                    fotodelpadre.DataBindings.Clear()
                    fotodelamadre.DataBindings.Clear()
                    fotodelpadre.DataBindings.Add(New Binding("IMAGE", ParejasBindingSource, "FotoPadre", True))
                    fotodelamadre.DataBindings.Add(New Binding("IMAGE", ParejasBindingSource, "FotoMadre", True))

                    PictureBox5.Visible = True
                    PictureBox16.Visible = False

                    ' TextBox24 selects which photo is active: 0 or 1 means the father, with
                    ' Button10's image as the marker, and 2 means the mother, with Button13's
                    ' image. Text that is not numeric throws, and the outer Catch swallows it.
                    If TextBox24.Text = 1 Or TextBox24.Text = 0 Then
                        tamañodeimagenpadre()
                        PictureBox18.Image = Button10.Image
                    End If

                    If TextBox24.Text = 2 Then
                        PictureBox18.Image = Button13.Image
                        tamañodeimagenmadre()
                    End If

                    If Form1.ActivaSonido.Checked = True Then
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\retroceso.wav", AudioPlayMode.Background)
                    End If

                Else
                    ' Restores the default quality: compression 50, reduce step 5 (50%) and
                    ' original resolution. The labels are set by hand because assigning Value does
                    ' not raise Scroll. All three keys are saved so later loads see the defaults.
                    TrackBar1.Value = "50"
                    Label37.Text = "Compresión: 50%"
                    TrackBar3.Value = "5"
                    Label35.Text = "Reducir: 50%"
                    TrackBar2.Value = "0"
                    Label38.Text = "Resolución original"
                    SaveSetting("MyApp", "FormSettings", "compresionimage", TrackBar1.Value)
                    SaveSetting("MyApp", "FormSettings", "resolucionimage", TrackBar2.Value)
                    SaveSetting("MyApp", "FormSettings", "reducirimage", TrackBar3.Value)
                    If TextBox24.Text = 1 Or TextBox24.Text = 0 Then
                        tamañodeimagenpadre()
                        PictureBox18.Image = Button10.Image
                    End If

                    If TextBox24.Text = 2 Then
                        PictureBox18.Image = Button13.Image
                        tamañodeimagenmadre()
                    End If


                    If Form1.ActivaSonido.Checked = True Then
                        ' A missing or unplayable sound file is swallowed here so it cannot reach
                        ' the outer handler.
                        Try
                            My.Computer.Audio.Play(Application.StartupPath + "\Resource\retroceso.wav", AudioPlayMode.Background)
                        Catch ex As Exception
                            Err.Clear()
                        End Try
                    End If

                End If

            End If

        Catch ex As Exception
            ' Any failure, such as no current row in the grid, is discarded silently. Steps
            ' already done stay applied, so the form can be left partly updated.
            Err.Clear()
        End Try
    End Sub


    Private Sub Button33_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button33.MouseMove
        ayudas.Text = "Restablecer valores de origen y deshacer cambios no guadados en las imagenes"
    End Sub

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click

    End Sub

    Private Sub Label37_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label37.MouseMove
        ayudas.Text = "Compresión de la imagen, puede reducir la calidad de la imagen para hacerla mas ligera "
    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click

    End Sub

    Private Sub Label35_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label35.MouseMove
        ayudas.Text = "Reducir el tamaño de la imagen al porcentaje seleccionado"
    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click

    End Sub

    Private Sub Label38_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label38.MouseMove
        ayudas.Text = "Cambiar la resolución de la imagen"
    End Sub

    ''' <summary>
    ''' These menu items call the button handlers directly, so the menu and the buttons share one
    ''' code path; the menu item is passed on as sender.
    ''' </summary>
    Private Sub GuardarCambiosEnLasFotosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarCambiosEnLasFotosToolStripMenuItem.Click
        PictureBox16_Click(sender, e)
    End Sub

    Private Sub AToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AToolStripMenuItem1.Click
        Button20_Click(sender, e)
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarToolStripMenuItem.Click
        Button19_Click(sender, e)
    End Sub

    Private Sub ImagenDelLaHembraUOtraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImagenDelLaHembraUOtraToolStripMenuItem.Click
        Button23_Click(sender, e)
    End Sub

    Private Sub EliminarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarToolStripMenuItem1.Click
        Button22_Click(sender, e)
    End Sub

    Private Sub RestablecerCalidadDeImagenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestablecerCalidadDeImagenToolStripMenuItem.Click
        Button33_Click(sender, e)
    End Sub

    Private Sub Contextfotos_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Contextfotos.Opening

        ' Only the menu's cursor is changed; the menu items themselves are not altered.
        Contextfotos.Cursor = Cursors.Hand

    End Sub


    ''' <summary>
    ''' A double-click writes the date into whichever date box is PaleGreen, which is the one last
    ''' clicked, and marks the treatment as changed. The day count is inclusive, DateDiff + 1: a
    ''' start of 1 Mar and an end of 3 Mar give 2 + 1 = 3.
    ''' </summary>
    Private Sub AxMonthView3_DateDblClick(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateDblClickEvent) Handles AxMonthView3.DateDblClick

        Try
            Button56.Enabled = True
            Button58.Enabled = True
            If TextBox21.BackColor = Color.PaleGreen Then
                TextBox21.Text = AxMonthView3.Value
                ' Setting TextBox20 fires its TextChanged, which recomputes the end date as start
                ' + (3 − 1) and so reproduces the same end. If start is after end, the count is 0
                ' or less, and that handler leaves the dates untouched.
                TextBox20.Text = DateDiff("d", TextBox21.Text, TextBox22.Text) + 1
            End If

            If TextBox22.BackColor = Color.PaleGreen Then
                TextBox22.Text = AxMonthView3.Value
                TextBox20.Text = DateDiff("d", TextBox21.Text, TextBox22.Text) + 1
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub AxMonthView3_MouseMoveEvent(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_MouseMoveEvent) Handles AxMonthView3.MouseMoveEvent

        ' This sets the whole form's cursor, and nothing in this file resets it afterwards.
        Me.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Undo reloads the four saved treatment values; a key that was never saved falls back to the
    ''' box's current text.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Try

            TextBox18.Text = GetSetting("MyApp", "FormSettings", "tratamientonota", TextBox18.Text)
            ' Assigning the days fires TextBox20_TextChanged, which may rewrite TextBox22 from the
            ' current start date. The two assignments after it overwrite both dates, so the saved
            ' values win.
            TextBox20.Text = GetSetting("MyApp", "FormSettings", "tratamientodias", TextBox20.Text)
            TextBox21.Text = GetSetting("MyApp", "FormSettings", "tratamientoinicio", TextBox21.Text)
            TextBox22.Text = GetSetting("MyApp", "FormSettings", "tratamientofinal", TextBox22.Text)
            ' Disabling both buttons marks the panel as clean. Removing all highlights makes
            ' calendar double-clicks write into no box.
            Button56.Enabled = False
            Button58.Enabled = False
            TextBox20.BackColor = Color.WhiteSmoke
            TextBox21.BackColor = Color.WhiteSmoke
            TextBox22.BackColor = Color.WhiteSmoke

            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\retroceso.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Highlighting only the days box means neither date box is PaleGreen, so calendar
    ''' double-clicks no longer change dates. Converting an empty or invalid date for the calendar
    ''' throws and is swallowed.
    ''' </summary>
    Private Sub TextBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.Click
        Try
            TextBox20.BackColor = Color.PaleGreen
            TextBox21.BackColor = Color.WhiteSmoke
            TextBox22.BackColor = Color.WhiteSmoke
            AxMonthView3.SelStart = TextBox21.Text
            AxMonthView3.SelEnd = TextBox22.Text
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        ' soloNumeros decides whether the key is suppressed (Handled = True drops the character).
        ' Any key press, even a rejected one, marks the treatment as changed.
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        Button56.Enabled = True
        Button58.Enabled = True
    End Sub

    Private Sub TabPage9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9.Click

    End Sub

    Private Sub TextBox20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseMove
        ayudas.Text = "Días que dura el tratamiento"
    End Sub

    Private Sub TextBox20_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.Move

    End Sub

    ''' <summary>
    ''' The days count drives the end date as end = start + (days − 1). For example, 5 days from 10
    ''' Jun gives 14 Jun. When both dates are empty, the start becomes Today. Val below 1, including
    ''' for empty text, leaves the dates alone.
    ''' </summary>
    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        Try
            If Val(TextBox20.Text) >= 1 Then
                Dim resta As Integer = TextBox20.Text - 1
                If TextBox21.Text = "" And TextBox22.Text.ToString = "" Then
                    TextBox21.Text = Today
                    TextBox22.Text = DateAdd(DateInterval.Day, resta, Today)
                    AxMonthView3.SelStart = TextBox21.Text
                    AxMonthView3.SelEnd = TextBox22.Text
                Else
                    ' When only the end date is filled, converting the empty start throws and the
                    ' Catch swallows it, so nothing changes.
                    Dim miFecha As Date = TextBox21.Text
                    TextBox22.Text = DateAdd(DateInterval.Day, resta, miFecha)
                    AxMonthView3.SelStart = TextBox21.Text
                    AxMonthView3.SelEnd = TextBox22.Text
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Highlights the start box so the next calendar double-click sets the start date.
    ''' </summary>
    Private Sub TextBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.Click
        Try
            TextBox20.BackColor = Color.WhiteSmoke
            TextBox21.BackColor = Color.PaleGreen
            TextBox22.BackColor = Color.WhiteSmoke
            AxMonthView3.SelStart = TextBox21.Text
            AxMonthView3.SelEnd = TextBox22.Text
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TextBox21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox21.MouseMove
        ayudas.Text = "Fecha de comienzo, Click en esta etiqueta para seleccionar y DobleClick en el calendario para poner la fecha"
    End Sub

    ''' <summary>
    ''' Keeps the calendar selection in step with the typed start date; while either box is empty or
    ''' not a date, the conversion throws and the selection is kept.
    ''' </summary>
    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        Try
            AxMonthView3.SelStart = TextBox21.Text
            AxMonthView3.SelEnd = TextBox22.Text
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Highlights the end box so the next calendar double-click sets the end date.
    ''' </summary>
    Private Sub TextBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.Click
        Try
            TextBox20.BackColor = Color.WhiteSmoke
            TextBox21.BackColor = Color.WhiteSmoke
            TextBox22.BackColor = Color.PaleGreen
            AxMonthView3.SelStart = TextBox21.Text
            AxMonthView3.SelEnd = TextBox22.Text
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TextBox22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox22.MouseMove
        ayudas.Text = "Fecha de final del tratamiento, Click en esta etiqueta para seleccionar y DobleClick en el calendario para poner la fecha"
    End Sub

    ''' <summary>
    ''' The status comes from comparing the end date with Today, which has no time part. A later
    ''' date gives green "Vigente", the same day gives blue "Finaliza hoy" and an earlier one gives
    ''' red "Finalizado". Text that does not parse throws, and the label keeps its previous status.
    ''' </summary>
    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        Try
            If TextBox22.Text.ToString <> "" Then
                Dim sw As Date = TextBox22.Text.ToString
                If sw > Today Then
                    Label40.Text = "Vigente"
                    Label40.ForeColor = Color.Green
                End If

                If sw = Today Then
                    Label40.Text = "Finaliza hoy"
                    Label40.ForeColor = Color.Blue
                End If

                If sw < Today Then
                    Label40.Text = "Finalizado"
                    Label40.ForeColor = Color.Red
                End If
            End If

            ' An empty end date, for example after Button57 clears it, shows "Sin Fecha".
            If TextBox22.Text.ToString = "" Then
                Label40.Text = "Sin Fecha"
                Label40.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub AxMonthView3_DateClick(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateClickEvent) Handles AxMonthView3.DateClick

    End Sub

''' <summary>
''' Saves the four fields under the same keys Button58 reads back, then disables both buttons to
''' mark them saved. The keys hold no record identifier, so one stored treatment serves every
''' selected row.
''' </summary>
Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click


    SaveSetting("MyApp", "FormSettings", "tratamientonota", TextBox18.Text)

    SaveSetting("MyApp", "FormSettings", "tratamientodias", TextBox20.Text)

    SaveSetting("MyApp", "FormSettings", "tratamientoinicio", TextBox21.Text)

    SaveSetting("MyApp", "FormSettings", "tratamientofinal", TextBox22.Text)
    Button56.Enabled = False
    Button58.Enabled = False
    If Form1.ActivaSonido.Checked = True Then
        Try

            My.Computer.Audio.Play(Application.StartupPath + "\Resource\guardar.wav", AudioPlayMode.Background)

        Catch ex As Exception
            Err.Clear()
        End Try
    End If

End Sub


    ''' <summary>
    ''' Any key typed in the note marks the treatment as changed and enables Save and Undo.
    ''' </summary>
    Private Sub TextBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        Button56.Enabled = True
        Button58.Enabled = True
    End Sub

    Private Sub TextBox18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseMove
        ayudas.Text = "Descripción del tratamiento"
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    ''' <summary>
    ''' The days box is cleared first; its TextChanged sees Val 0 and does nothing. Clearing
    ''' TextBox22 then makes its handler show "Sin Fecha". The buttons are enabled so the empty
    ''' state can be saved or reverted.
    ''' </summary>
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        TextBox18.Text = ""
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
        Button56.Enabled = True
        Button58.Enabled = True
    If Form1.ActivaSonido.Checked = True Then
        Try
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
        Catch ex As Exception
            Err.Clear()
        End Try
    End If
End Sub

    Private Sub Button56_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button56.MouseMove
        ayudas.Text = "Guardar los cambios realizados en tratamiento"
    End Sub

    Private Sub Button58_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button58.MouseMove
        ayudas.Text = "Deshacer los cambios realizados en tratamiento"
    End Sub

    Private Sub Button57_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button57.MouseMove
        ayudas.Text = "Borrar todas las etiquetas"
    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub

    Private Sub Label40_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label40.MouseMove
        ayudas.Text = "Etiqueta informativa del estado "
    End Sub

    Private Sub NuevaTempora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevaTempora.Click
        ' When the first tab is showing, the view switches to TabPage12 before Button38's handler
        ' runs.
        If TabControl4.SelectedIndex = "0" Then
            TabControl4.SelectedTab = TabPage12
        End If

        Button38_Click(sender, e)
    End Sub

    Private Sub GuardarTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarTool.Click

        ToolStripButton1_Click(sender, e)

    End Sub

    Private Sub eliminarpare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminarpare.Click

        ToolStripButton6_Click(sender, e)

    End Sub

    Private Sub ActualizarToo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualizarToo.Click

        ToolStripButton5_Click(sender, e)

    End Sub

    Private Sub VerInformesDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerInformesDe.Click
        ' The two handlers run in this order on each click.
        Button53_Click(sender, e)
        Button60_Click(sender, e)
    End Sub

    Private Sub ImprimirT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirT.Click
        Button27_Click(sender, e)
    End Sub

    Private Sub SalirToolS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolS.Click
        ' ToolStripButton2 being enabled is treated as the sign of unsaved changes; answering No
        ' cancels the close.
        If ToolStripButton2.Enabled = True Then
            If MessageBox.Show("Hay cambios sin guardar deseas salir de todas formas?", "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.No Then
                Exit Sub
            End If
        End If
        Me.Close()

    End Sub
End Class
