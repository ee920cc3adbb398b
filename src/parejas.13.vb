' Registers the pups chosen in the Crias grid as new records in Form1's Pajaros table, then saves
' both tables. For each pup it copies the pup's own cells, the selected pair from
' ParejasDataGridView and several parent and notes boxes into Form1's bound text boxes. It also
' handles the father and mother photos. TextBox24 holds "1" or "2" for the photo last pressed with
' the mouse, and the copy, paste and view menu items read it to pick their photo. Editing the
' Puestas grid turns on ToolStripButton2 as the unsaved-changes mark, and Button1_Click refuses to
' run while that mark is on.
Imports System.Drawing.Printing
Imports AxMSComCtl2
Imports System.Data.SqlClient
Imports CuniCriav1.Funciones
Imports CuniCriav1.Enumeraciones
Imports System.IO
Partial Public Class parejas
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each pup row with column 1 True becomes one new Pajaros record, and column 10 is set True on
    ''' it. A row whose column 10 is already True is only registered again if the user answers Yes.
    ''' After the loop, all Pajaros records are saved and reloaded, then the Crias rows are, so the
    ''' column 10 marks are kept.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CriasDataGridView.RowCount = 0 Then
            MsgBox("Imposible, no hay registros . . ", MsgBoxStyle.Information)
            Exit Sub
        End If


        ' ToolStripButton2 is enabled by PuestasDataGridView_CellBeginEdit, so registration waits
        ' until pending grid edits have been saved.
        If ToolStripButton2.Enabled = True Then
            MsgBox("Antes de registrar conejos como adultos debes guardar los cambios", MsgBoxStyle.Information, "Guardar cambios")
            Exit Sub
        End If
        ' The wait cursor is reset both at the normal end and at ErrorGuardar. The two early exits
        ' above run before it is set.
        Me.Cursor = Cursors.WaitCursor

        controbuenosymalos()
        Dim pepero As String = ""
        ' The three checks run in turn, so if more than one box is checked the last one wins. If
        ' none is checked, pepero stays empty. Each value is read from the stored settings with an
        ' empty default.
        If UtilizarMiNúmeroDeCriad.Checked = True Then
            pepero = GetSetting("MyApp", "FormSettings", "avinumerocrix", "")
        End If
        If UtilizarElNo.Checked = True Then
            pepero = GetSetting("MyApp", "FormSettings", "NombreAviariox", "")
        End If
        If UtilizarMiNom.Checked = True Then
            pepero = GetSetting("MyApp", "FormSettings", "avinombrex", "")
        End If
        Dim fechacumplea As DateTime
        ' Turns DBNull in column 10 into False, so that the column 10 tests in the main loop
        ' compare Boolean values.
        For Each r As DataGridViewRow In CriasDataGridView.Rows
            If r.Cells(10).Value Is DBNull.Value Then
                r.Cells(10).Value = False
            End If
        Next

        Dim lineas As String()
        With Tratamiento2TextBox
            ' The lines are resized and written back as text (Mono's Lines refuses a missing last line), so
            ' the text is padded or cut to six lines and the Split results below have indexes 0 to
            ' 5.
            Dim l = .Lines : Array.Resize(l, 6) : .Text = Join(l, vbNewLine)
        End With
        ' Pads or cuts the second six-line box in the same way, for the split of
        ' Tratamiento3TextBox in the loop.
        With Tratamiento3TextBox
            Dim l = .Lines : Array.Resize(l, 6) : .Text = Join(l, vbNewLine)
        End With
        With Tratamiento1TextBox
            Dim l = .Lines : Array.Resize(l, 2) : .Text = Join(l, vbNewLine)
        End With

        ' Moving the current cell ends any cell edit in progress, so the loop reads the committed
        ' value of that cell.
        CriasDataGridView.CurrentCell = CriasDataGridView.Rows(0).Cells(0)

        ' Rows whose column 1 is DBNull are passed over. Column 1 selects a row for registration,
        ' and column 10 records that the row was registered.
        For Each r As DataGridViewRow In CriasDataGridView.Rows
            If r.Cells(1).Value Is DBNull.Value = False Then

                ' First-time branch: a selected row that has never been registered is added with
                ' no question asked.
                If r.Cells(10).Value = False Then
                    If r.Cells(1).Value = True Then
                        r.Cells(10).Value = True
                        ' EndEdit commits the record Form1 was editing. AddNew then starts a blank
                        ' record, and MoveLast makes it current, so the text box assignments below
                        ' fill that new record.
                        Form1.PajarosBindingSource.EndEdit() : Form1.PajarosBindingSource.AddNew() : Form1.PajarosBindingSource.MoveLast()
                        Form1.CriadorTextBox.Text = pepero
                        Form1.FechaNacimientoTextBox.Text = r.Cells(3).Value.ToString
                        Form1.PajaroTextBox.Text = r.Cells(7).Value.ToString
                        Form1.JaulaTextBox.Text = r.Cells(2).Value.ToString
                        Form1.PlumajeTextBox.Text = r.Cells(11).Value.ToString
                        ' The second test decides the final value. DBNull's ToString is empty, so
                        ' both a null cell and an empty cell give Today. Only the year of
                        ' fechacumplea is used.
                        If r.Cells(3).Value Is DBNull.Value Then
                            fechacumplea = Today
                        Else
                            fechacumplea = r.Cells(3).Value
                        End If
                        If r.Cells(3).Value.ToString = "" Then
                            fechacumplea = Today
                        Else
                            fechacumplea = r.Cells(3).Value
                        End If
                        Form1.AnillaTextBox.Text = r.Cells(5).Value.ToString
                        Form1.VariedadTextBox.Text = r.Cells(6).Value.ToString
                        Form1.EstadoTextBox.Text = "Propio"
                        Form1.SexoTextBox.Text = r.Cells(8).Value.ToString
                        ' Every pup gets the same pair, the current row of ParejasDataGridView.
                        ' Its column 2 text is joined to the birth year: pair text P and a birth
                        ' in year Y give "P - Y".
                        Form1.PadresTextBox.Text = ParejasDataGridView.CurrentRow.Cells(2).Value.ToString _
                            & " - " & fechacumplea.Year
                        Form1.NotaTextBox.Text = ObserevacionTextBox.Text

                        Form1.FPadreTextBox.Text = N_padreTextBox1.Text
                        Form1.FPadreAnillaTextBox.Text = AnillaPadreTextBox1.Text
                        ' In this branch the parent years come from _1nuevoPar200TextBox and
                        ' _2nuevoPar200TextBox. The re-registration branch takes them from
                        ' AñoPadreTextBox1 and AñoMadreTextBox1 instead.
                        Form1.FPadreAñoTextBox.Text = _1nuevoPar200TextBox.Text
                        Form1.FPadreVariedadTextBox.Text = PadreTextBox1.Text
                        Form1.FPadreOtro500TextBox.Text = NotaPadreTextBox1.Text
                        Form1.FMadreTextBox.Text = N_madreTextBox1.Text
                        Form1.FMadreAnillaTextBox.Text = AnillaMadreTextBox1.Text
                        Form1.FMadreAñoTextBox.Text = _2nuevoPar200TextBox.Text
                        Form1.FMadreVariedadTextBox.Text = MadreTextBox1.Text
                        Form1.FMadreOtro500TextBox.Text = NotaMadreTextBox1.Text
                        Form1.FPadreAbueloTextBox.Text = OtrodatopadreTextBox.Text
                        Form1.FMadreAbueloTextBox.Text = OtrodatomadreTextBox.Text

                        lineas = Split(Tratamiento2TextBox.Text, vbNewLine)
                        Form1.Campo3TextBox.Text = ""
                        Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & lineas(0) & vbNewLine
                        Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & lineas(1) & vbNewLine
                        Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & lineas(2)
                        Form1.FCriadorTextBox.Text = ""
                        Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & lineas(3) & vbNewLine
                        Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & lineas(4) & vbNewLine
                        Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & lineas(5)
                        ' Tratamiento3TextBox is split the same way: its first three lines fill
                        ' FMadre2Otro100TextBox and its last three fill FPadre2Otro100TextBox.
                        lineas = Split(Tratamiento3TextBox.Text, vbNewLine)
                        Form1.FMadre2Otro100TextBox.Text = ""
                        Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & lineas(0) & vbNewLine
                        Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & lineas(1) & vbNewLine
                        Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & lineas(2)
                        Form1.FPadre2Otro100TextBox.Text = ""
                        Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & lineas(3) & vbNewLine
                        Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & lineas(4) & vbNewLine
                        Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & lineas(5)
                    End If
                Else
                    ' Re-registration branch: the user is asked once per already-registered row.
                    ' Answering No leaves the row and Form1 untouched.
                    If r.Cells(1).Value = True Then
                        If System.Windows.Forms.MessageBox.Show("El conejo " & r.Cells(7).Value & " ya figura como registrado  ¿Deseas volver a registrarlo? ", "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                            ' This branch differs from the first in four ways. It fills
                            ' AñoTextBox. PadresTextBox depends on ToolStripMenuItem3. It uses the
                            ' AñoPadre and AñoMadre boxes. At the end, NodrizanombreTextBox
                            ' replaces the plumage text.
                            r.Cells(10).Value = True
                            Form1.PajarosBindingSource.EndEdit() : Form1.PajarosBindingSource.AddNew() : Form1.PajarosBindingSource.MoveLast()
                            Form1.CriadorTextBox.Text = pepero
                            Form1.FechaNacimientoTextBox.Text = r.Cells(3).Value.ToString
                            Form1.PajaroTextBox.Text = r.Cells(7).Value.ToString
                            Form1.JaulaTextBox.Text = r.Cells(2).Value.ToString

                            Form1.PlumajeTextBox.Text = r.Cells(11).Value.ToString
                            If r.Cells(3).Value Is DBNull.Value Then
                                fechacumplea = Today
                            Else
                                fechacumplea = r.Cells(3).Value
                            End If
                            If r.Cells(3).Value.ToString = "" Then
                                fechacumplea = Today
                            Else
                                fechacumplea = r.Cells(3).Value
                            End If
                            ' The integer year is turned into the box's text by implicit
                            ' conversion.
                            Form1.AñoTextBox.Text = fechacumplea.Year
                            Form1.AnillaTextBox.Text = r.Cells(5).Value.ToString

                            Form1.VariedadTextBox.Text = r.Cells(6).Value.ToString
                            Form1.EstadoTextBox.Text = "Propio"
                            Form1.SexoTextBox.Text = r.Cells(8).Value.ToString
                            ' When ToolStripMenuItem3 is checked, the pair text is used alone,
                            ' without " - " and the year.
                            If ToolStripMenuItem3.Checked = False Then
                                Form1.PadresTextBox.Text = ParejasDataGridView.CurrentRow.Cells(2).Value.ToString _
                                    & " - " & fechacumplea.Year
                            End If
                            If ToolStripMenuItem3.Checked = True Then
                                Form1.PadresTextBox.Text = ParejasDataGridView.CurrentRow.Cells(2).Value.ToString
                            End If
                            Form1.NotaTextBox.Text = ObserevacionTextBox.Text

                            Form1.FPadreTextBox.Text = N_padreTextBox1.Text
                            Form1.FPadreAnillaTextBox.Text = AnillaPadreTextBox1.Text
                            Form1.FPadreAñoTextBox.Text = AñoPadreTextBox1.Text
                            Form1.FPadreVariedadTextBox.Text = PadreTextBox1.Text
                            Form1.FPadreOtro500TextBox.Text = NotaPadreTextBox1.Text
                            Form1.FMadreTextBox.Text = N_madreTextBox1.Text
                            Form1.FMadreAnillaTextBox.Text = AnillaMadreTextBox1.Text
                            Form1.FMadreAñoTextBox.Text = AñoMadreTextBox1.Text
                            Form1.FMadreVariedadTextBox.Text = MadreTextBox1.Text
                            Form1.FMadreOtro500TextBox.Text = NotaMadreTextBox1.Text
                            Form1.FPadreAbueloTextBox.Text = OtrodatopadreTextBox.Text
                            Form1.FMadreAbueloTextBox.Text = OtrodatomadreTextBox.Text

                            lineas = Split(Tratamiento2TextBox.Text, vbNewLine)
                            Form1.Campo3TextBox.Text = ""
                            Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & lineas(0) & vbNewLine
                            Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & lineas(1) & vbNewLine
                            Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & lineas(2)
                            Form1.FCriadorTextBox.Text = ""
                            Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & lineas(3) & vbNewLine
                            Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & lineas(4) & vbNewLine
                            Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & lineas(5)
                            lineas = Split(Tratamiento3TextBox.Text, vbNewLine)
                            Form1.FMadre2Otro100TextBox.Text = ""

                            Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & lineas(0) & vbNewLine
                            Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & lineas(1) & vbNewLine
                            Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & lineas(2)
                            Form1.FPadre2Otro100TextBox.Text = ""
                            Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & lineas(3) & vbNewLine
                            Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & lineas(4) & vbNewLine
                            Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & lineas(5)
                            ' Overwrites the column 11 value written to PlumajeTextBox earlier in
                            ' this branch.
                            Form1.PlumajeTextBox.Text = NodrizanombreTextBox.Text

                        End If
                    End If
                End If
            End If
            ' Once reached, this handler stays active for the rest of the loop, so errors in
            ' later rows are skipped line by line. An error in the first
            ' row's body is still raised.
            On Error Resume Next

        Next
        ' Replaces the Resume Next handler from the loop for the saving steps, so any error in
        ' them jumps to ErrorGuardar.
        On Error GoTo ErrorGuardar
        Me.Validate()

        ' Pajaros is saved first. EndEdit commits the last added record, Update writes every added
        ' row, and Fill reloads the table. If this step fails, the Crias update below is not
        ' reached, and the column 10 marks stay only in the grid's dataset.
        Form1.PajarosBindingSource.EndEdit()
        Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)
        Form1.PajarosTableAdapter.Fill(Form1.AviCDatosDataSet.Pajaros)
        Me.Validate()

        ' Saves the column 10 registration marks set in the loop, then reloads Crias.
        CriasBindingSource.EndEdit()
        CriasTableAdapter.Update(AviCDatosDataSet.Crias)
        CriasTableAdapter.Fill(AviCDatosDataSet.Crias)

        MsgBox("Finalizado.............   CuniCria  " & Today, MsgBoxStyle.Information)
        Me.Cursor = Cursors.Default
        Exit Sub
ErrorGuardar:
        Me.Cursor = Cursors.Default
        ' Err.Description still holds the error raised by the failed save step, since nothing has
        ' cleared it.
        MsgBox("No se pudieron guardar los datos: " & Err.Description, MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' Rebinds both photo boxes to the FotoPadre and FotoMadre columns of the current pair. The old
    ''' bindings are cleared first because adding a second binding for the same property throws. The
    ''' True argument turns on formatting, so the stored column value can be converted into an
    ''' image.
    ''' </summary>
    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        Try

            fotodelpadre.DataBindings.Clear()
            fotodelamadre.DataBindings.Clear()

            fotodelpadre.DataBindings.Add(New Binding("IMAGE", ParejasBindingSource, "FotoPadre", True))
            fotodelamadre.DataBindings.Add(New Binding("IMAGE", ParejasBindingSource, "FotoMadre", True))


            ' Shows PictureBox5 and hides PictureBox16, the reverse of what the paste handler
            ' does.
            PictureBox5.Visible = True
            PictureBox16.Visible = False


        Catch ex As Exception
            ' Any failure while rebinding is swallowed, and nothing is shown to the user.
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Copies the photo chosen by TextBox24 to the clipboard. If that photo has no image, the
    ''' clipboard is left unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem72.Click
        Try
            If TextBox24.Text = "1" AndAlso fotodelpadre.Image IsNot Nothing Then
                Clipboard.Clear()
                Clipboard.SetImage(fotodelpadre.Image)
            End If
            If TextBox24.Text = "2" AndAlso fotodelamadre.Image IsNot Nothing Then
                Clipboard.Clear()
                Clipboard.SetImage(fotodelamadre.Image)
            End If
        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Pastes the clipboard image into the chosen photo. Clipboard.GetImage returns Nothing when
    ''' the clipboard holds no image, which clears the photo. The paste item is disabled after one
    ''' paste in either branch.
    ''' </summary>
    Private Sub ToolStripMenuItem68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem68.Click
        Try
            If TextBox24.Text = "1" Then
                fotodelpadre.Image = Clipboard.GetImage()
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                ToolStripMenuItem68.Enabled = False
            End If
            If TextBox24.Text = "2" Then
                fotodelamadre.Image = Clipboard.GetImage()
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                ToolStripMenuItem68.Enabled = False
            End If
        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Shows Button10's image in PictureBox18, then calls tamañodeimagenpadre. Errors in either
    ''' step are skipped.
    ''' </summary>
    Private Sub fotodelpadre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fotodelpadre.Click
        On Error Resume Next
        PictureBox18.Image = Button10.Image
        tamañodeimagenpadre()

    End Sub
    Private Sub fotodelpadre_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fotodelpadre.DoubleClick
        Try
            ' Does nothing when there is no photo or when the box is showing its error
            ' placeholder.
            If fotodelpadre.Image Is Nothing OrElse fotodelpadre.Image Is fotodelpadre.ErrorImage Then Exit Sub
            visorsolo.PictureBox1.Image = fotodelpadre.Image
            visorsolo.Show()
            visorsolo.BringToFront()
            Dim ancho, alto As String
            Dim Filesize As Double

            Dim myFile As IO.FileInfo


            ancho = fotodelpadre.Image.Width.ToString
            alto = fotodelpadre.Image.Height.ToString

            Dim array As String()


            array = Tratamiento1TextBox.Lines
            ' Resizing to three elements keeps the indexes valid when the box has fewer lines. A
            ' missing path stays Nothing, so FileInfo throws and the Catch leaves the viewer open
            ' without the size title.
            ReDim Preserve array(2)
            myFile = New IO.FileInfo(array(0))
            ' The size is first rounded to whole Kb and then divided. For example, 3,500,000 bytes
            ' give 3417.97 Kb, which rounds to 3418, and 3418/1024 shows as 3.34 Mb.
            Filesize = CInt(myFile.Length / 1024) / 1024
            visorsolo.Text = "CuniCria   Tamaño y capacidad: " & ancho & " x " & alto & "   " _
            & Format(Filesize, "###,###,##0.00") & " Mb  -  " & CInt(myFile.Length / 1024).ToString & " Kb"

        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Marks the father photo as the target of the copy, paste and view menu items.
    ''' </summary>
    Private Sub fotodelpadre_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fotodelpadre.MouseDown
        TextBox24.Text = "1"
    End Sub

    ''' <summary>
    ''' Mother counterpart of the father click: shows Button13's image and calls
    ''' tamañodeimagenmadre.
    ''' </summary>
    Private Sub fotodelamadre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fotodelamadre.Click
        On Error Resume Next
        PictureBox18.Image = Button13.Image
        tamañodeimagenmadre()
    End Sub
    Private Sub fotodelamadre_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fotodelamadre.DoubleClick
        Try
            If fotodelamadre.Image Is Nothing OrElse fotodelamadre.Image Is fotodelamadre.ErrorImage Then Exit Sub


            visorsolo.PictureBox1.Image = fotodelamadre.Image
            visorsolo.Show()
            visorsolo.BringToFront()
            Dim ancho, alto As String
            Dim Filesize As Double

            Dim myFile As IO.FileInfo



            ancho = fotodelamadre.Image.Width.ToString
            alto = fotodelamadre.Image.Height.ToString

            Dim array As String()


            array = Tratamiento1TextBox.Lines
            ReDim Preserve array(2)
            myFile = New IO.FileInfo(array(1))
            Filesize = CInt(myFile.Length / 1024) / 1024
            visorsolo.Text = "CuniCria   Tamaño y capacidad: " & ancho & " x " & alto & "   " _
            & Format(Filesize, "###,###,##0.00") & " Mb  -  " & CInt(myFile.Length / 1024).ToString & " Kb"

        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Marks the mother photo as the target of the copy, paste and view menu items.
    ''' </summary>
    Private Sub fotodelamadre_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fotodelamadre.MouseDown
        TextBox24.Text = "2"
    End Sub



    ''' <summary>
    ''' Shows the chosen photo in Visor. Its bindings are cleared first, so bound data cannot
    ''' replace the image assigned here.
    ''' </summary>
    Private Sub ToolStripMenuItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem73.Click
        Try
            If TextBox24.Text = "1" Then
                If fotodelpadre.Image Is Nothing Then
                    MsgBox("No existe imagen", MsgBoxStyle.Information)
                    Exit Sub
                End If
                Visor.FotoPictureBox.DataBindings.Clear()

                Visor.FotoPictureBox.Image = fotodelpadre.Image

                Visor.Show()
                Visor.BringToFront()
            End If
            If TextBox24.Text = "2" Then
                If fotodelamadre.Image Is Nothing Then
                    MsgBox("No existe imagen", MsgBoxStyle.Information)
                    Exit Sub
                End If
                Visor.FotoPictureBox.DataBindings.Clear()
                Visor.FotoPictureBox.Image = fotodelamadre.Image

                Visor.Show()
                Visor.BringToFront()
            End If
        Catch ex As Exception
            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Any edit to the Puestas grid turns on the unsaved-changes mark that Button1_Click checks
    ''' before registering.
    ''' </summary>
    Private Sub PuestasDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles PuestasDataGridView.CellBeginEdit
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        cargainfopuesta = True
    End Sub

    ''' <summary>
    ''' Handling this event stops DataGridView from showing its own error dialog, so bad cell values
    ''' are rejected with no message.
    ''' </summary>
    Private Sub PuestasDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles PuestasDataGridView.DataError
        On Error Resume Next
    End Sub

    ''' <summary>
    ''' Double-clicking in column 1 opens the calendar at the cursor. It starts on the cell's date,
    ''' or on Today when the cell is empty.
    ''' </summary>
    Private Sub PuestasDataGridView_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PuestasDataGridView.MouseDoubleClick

        If PuestasDataGridView.CurrentCell.ColumnIndex = 1 Then
            ' ToString gives "" for both DBNull and empty text, so both cases start the calendar
            ' on Today.
            If PuestasDataGridView.CurrentRow.Cells(1).Value.ToString = "" Then
                Calendario.AxMonthView1.Value = Today
            Else
                Calendario.AxMonthView1.Value = PuestasDataGridView.CurrentRow.Cells(1).Value
            End If


            ' MousePosition is in screen coordinates, the same as a form's Top and Left, so the
            ' calendar's corner opens at the pointer.
            Calendario.Top = MousePosition.Y
            Calendario.Left = MousePosition.X
            Calendario.Show()
            Calendario.BringToFront()
            Calendario.controlfechacalendario.Text = "5"

        End If

    End Sub

    Private Sub PuestasDataGridView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PuestasDataGridView.MouseMove
        ayudas.Text = "Registro de las camadas"
    End Sub

End Class
