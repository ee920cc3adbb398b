Public Class DialogoParejas
    ''' <summary>
    ''' Tracks whether the pictures show their live source. When Form1.Lgenecarpeta is checked, True
    ''' means the images are loaded from the file paths in Tratamiento1TextBox. When it is
    ''' unchecked, True means the images are bound to the FotoPadre/FotoMadre columns. False means
    ''' the boxes show the snapshots held in miimage/miimage2. Load sets it False, so the
    ''' initializer value is replaced before the user can act.
    ''' </summary>
    Private lasfotos As Boolean = True
    ''' <summary>
    ''' These two PictureBoxes are never added to the form and only hold images. Shown stores
    ''' PictureBox2's image here and PictureBox1's in miimage2, and Button40 and the season combo
    ''' restore from them.
    ''' </summary>
    Private miimage As New PictureBox
    Private miimage2 As New PictureBox

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sets the OK result before closing, so a caller using ShowDialog sees DialogResult.OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub DialogoParejas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Saves the season text so that Shown can reselect it next time. Resume Next lets the form
        ' close even if the setting cannot be written.
        On Error Resume Next
        SaveSetting("MyApp", "FormSettings", "cargartemporadax", ComboBox1.Text)
    End Sub

    Private Sub DialogoParejas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before the form is shown, so the grid has rows and ComboBox1 has
        ' its seasons by the time Shown restores the saved season.
        Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
        Me.TemporadaTableAdapter.Fill(Me.AviCDatosDataSet.temporada)
        ' Starts in the snapshot state, so the first Button40 click moves to a live source.
        lasfotos = False

        ' If the cursor file is missing or unreadable, Resume Next skips the assignment and the
        ' box keeps the default cursor.
        On Error Resume Next
        PictureBox1.Cursor = New Cursor(Application.StartupPath + "\Resource\lupa.cur")
        On Error Resume Next
        PictureBox2.Cursor = New Cursor(Application.StartupPath + "\Resource\lupa.cur")

        ' GetSetting returns a string, converted implicitly to Boolean. The values come from
        ' CheckBox11_Click storing "True" or "False". On first run the default is the checkbox's
        ' current state, so nothing changes.
        CheckBox11.Checked = GetSetting("MyApp", "FormSettings", "marcaguardimagex", CheckBox11.Checked)


    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

        ' Clears a Jaula or name filter left by a search and puts the grid back in IDparejas
        ' order. With no season the list is empty and cannot be sorted (Mono throws), so it is left as is.
        ParejasBindingSource.RemoveFilter()
        If ParejasBindingSource.SupportsSorting Then ParejasBindingSource.RemoveSort()

        If ParejasBindingSource.SupportsSorting Then ParejasBindingSource.Sort = "IDparejas ASC"

        ' Restores the first five columns to their bound order and sets four widths as fractions
        ' of the form width. For example, a 900-pixel form gives 100, 150, 225 and 180 pixels. A
        ' Double result that is not whole is converted to an Integer width.
        ParejasDataGridView.Columns(0).DisplayIndex = 0
        ParejasDataGridView.Columns(1).DisplayIndex = 1
        ParejasDataGridView.Columns(2).DisplayIndex = 2
        ParejasDataGridView.Columns(3).DisplayIndex = 3
        ParejasDataGridView.Columns(4).DisplayIndex = 4

        ParejasDataGridView.Columns(0).Width = Me.Width / 9
        ParejasDataGridView.Columns(1).Width = Me.Width / 6
        ParejasDataGridView.Columns(2).Width = Me.Width / 4
        ParejasDataGridView.Columns(3).Width = Me.Width / 5

        If Form1.Lgenecarpeta.Checked = True And lasfotos = True Then
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.ImageLocation = tratam1(0)
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try
            Try
                PictureBox1.ImageLocation = tratam1(1)
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try
        End If

        ' The sound plays only when Form1's sound option is checked. A missing or bad wave file is
        ' swallowed by the catch.
        If Form1.ActivaSonido.Checked = True Then

            Try
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\retroceso.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try

        End If
    End Sub
    Private Sub DialogoParejas_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Try
            ' Snapshots whatever images the boxes hold at first display. Button40 and
            ' ComboBox1_SelectedIndexChanged put these back when the live source is switched off.
            miimage.Image = PictureBox2.Image
            miimage2.Image = PictureBox1.Image

            ' In file-path mode any data bindings are dropped, so a row change can no longer
            ' overwrite images loaded from paths.
            If Form1.Lgenecarpeta.Checked = True Then
                PictureBox1.DataBindings.Clear()
                PictureBox2.DataBindings.Clear()
            End If

            ' FindString returns the first item starting with the saved text, or -1 when none
            ' matches. Setting SelectedIndex to -1 just clears the selection. A changed index also
            ' raises ComboBox1_SelectedIndexChanged, which resets the pictures to the snapshots
            ' just taken.
            Dim positionRow As Integer = ComboBox1.FindString(GetSetting("MyApp", "FormSettings", "cargartemporadax", ComboBox1.Text))
            ComboBox1.SelectedIndex = positionRow

            ' Same width fractions as ToolStripButton6_Click, applied once the form has its final
            ' size.
            ParejasDataGridView.Columns(0).Width = Me.Width / 9
            ParejasDataGridView.Columns(1).Width = Me.Width / 6
            ParejasDataGridView.Columns(2).Width = Me.Width / 4
            ParejasDataGridView.Columns(3).Width = Me.Width / 5

            ' With an empty grid CurrentRow is Nothing and this throws. It is the last step, so
            ' the catch only skips the status text.
            ToolStripStatusLabel1.Text = "Pareja: " & Me.ParejasDataGridView.CurrentRow.Cells(0).Value


        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Toggles the pictures between the live source and the snapshots. Checked with False loads
    ''' from paths. Checked with True restores the snapshots. Unchecked with False binds to the
    ''' database columns. Unchecked with True clears the bindings and restores the snapshots.
    ''' Fixed3D borders mark live images and FixedSingle marks snapshots.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click

        If Form1.Lgenecarpeta.Checked = True And lasfotos = False Then
            lasfotos = True

            ' Bindings are cleared before setting ImageLocation, so a binding cannot replace the
            ' file image on the next row change.
            PictureBox2.DataBindings.Clear()
            PictureBox1.DataBindings.Clear()
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.ImageLocation = tratam1(0)
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try
            Try
                PictureBox1.ImageLocation = tratam1(1)
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try
            ' A 3D border signals that the live images are on.
            PictureBox1.BorderStyle = BorderStyle.Fixed3D
            PictureBox2.BorderStyle = BorderStyle.Fixed3D
        ElseIf Form1.Lgenecarpeta.Checked = True And lasfotos = True Then

            lasfotos = False
            PictureBox2.DataBindings.Clear()
            PictureBox1.DataBindings.Clear()
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.Image = miimage.Image
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try

            Try
                PictureBox1.Image = miimage2.Image
            Catch ex As Exception

                PictureBox1.Image = Nothing
                Err.Clear()
            End Try

            ' A flat border signals that the snapshots are showing again.
            PictureBox1.BorderStyle = BorderStyle.FixedSingle
            PictureBox2.BorderStyle = BorderStyle.FixedSingle

        ElseIf Form1.Lgenecarpeta.Checked = False Then
            If lasfotos = False Then
                ' formattingEnabled True lets the binding convert the stored column value into the
                ' Image property. From now on, each row move shows that row's father and mother
                ' photos.
                PictureBox2.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.ParejasBindingSource, "FotoPadre", True))
                PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.ParejasBindingSource, "FotoMadre", True))
                PictureBox1.BorderStyle = BorderStyle.Fixed3D
                PictureBox2.BorderStyle = BorderStyle.Fixed3D
                lasfotos = True
            ElseIf lasfotos = True Then
                ' Bindings must go first; otherwise the next row change would overwrite the
                ' restored snapshot.
                PictureBox2.DataBindings.Clear()
                PictureBox1.DataBindings.Clear()
                Try
                    PictureBox2.Image = miimage.Image
                Catch ex As Exception
                    PictureBox2.Image = Nothing
                    Err.Clear()
                End Try

                Try
                    PictureBox1.Image = miimage2.Image
                Catch ex As Exception

                    PictureBox1.Image = Nothing
                    Err.Clear()
                End Try

                PictureBox1.BorderStyle = BorderStyle.FixedSingle
                PictureBox2.BorderStyle = BorderStyle.FixedSingle

                lasfotos = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' TextBox1 selects the action. "5" copies the selected pair into the parejas form and saves it
    ''' to the database. "1" copies it into Form1's pedigree fields and marks Form1 as changed. Any
    ''' other value only plays the sound. An unhandled failure is swallowed by the outer catch, so
    ''' the click silently does nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            If TextBox1.Text = "5" Then
                Try

                    Dim pareja, Npadre, Anilpadre, añopadre, variepadre, notpadre, aputodpadre, otdatopadre, Nmad, Anilmad, añomad, varimad, notmad As String

                    pareja = ""
                    Npadre = ""
                    Anilpadre = ""
                    añopadre = ""
                    variepadre = ""
                    notpadre = ""
                    aputodpadre = ""
                    otdatopadre = ""
                    Nmad = ""
                    Anilmad = ""
                    añomad = ""
                    varimad = ""
                    notmad = ""

                    ' A DBNull cell gives an empty string, but a cell holding Nothing throws here.
                    ' The inner catch then shows the message and keeps the dialog open, with
                    ' nothing copied.
                    pareja = ParejasDataGridView.CurrentRow.Cells(2).Value.ToString
                    Npadre = ParejasDataGridView.CurrentRow.Cells(5).Value.ToString
                    Anilpadre = ParejasDataGridView.CurrentRow.Cells(7).Value.ToString
                    añopadre = ParejasDataGridView.CurrentRow.Cells(10).Value.ToString
                    variepadre = ParejasDataGridView.CurrentRow.Cells(8).Value.ToString
                    notpadre = ParejasDataGridView.CurrentRow.Cells(9).Value.ToString
                    aputodpadre = ParejasDataGridView.CurrentRow.Cells(6).Value.ToString
                    otdatopadre = ParejasDataGridView.CurrentRow.Cells(11).Value.ToString

                    Nmad = ParejasDataGridView.CurrentRow.Cells(13).Value.ToString
                    Anilmad = ParejasDataGridView.CurrentRow.Cells(16).Value.ToString
                    añomad = ParejasDataGridView.CurrentRow.Cells(14).Value.ToString
                    varimad = ParejasDataGridView.CurrentRow.Cells(15).Value.ToString
                    notmad = ParejasDataGridView.CurrentRow.Cells(12).Value.ToString

                    ' CheckBox11 decides whether the photos travel with the text data. When it is
                    ' unchecked, parejas keeps its own images.
                    If CheckBox11.Checked = True Then
                        ' In database mode both forms' boxes are rebound to their own binding
                        ' sources. The image from this dialog's current row is then assigned to
                        ' the parejas boxes.
                        If Form1.Lgenecarpeta.Checked = False Then
                            PictureBox2.DataBindings.Clear()
                            PictureBox2.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.ParejasBindingSource, "FotoPadre", True))

                            parejas.fotodelpadre.DataBindings.Clear()
                            parejas.fotodelpadre.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", parejas.ParejasBindingSource, "FotoPadre", True))

                            parejas.fotodelpadre.Image = PictureBox2.Image

                            PictureBox1.DataBindings.Clear()
                            PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.ParejasBindingSource, "FotoMadre", True))

                            parejas.fotodelamadre.DataBindings.Clear()
                            parejas.fotodelamadre.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", parejas.ParejasBindingSource, "FotoMadre", True))

                            parejas.fotodelamadre.Image = PictureBox1.Image

                        End If
                        ' In file-path mode the path text is copied instead of image data, and
                        ' parejas loads the files itself.
                        If Form1.Lgenecarpeta.Checked = True Then
                            parejas.fotodelpadre.DataBindings.Clear()
                            parejas.fotodelamadre.DataBindings.Clear()
                            parejas.Tratamiento1TextBox.Text = Tratamiento1TextBox.Text
                            Dim tratam1() As String = parejas.Tratamiento1TextBox.Lines
                            ' Padding to three elements makes indices 0 and 1 safe and drops any
                            ' lines after the third. For example, a single line "a.jpg" becomes
                            ' {"a.jpg", Nothing, Nothing}. The mother box then gets no location,
                            ' and the text is rewritten as "a.jpg" followed by two empty lines.
                            ReDim Preserve tratam1(2)

                            parejas.fotodelpadre.ImageLocation = tratam1(0)
                            parejas.fotodelamadre.ImageLocation = tratam1(1)
                            parejas.Tratamiento1TextBox.Text = Join(tratam1, vbNewLine)
                        End If

                    End If

                    ' The pair name is written straight into column 2 of parejas' current row,
                    ' bypassing its text boxes.
                    parejas.ParejasDataGridView.CurrentRow.Cells(2).Value = pareja

                    parejas.N_padreTextBox1.Text = Npadre
                    parejas.AnillaPadreTextBox1.Text = Anilpadre
                    parejas.AñoPadreTextBox1.Text = añopadre
                    parejas.PadreTextBox1.Text = variepadre
                    parejas.NotaPadreTextBox1.Text = notpadre
                    parejas.OtrodatopadreTextBox.Text = aputodpadre


                    parejas.N_madreTextBox1.Text = otdatopadre
                    parejas.AnillaMadreTextBox1.Text = Nmad
                    parejas.AñoMadreTextBox1.Text = Anilmad
                    parejas.MadreTextBox1.Text = añomad
                    parejas.NotaMadreTextBox1.Text = varimad
                    parejas.OtrodatomadreTextBox.Text = notmad


                    ' The treatment texts are copied verbatim, so parejas receives any padding
                    ' that mode "1" may have added to them earlier.
                    parejas.Tratamiento2TextBox.Text = Tratamiento2TextBox.Text
                    parejas.Tratamiento3TextBox.Text = Tratamiento3TextBox.Text

                    ' Validate and EndEdit push the text box values into the current row before
                    ' Update writes it to the database. Any failure in this block is reported and
                    ' the dialog stays open.
                    parejas.Validate()
                    parejas.ParejasBindingSource.EndEdit()
                    parejas.ParejasTableAdapter.Update(parejas.AviCDatosDataSet.Parejas)

                    If Form1.ActivaSonido.Checked = True Then
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                    End If
                Catch ex1 As Exception
                    MsgBox(ex1.Message, MsgBoxStyle.Exclamation)
                    Err.Clear()
                    Exit Sub
                End Try

                ' Reached only when the save above succeeded.
                Me.Close()
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                End If
                ' Leaves before the shared sound block at the end of the outer Try.
                Exit Sub

            ElseIf TextBox1.Text = "1" Then

                ' The flag is raised unless Form1 is on its third tab (index 2). Nothing here ever
                ' clears it.
                If Form1.TabControl1.SelectedIndex <> 2 Then
                    Form1.sipedidri = True
                End If

                ' A DBNull date would fail the Date conversion, so the year suffix is added only
                ' when column 3 has a value. Pair 12 with a date in year N shows "Pareja: 12 - N".
                If ParejasDataGridView.CurrentRow.Cells(3).Value IsNot DBNull.Value Then
                    Dim fecha As Date = ParejasDataGridView.CurrentRow.Cells(3).Value
                    Form1.PadresTextBox.Text = "Pareja: " & ParejasDataGridView.CurrentRow.Cells(0).Value.ToString & " - " & fecha.Year

                    Form1.PadresTextBox1.Text = "Pareja: " & ParejasDataGridView.CurrentRow.Cells(0).Value.ToString & " - " & fecha.Year

                Else

                    Form1.PadresTextBox.Text = "Pareja: " & ParejasDataGridView.CurrentRow.Cells(0).Value.ToString


                    Form1.PadresTextBox1.Text = "Pareja: " & ParejasDataGridView.CurrentRow.Cells(0).Value.ToString


                End If

                ' The father fields come from grid columns 5, 7, 8, 6 and 9. The two year fields
                ' are taken from this dialog's _1nuevoPar200TextBox and _2nuevoPar200TextBox
                ' rather than from the grid.
                Form1.FPadreTextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(5).Value.ToString
                Form1.FPadreAnillaTextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(7).Value.ToString
                Form1.FPadreAñoTextBox.Text = _1nuevoPar200TextBox.Text
                Form1.FPadreVariedadTextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(8).Value.ToString
                Form1.FPadreAbueloTextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(6).Value.ToString
                Form1.FPadreOtro500TextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(9).Value.ToString

                ' The mother fields come from columns 11, 13, 14, 12 and 15.
                Form1.FMadreTextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(11).Value.ToString
                Form1.FMadreAnillaTextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(13).Value.ToString
                Form1.FMadreAñoTextBox.Text = _2nuevoPar200TextBox.Text
                Form1.FMadreVariedadTextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(14).Value.ToString
                Form1.FMadreAbueloTextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(12).Value.ToString
                Form1.FMadreOtro500TextBox.Text = Me.ParejasDataGridView.CurrentRow.Cells(15).Value.ToString

                Dim lp = Form1.Texmpadre.Lines : ReDim Preserve lp(2) : Form1.Texmpadre.Text = Join(lp, vbNewLine)
                ' Whatever the padding left, the text is rebuilt from scratch. Texmpadre ends as
                ' three lines, from columns 5, 7 and 8, each followed by a newline.
                Form1.Texmpadre.Text = ""
                Form1.Texmpadre.Text = Form1.Texmpadre.Text & Me.ParejasDataGridView.CurrentRow.Cells(5).Value.ToString & vbNewLine
                Form1.Texmpadre.Text = Form1.Texmpadre.Text & Me.ParejasDataGridView.CurrentRow.Cells(7).Value.ToString & vbNewLine
                Form1.Texmpadre.Text = Form1.Texmpadre.Text & Me.ParejasDataGridView.CurrentRow.Cells(8).Value.ToString & vbNewLine

                Dim lm = Form1.Texmadre.Lines : ReDim Preserve lm(2) : Form1.Texmadre.Text = Join(lm, vbNewLine)
                ' Texmadre is rebuilt the same way from columns 11, 13 and 14.
                Form1.Texmadre.Text = ""
                Form1.Texmadre.Text = Form1.Texmadre.Text & Me.ParejasDataGridView.CurrentRow.Cells(11).Value.ToString & vbNewLine
                Form1.Texmadre.Text = Form1.Texmadre.Text & Me.ParejasDataGridView.CurrentRow.Cells(13).Value.ToString & vbNewLine
                Form1.Texmadre.Text = Form1.Texmadre.Text & Me.ParejasDataGridView.CurrentRow.Cells(14).Value.ToString & vbNewLine


                Dim l2 = Tratamiento2TextBox.Lines : ReDim Preserve l2(5) : Tratamiento2TextBox.Text = Join(l2, vbNewLine)
                ' Join used vbNewLine and no line can contain CR LF, so a binary split on
                ' vbNewLine recovers the same six lines.
                Dim separado As String() = Split(Tratamiento2TextBox.Text, vbNewLine, , vbBinaryCompare)
                Form1.Campo3TextBox.Text = ""
                Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & separado(0) & vbNewLine
                Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & separado(1) & vbNewLine
                Form1.Campo3TextBox.Text = Form1.Campo3TextBox.Text & separado(2)
                Form1.FCriadorTextBox.Text = ""
                Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & separado(3) & vbNewLine
                Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & separado(4) & vbNewLine
                Form1.FCriadorTextBox.Text = Form1.FCriadorTextBox.Text & separado(5)

                Dim l3 = Tratamiento3TextBox.Lines : ReDim Preserve l3(5) : Tratamiento3TextBox.Text = Join(l3, vbNewLine)
                ' The same six-line padding for Tratamiento3. The first three lines go to
                ' FMadre2Otro100 and the last three to FPadre2Otro100.
                separado = Split(Tratamiento3TextBox.Text, vbNewLine, , vbBinaryCompare)
                Form1.FMadre2Otro100TextBox.Text = ""
                Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & separado(0) & vbNewLine
                Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & separado(1) & vbNewLine
                Form1.FMadre2Otro100TextBox.Text = Form1.FMadre2Otro100TextBox.Text & separado(2)
                Form1.FPadre2Otro100TextBox.Text = ""
                Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & separado(3) & vbNewLine
                Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & separado(4) & vbNewLine
                Form1.FPadre2Otro100TextBox.Text = Form1.FPadre2Otro100TextBox.Text & separado(5)
                TextBox1.Text = "0"


                ' Unlike mode "5", nothing is saved here. Form1's save button and its "unsaved
                ' changes" label are enabled instead.
                Form1.ToolStripButton21.Enabled = True
                Form1.ToolStripStatusLabel5.Enabled = True
                Form1.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

                Me.Close()
                TextBox1.Text = "0"

            End If

            ' Reached after mode "1" and for any other TextBox1 value.
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception

            ' Swallows any failure, for example no current row or a Nothing cell value. Form1 may
            ' then be left partly filled.
            Err.Clear()
        End Try
    End Sub


    Private Sub ParejasDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ParejasDataGridView.CellContentClick

    End Sub
    Private Sub ParejasDataGridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ParejasDataGridView.CurrentCellChanged
        On Error Resume Next
        ' Resume Next covers an empty grid, where CurrentRow is Nothing.
        ToolStripStatusLabel1.Text = "Pareja: " & Me.ParejasDataGridView.CurrentRow.Cells(0).Value
        ' Column 3 holds a date; this format makes the cells show only its year.
        ParejasDataGridView.Columns(3).DefaultCellStyle.Format = "yyyy"

    End Sub

    Private Sub ParejasDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ParejasDataGridView.DataError
        ' Handling DataError stops the grid from showing its default error dialog for values it
        ' cannot display. Bad cells are left as they are.
        On Error Resume Next

    End Sub

    Private Sub ParejasDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ParejasDataGridView.DoubleClick
        ' A double-click on the grid runs the same action as Button1 for the current row.
        Call Button1_Click(sender, e)
    End Sub

    Private Sub ParejasDataGridView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasDataGridView.MouseUp
        ' After a click moves the row, reload the file images from Tratamiento1TextBox as it
        ' stands after the click. This applies only in file-path mode with live images on.
        If Form1.Lgenecarpeta.Checked = True And lasfotos = True Then
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.ImageLocation = tratam1(0)
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try
            Try
                PictureBox1.ImageLocation = tratam1(1)
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try

        End If

    End Sub

    Private Sub ParejasDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasDataGridView.MouseWheel

        Try


            ' A negative Delta (wheel down) moves to the next row and a positive one to the
            ' previous row, always in column 0. Past the first or last row, Item throws. The outer
            ' catch then also skips the picture refresh for that notch.
            If e.Delta < 0 Then
                Me.ParejasDataGridView.CurrentCell = Me.ParejasDataGridView.Item(0, Me.ParejasDataGridView.CurrentCell.RowIndex + 1)
            End If
            If e.Delta > 0 Then
                Me.ParejasDataGridView.CurrentCell = Me.ParejasDataGridView.Item(0, Me.ParejasDataGridView.CurrentCell.RowIndex - 1)
            End If
            If Form1.Lgenecarpeta.Checked = True And lasfotos = True Then
                Dim tratam1() As String = Tratamiento1TextBox.Lines
                Try
                    PictureBox2.ImageLocation = tratam1(0)
                Catch ex As Exception
                    PictureBox2.Image = Nothing
                    Err.Clear()
                End Try
                Try
                    PictureBox1.ImageLocation = tratam1(1)
                Catch ex As Exception
                    PictureBox1.Image = Nothing
                    Err.Clear()
                End Try

            End If

        Catch ex As Exception
            Err.Clear()

        End Try

    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.DoubleClick

        Try
            ' Does nothing when there is no image, or when the box shows its ErrorImage after a
            ' failed path load.
            If PictureBox2.Image Is Nothing OrElse PictureBox2.Image Is PictureBox2.ErrorImage Then
            Else
                ' The viewer receives the same Image object, not a copy. Its title shows the width
                ' and height in pixels.
                visorsolo.PictureBox1.Image = PictureBox2.Image
                visorsolo.Show()
                visorsolo.BringToFront()
                visorsolo.Text = "CuniCria      Imagen Ancho: " & visorsolo.PictureBox1.Image.Width.ToString & "  -  Alto: " & visorsolo.PictureBox1.Image.Height.ToString
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        Try
            ' Same rule as PictureBox2_DoubleClick, for the mother picture.
            If PictureBox1.Image Is Nothing OrElse PictureBox1.Image Is PictureBox1.ErrorImage Then
            Else
                visorsolo.PictureBox1.Image = PictureBox1.Image
                visorsolo.Show()
                visorsolo.BringToFront()
                visorsolo.Text = "CuniCria      Imagen Ancho: " & visorsolo.PictureBox1.Image.Width.ToString & "  -  Alto: " & visorsolo.PictureBox1.Image.Height.ToString

            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged

    End Sub

    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        ' Saving on Click, not CheckedChanged, stores only user changes, not the value Load
        ' assigns. With AutoCheck the box has already toggled when Click is raised, so the new
        ' state is the one saved.
        SaveSetting("MyApp", "FormSettings", "marcaguardimagex", CheckBox11.Checked)
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click


    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged


        Try
            ' Pareja search moves the selection rather than filtering. With text present it first
            ' jumps to the last row. Each row whose column 0 equals the text then becomes current,
            ' so with duplicates the last match wins. With no match the selection stays on the
            ' last row.
            If ParejaTool.Checked = True AndAlso Me.ParejasDataGridView.RowCount <> 0 Then

                If Me.ToolStripTextBox1.Text <> "" Then
                    Me.ParejasDataGridView.CurrentCell = Me.ParejasDataGridView.Rows(Me.ParejasDataGridView.Rows.Count - 1).Cells(0)
                End If

                For Each fila As DataGridViewRow In Me.ParejasDataGridView.Rows
                    ' A row whose column 0 holds Nothing throws here. The catch then also skips
                    ' the Jaula, Nombre and empty-text filter steps below.
                    If fila.Cells(0).Value.ToString = Me.ToolStripTextBox1.Text Then
                        Me.ParejasDataGridView.CurrentCell = Me.ParejasDataGridView.Rows(fila.Index).Cells(0)
                    End If
                Next

            End If


            ' The Tool click handlers keep at most one of the three modes checked. Quotes are
            ' doubled for the filter expression: typing a'b gives Jaula = 'a''b', an exact match.
            If JaulaTool.Checked = True Then
                ParejasBindingSource.Filter = "Jaula = '" & Me.ToolStripTextBox1.Text.Replace("'", "''") & "'"
            End If

            If NombreTool.Checked = True Then
                ' A prefix match: typing ab gives Pareja LIKE 'ab%'.
                ParejasBindingSource.Filter = "Pareja LIKE  '" & Me.ToolStripTextBox1.Text.Replace("'", "''") & "%'"

            End If

            ' Cleared text drops any filter. This runs after the Jaula branch, so an empty Jaula
            ' filter is set and then removed.
            If Me.ToolStripTextBox1.Text.ToString = "" Then
                ParejasBindingSource.RemoveFilter()
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

        ' The current row may have changed through the search or the filter, so the file images
        ' are reloaded.
        If Form1.Lgenecarpeta.Checked = True And lasfotos = True Then
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.ImageLocation = tratam1(0)
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try
            Try
                PictureBox1.ImageLocation = tratam1(1)
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try
        End If

    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click


    End Sub

    Private Sub BindingNavigatorMoveFirstItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveFirstItem.MouseUp

        ' The MouseUp handlers on the four navigator buttons all reload the file-path images after
        ' the move, under the same mode check as the grid's MouseUp.
        If Form1.Lgenecarpeta.Checked = True And lasfotos = True Then
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.ImageLocation = tratam1(0)
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try
            Try
                PictureBox1.ImageLocation = tratam1(1)
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click


    End Sub

    Private Sub BindingNavigatorMovePreviousItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMovePreviousItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True And lasfotos = True Then
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.ImageLocation = tratam1(0)
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try
            Try
                PictureBox1.ImageLocation = tratam1(1)
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try
        End If

    End Sub

    Private Sub BindingNavigatorMoveNextItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveNextItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True And lasfotos = True Then
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.ImageLocation = tratam1(0)
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try
            Try
                PictureBox1.ImageLocation = tratam1(1)
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try
        End If

    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click


    End Sub

    Private Sub BindingNavigatorMoveLastItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveLastItem.MouseUp
        If Form1.Lgenecarpeta.Checked = True And lasfotos = True Then
            Dim tratam1() As String = Tratamiento1TextBox.Lines
            Try
                PictureBox2.ImageLocation = tratam1(0)
            Catch ex As Exception
                PictureBox2.Image = Nothing
                Err.Clear()
            End Try
            Try
                PictureBox1.ImageLocation = tratam1(1)
            Catch ex As Exception
                PictureBox1.Image = Nothing
                Err.Clear()
            End Try

        End If
    End Sub

    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Click

    End Sub

    Private Sub ComboBox1_DisplayMemberChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DisplayMemberChanged


    End Sub

    Private Sub ComboBox1_DockChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.DockChanged

    End Sub
    Private Sub ComboBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseUp

    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' A season change returns the pictures to the snapshot state, as Button40's switch-off
        ' branch does. The next Button40 click then turns the live images on again.
        lasfotos = False
        PictureBox2.DataBindings.Clear()
        PictureBox1.DataBindings.Clear()

        Try
            PictureBox2.Image = miimage.Image
        Catch ex As Exception
            PictureBox2.Image = Nothing
            Err.Clear()
        End Try

        Try
            PictureBox1.Image = miimage2.Image
        Catch ex As Exception

            PictureBox1.Image = Nothing
            Err.Clear()
        End Try

        PictureBox1.BorderStyle = BorderStyle.FixedSingle
        PictureBox2.BorderStyle = BorderStyle.FixedSingle

    End Sub

    Private Sub JaulaTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JaulaTool.Click
        ' Makes the three search modes behave like radio buttons: Pareja moves the selection,
        ' Jaula filters exactly, and Nombre filters by prefix.
        ParejaTool.Checked = False
        JaulaTool.Checked = True
        NombreTool.Checked = False

    End Sub

    Private Sub ParejaTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParejaTool.Click
        ParejaTool.Checked = True
        JaulaTool.Checked = False
        NombreTool.Checked = False


    End Sub

    Private Sub NombreTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NombreTool.Click
        ParejaTool.Checked = False
        JaulaTool.Checked = False
        NombreTool.Checked = True


    End Sub

    Private Sub EstadoTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With all three unchecked, typing in the search box only removes the filter on empty text
        ' and refreshes the file images.
        ParejaTool.Checked = False
        JaulaTool.Checked = False
        NombreTool.Checked = False

    End Sub

    Private Sub ParejasBindingNavigator_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasBindingNavigator.MouseMove
        ' Me.Cursor sets the cursor for the whole form, not only for the item the pointer is over.
        Me.Cursor = Cursors.Hand

    End Sub

    Private Sub ParejaTool_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejaTool.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub JaulaTool_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles JaulaTool.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub NombreTool_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NombreTool.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
