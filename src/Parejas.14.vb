' Event handlers for a form built around several grids. Scrolling the mouse wheel moves the
' current cell one row at a time, and editing the offspring grid flags unsaved changes.
' Double-clicks open a helper form, a calendar or a context menu depending on the column. The
' father and mother photo boxes get their pictures in one of two ways: when Form1.Lgenecarpeta is
' checked, from file paths held in the lines of Tratamiento1TextBox, and otherwise by data binding
' to the FotoPadre/FotoMadre fields of ParejasBindingSource; Shown, Timer3, grid MouseUp and
' Button73 repeat the same loading steps. CorregirJaul copies the cage value from selected pair
' rows into matching records of Form1's grid and saves them. Many handlers swallow errors through
' On Error Resume Next or empty Catch blocks, so a failure leaves the screen unchanged with no
' message.
Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A negative Delta (wheel turned toward the user) moves the current cell down one row in
    ''' column 0, and a positive Delta moves it up. Once On Error Resume Next has run, stepping past
    ''' the first or last row, or having no current cell, fails silently and the selection stays
    ''' where it was.
    ''' </summary>
    Private Sub PuestasDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PuestasDataGridView.MouseWheel
        If e.Delta < 0 Then
            On Error Resume Next
            ' Example: if the current row is 4 and Delta is -120, the current cell becomes column
            ' 0 of row 5.
            PuestasDataGridView.CurrentCell = PuestasDataGridView(0, PuestasDataGridView.CurrentCell.RowIndex + 1)
        End If
        If e.Delta > 0 Then
            On Error Resume Next
            PuestasDataGridView.CurrentCell = PuestasDataGridView(0, PuestasDataGridView.CurrentCell.RowIndex - 1)
        End If

    End Sub

    Private Sub PuestasDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PuestasDataGridView.SelectionChanged
        ' The string "0" is converted to a number for the comparison, so the counts are recomputed
        ' only while the first tab is selected.
        If Me.TabControl1.SelectedIndex = ("0") Then
            controbuenosymalos()
        End If
    End Sub

    ''' <summary>
    ''' This runs as soon as an edit starts, so the save button and the "unsaved changes" status are
    ''' turned on even if the user then cancels the edit with Esc.
    ''' </summary>
    Private Sub CriasDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles CriasDataGridView.CellBeginEdit
        Me.ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        cargainfopuesta = True

    End Sub

    ''' <summary>
    ''' Because this handler exists, the grid does not show its default error dialog for bad cell
    ''' values, and the error is simply dropped.
    ''' </summary>
    Private Sub CriasDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles CriasDataGridView.DataError
        On Error Resume Next
    End Sub

    Private Sub CriasDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CriasDataGridView.DoubleClick

    End Sub

    Private Sub CriasDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CriasDataGridView.MouseDoubleClick
        ' Each column has its own action: column 6 opens the Variedades form with its TextBox1 set
        ' to "1", column 3 opens the calendar, and column 8 opens a context menu.
        If CriasDataGridView.CurrentCell.ColumnIndex = 6 Then
            Variedades.TextBox1.Text = "1"
            Variedades.Show()
            Variedades.BringToFront()
        End If

        If CriasDataGridView.CurrentCell.ColumnIndex = 3 Then

            ' When the cell holds DBNull, ToString gives an empty string, so the calendar opens on
            ' today's date instead of failing to convert the value.
            If CriasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then
                Calendario.AxMonthView1.Value = Today
            Else

                Calendario.AxMonthView1.Value = CriasDataGridView.CurrentRow.Cells(3).Value
            End If

            ' The calendar is placed with its bottom edge at the cursor. Example: with the cursor
            ' at Y 500 and a calendar 200 high, Top becomes 300.
            Calendario.Top = MousePosition.Y - Calendario.Height
            Calendario.Left = MousePosition.X
            Calendario.Show()
            Calendario.BringToFront()
            Calendario.controlfechacalendario.Text = "4"
        End If
        Try

            If CriasDataGridView.CurrentCell.ColumnIndex = 8 Then
                ' The menu is shown first and then moved, so it ends up at the cursor position.
                ContextMenuStrip6.Show()
                ContextMenuStrip6.Top = MousePosition.Y
                ContextMenuStrip6.Left = MousePosition.X
            End If
        Catch ex As Exception

            Err.Clear()
        End Try


    End Sub

    Private Sub CriasDataGridView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CriasDataGridView.MouseMove
        ayudas.Text = "Registro de datos para las crías"

    End Sub

    Private Sub CriasDataGridView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CriasDataGridView.MouseUp
        Try
            ' The selected-row count only matters on tab 5 of TabControl2, where these rows are
            ' being chosen for removal.
            If TabControl2.SelectedIndex = ("5") Then
                Dim numcri As New Integer
                ' This counts every row whose state includes Selected. Example: shift-clicking
                ' three rows displays 3 in the label.
                numcri = CriasDataGridView.Rows.GetRowCount(DataGridViewElementStates.Selected)

                Label3.Text = "Gazapos seleccionados para dar de baja: " & numcri
            End If
        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub

    Private Sub CriasDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CriasDataGridView.MouseWheel
        If e.Delta < 0 Then
            On Error Resume Next
            CriasDataGridView.CurrentCell = Me.CriasDataGridView(0, Me.CriasDataGridView.CurrentCell.RowIndex + 1)
        End If
        If e.Delta > 0 Then
            On Error Resume Next
            CriasDataGridView.CurrentCell = Me.CriasDataGridView(0, Me.CriasDataGridView.CurrentCell.RowIndex - 1)
        End If

    End Sub

    ''' <summary>
    ''' Sorting changes the row order, so the counts are recomputed afterwards.
    ''' </summary>
    Private Sub CriasDataGridView_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CriasDataGridView.Sorted

        controbuenosymalos()
    End Sub

    Private Sub ParejasDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ParejasDataGridView.DataError
        On Error Resume Next

    End Sub

    Private Sub TemporadaDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TemporadaDataGridView.DataError
        On Error Resume Next
    End Sub

    Private Sub PadreTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PadreTextBox1.TextChanged

    End Sub

    Private Sub parejas_QueryAccessibilityHelp(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryAccessibilityHelpEventArgs) Handles Me.QueryAccessibilityHelp

    End Sub

    Private Sub parejas_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Column widths are set as fractions of the form width or the grid width, and the Double
        ' result is rounded to an Integer. Example: a 400-wide Temporada grid gets a 250-wide
        ' first column, and a 1200-wide form gives Parejas column 0 a width of 60 and column 2 a
        ' width of 300.
        Me.TemporadaDataGridView.Columns(0).Width = (Me.TemporadaDataGridView.Width) / 1.6

        Me.ParejasDataGridView.Columns(0).Width = (Me.Width) / 20
        Me.ParejasDataGridView.Columns(1).Width = (Me.Width) / 12
        Me.ParejasDataGridView.Columns(2).Width = (Me.Width) / 4
        Me.ParejasDataGridView.Columns(3).Width = (Me.Width) / 9


        Me.CriasDataGridView.Columns(0).Width = (Me.Width) / 26
        Me.CriasDataGridView.Columns(1).Width = (Me.Width) / 19
        Me.CriasDataGridView.Columns(2).Width = (Me.Width) / 17.5
        Me.CriasDataGridView.Columns(3).Width = (Me.Width) / 11
        Me.CriasDataGridView.Columns(4).Width = (Me.Width) / 11
        Me.CriasDataGridView.Columns(5).Width = (Me.Width) / 7.5
        Me.CriasDataGridView.Columns(6).Width = (Me.Width) / 4.5
        Me.CriasDataGridView.Columns(7).Width = (Me.Width) / 6
        Me.CriasDataGridView.Columns(8).Width = (Me.Width) / 20.5

        Me.DataGridView3.Columns(0).Width = (Me.DataGridView3.Width) / 7
        Me.DataGridView3.Columns(1).Width = (Me.DataGridView3.Width) / 5
        Me.DataGridView3.Columns(2).Width = (Me.DataGridView3.Width) / 8
        Me.DataGridView3.Columns(3).Width = (Me.DataGridView3.Width) / 13
        Me.DataGridView3.Columns(4).Width = (Me.DataGridView3.Width) / 13
        Me.DataGridView3.Columns(5).Width = (Me.DataGridView3.Width) / 13
        Me.DataGridView3.Columns(6).Width = (Me.DataGridView3.Width) / 13
        If Me.TabControl1.SelectedIndex = ("0") Then
            controbuenosymalos()

        End If


        ' Setting Parent to Nothing removes TabPage12 from its tab control, so the tab is not
        ' shown.
        Me.TabPage12.Parent = Nothing


        ' The photos are loaded from file paths here only when folder mode is on and tab 1 is
        ' selected. Because And does not short-circuit, both conditions are always evaluated.
        If Form1.Lgenecarpeta.Checked = True And Me.TabControl2.SelectedIndex = "1" Then
            ' The bindings are cleared first, because a bound Image property would otherwise
            ' replace the image loaded from ImageLocation.
            Me.fotodelpadre.DataBindings.Clear()
            Me.fotodelamadre.DataBindings.Clear()


            Dim imgstotales() As String = Me.Tratamiento1TextBox.Lines
            ReDim Preserve imgstotales(2)
            Try
                Me.fotodelpadre.ImageLocation = imgstotales(0)
            Catch ex As Exception
                Me.fotodelpadre.Image = Nothing
                Err.Clear()
            End Try

            Try
                Me.fotodelamadre.ImageLocation = imgstotales(1)
            Catch ex As Exception
                Me.fotodelamadre.Image = Nothing
                Err.Clear()
            End Try

        End If


    End Sub

    ''' <summary>
    ''' The timer works as a one-shot: every path through this handler disables it before returning.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim imgstotales() As String
        If Me.TabControl2.SelectedIndex = "1" Then


            If Form1.Lgenecarpeta.Checked Then
                imgstotales = Me.Tratamiento1TextBox.Lines
                ReDim Preserve imgstotales(2)

                Try
                    Me.fotodelpadre.ImageLocation = imgstotales(0)
                Catch ex As Exception
                    Me.fotodelpadre.Image = Nothing
                    Err.Clear()
                End Try
                Try
                    Me.fotodelamadre.ImageLocation = imgstotales(1)
                Catch ex As Exception
                    Me.fotodelamadre.Image = Nothing
                    Err.Clear()
                End Try
                Timer3.Enabled = False
                Exit Sub
            End If


            ' Formatting is enabled (True), so the stored field can be converted to an Image.
            ' Adding a second binding to the same property throws, and the Catch swallows it; if
            ' the father's binding fails this way, the mother's Add is skipped as well.
            Try
                Me.fotodelpadre.DataBindings.Add(New Binding("IMAGE", Me.ParejasBindingSource, "FotoPadre", True))
                Me.fotodelamadre.DataBindings.Add(New Binding("IMAGE", Me.ParejasBindingSource, "FotoMadre", True))

            Catch ex As Exception
                Err.Clear()
            End Try
        End If
        Timer3.Enabled = False

    End Sub

    Private Sub ParejasDataGridView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ParejasDataGridView.MouseUp

        If Me.TabControl2.SelectedIndex = "1" Then


            Try
                ' In binding mode a binding is added on every click. After the first click the Add
                ' throws and the outer Catch ignores it, so the existing bindings stay in place.
                If Form1.Lgenecarpeta.Checked = False And Me.TabControl2.SelectedIndex = "1" Then
                    Me.fotodelpadre.DataBindings.Add(New Binding("IMAGE", Me.ParejasBindingSource, "FotoPadre", True))
                    Me.fotodelamadre.DataBindings.Add(New Binding("IMAGE", Me.ParejasBindingSource, "FotoMadre", True))
                End If

                ' In folder mode the bindings are removed and the paths are read again, since
                ' clicking may have changed the current pair.
                If Form1.Lgenecarpeta.Checked = True And Me.TabControl2.SelectedIndex = "1" Then
                    Me.fotodelpadre.DataBindings.Clear()
                    Me.fotodelamadre.DataBindings.Clear()


                    Dim imgstotales() As String = Me.Tratamiento1TextBox.Lines
                    ReDim Preserve imgstotales(2)
                    Try
                        Me.fotodelpadre.ImageLocation = imgstotales(0)
                    Catch ex As Exception
                        Me.fotodelpadre.Image = Nothing
                        Err.Clear()
                    End Try

                    Try
                        Me.fotodelamadre.ImageLocation = imgstotales(1)
                    Catch ex As Exception
                        Me.fotodelamadre.Image = Nothing
                        Err.Clear()
                    End Try
                End If
            Catch ex As Exception
                Err.Clear()
            End Try

        End If


    End Sub

    Private Sub UtilizarMiNúmeroDeCriad_Click(sender As System.Object, e As System.EventArgs) Handles UtilizarMiNúmeroDeCriad.Click
        ' The three items act as a radio group. Calling ShowDropDown reopens the parent menu after
        ' the click so the user can see the new check mark.
        Me.OToolStripMenuItem.ShowDropDown()
        Me.UtilizarMiNúmeroDeCriad.Checked = True
        Me.UtilizarElNo.Checked = False
        Me.UtilizarMiNom.Checked = False


        ' CType turns each Boolean into "True" or "False". All three values are written on every
        ' click, so the stored settings always have exactly one True.
        SaveSetting("MyApp", "FormSettings", "usaminumero", CType(Me.UtilizarMiNúmeroDeCriad.Checked, String))
        SaveSetting("MyApp", "FormSettings", "usaelnombreavi", CType(Me.UtilizarElNo.Checked, String))
        SaveSetting("MyApp", "FormSettings", "usaminombre", CType(Me.UtilizarMiNom.Checked, String))
    End Sub

    Private Sub UtilizarElNo_Click(sender As System.Object, e As System.EventArgs) Handles UtilizarElNo.Click
        Me.OToolStripMenuItem.ShowDropDown()
        Me.UtilizarMiNúmeroDeCriad.Checked = False
        Me.UtilizarElNo.Checked = True
        Me.UtilizarMiNom.Checked = False


        SaveSetting("MyApp", "FormSettings", "usaminumero", CType(Me.UtilizarMiNúmeroDeCriad.Checked, String))
        SaveSetting("MyApp", "FormSettings", "usaelnombreavi", CType(Me.UtilizarElNo.Checked, String))
        SaveSetting("MyApp", "FormSettings", "usaminombre", CType(Me.UtilizarMiNom.Checked, String))
    End Sub

    Private Sub UtilizarMiNom_Click(sender As System.Object, e As System.EventArgs) Handles UtilizarMiNom.Click
        Me.OToolStripMenuItem.ShowDropDown()
        Me.UtilizarMiNúmeroDeCriad.Checked = False
        Me.UtilizarElNo.Checked = False
        Me.UtilizarMiNom.Checked = True


        SaveSetting("MyApp", "FormSettings", "usaminumero", CType(Me.UtilizarMiNúmeroDeCriad.Checked, String))
        SaveSetting("MyApp", "FormSettings", "usaelnombreavi", CType(Me.UtilizarElNo.Checked, String))
        SaveSetting("MyApp", "FormSettings", "usaminombre", CType(Me.UtilizarMiNom.Checked, String))
    End Sub

    Private Sub UtilizarMiNúmeroDeCriad_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles UtilizarMiNúmeroDeCriad.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub UtilizarElNo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles UtilizarElNo.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub UtilizarMiNom_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles UtilizarMiNom.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ModificarRegistroDeAveAdultaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModificarRegistroDeAveAdultaToolStripMenuItem.Click
        Try
            ' This flips the Boolean in column 10, but only when that column is the current cell.
            ' The change is then committed through Validate and EndEdit, and UpdateAll writes the
            ' whole dataset to the database.
            If Me.CriasDataGridView.CurrentCell.ColumnIndex = 10 Then
                If (Me.CriasDataGridView.CurrentRow.Cells(10).Value = True) Then
                    Me.CriasDataGridView.CurrentRow.Cells(10).Value = False
                    Me.Validate()
                    Me.CriasBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

                    ' Exit Sub is required here: without it the next If would see the value just
                    ' set to False and flip it back to True.
                    Exit Sub
                End If
                If (Me.CriasDataGridView.CurrentRow.Cells(10).Value = False) Then
                    Me.CriasDataGridView.CurrentRow.Cells(10).Value = True
                    Me.Validate()
                    Me.CriasBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

                    Exit Sub
                End If



            End If
        Catch ex As Exception
            ' Unlike most handlers in this form, this one reports errors to the user, showing the
            ' error description followed by its number.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub CambiaAveAdulta_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles CambiaAveAdulta.Opening
        CambiaAveAdulta.Cursor = Cursors.Hand
    End Sub

    Private Sub TextBox8_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub Button73_Click(sender As System.Object, e As System.EventArgs) Handles Button73.Click
        Try
            ' The filter is applied to the binding source, so the grid shows only rows whose
            ' marcar1 is true. The current pair may change as a result, so in folder mode the
            ' photo paths are reloaded.
            Me.ParejasBindingSource.Filter = "marcar1 = true"
            If Form1.Lgenecarpeta.Checked = True And Me.TabControl2.SelectedIndex = "1" Then


                Dim imgstotales() As String = Me.Tratamiento1TextBox.Lines
                ReDim Preserve imgstotales(2)
                Try
                    Me.fotodelpadre.ImageLocation = imgstotales(0)
                Catch ex As Exception
                    Me.fotodelpadre.Image = Nothing
                    Err.Clear()
                End Try

                Try
                    Me.fotodelamadre.ImageLocation = imgstotales(1)
                Catch ex As Exception
                    Me.fotodelamadre.Image = Nothing
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception

            Err.Clear()
        End Try


    End Sub

    Private Sub Button73_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button73.MouseMove
        Me.ayudas.Text = "Ver solo parejas seleccionadas"
    End Sub

    Private Sub Label41_Click(sender As System.Object, e As System.EventArgs) Handles Label41.Click
        Try
            ' A value of 0 or 1 selects the father and 2 selects the mother. Text that is not a
            ' number fails the conversion, and the Catch ignores it.
            If CType(TextBox24.Text, Double) = 1 Or CType(TextBox24.Text, Double) = 0 Then
                tamañodeimagenpadre()
                PictureBox18.Image = Button10.Image

            End If
            If CType(TextBox24.Text, Double) = 2 Then
                PictureBox18.Image = Button13.Image

                tamañodeimagenmadre()

            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged
        If Me.TabControl2.SelectedIndex = "1" Then
            ' Whenever the navigator position changes while tab 1 is selected, Label41 is reset to
            ' this fixed text.
            Me.Label41.Text = "X Y - Mb/Kb"
        End If
    End Sub

    Private Sub N_madreTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles N_madreTextBox1.TextChanged

    End Sub

    Private Sub Button75_Click(sender As System.Object, e As System.EventArgs) Handles Button75.Click
        ' Nothing happens when the grid is empty. Otherwise DialogoParejas opens with its TextBox1
        ' set to "5".
        If Me.ParejasDataGridView.RowCount = 0 Then Exit Sub
        DialogoParejas.TextBox1.Text = "5"
        DialogoParejas.Show()
        DialogoParejas.BringToFront()
    End Sub

    Private Sub Button75_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button75.MouseMove
        Me.ayudas.Text = "Abre lista de parejas que ya están registradas en otras temporadas"
    End Sub

    Private Sub ToolStripMenuItem76_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem76.Click
        ' The menu item reuses the button's handler, so the same empty-grid check applies.
        Button75_Click(sender, e)


    End Sub

    Private Sub ToolStripMenuItem76_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem76.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub ContextMenuStrip4_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip4.Opening
        Me.ContextMenuStrip4.Cursor = Cursors.Hand
    End Sub

    Private Sub CorregirJaul_Click(sender As System.Object, e As System.EventArgs) Handles CorregirJaul.Click

        Try

            ' The index of Form1's current row is saved before the loop, because the loop
            ' repositions Form1's binding source and the Fill below reloads the table.
            Dim jaula As String = Form1.PajarosDataGridView.CurrentRow.Index
            Dim contajaulasmodif As Integer = 0
            Me.contarprogre.Visible = True
            Me.contarprogre.Value = 0
            Me.contarprogre.Minimum = 0
            ' There is one progress step per row, whether or not the row is processed, so the bar
            ' reaches Maximum at the end of the loop.
            Me.contarprogre.Maximum = Me.ParejasDataGridView.Rows.Count


            For Each row As DataGridViewRow In Me.ParejasDataGridView.Rows
                ' Only rows whose column 1 cell is selected and not empty are processed. Columns 5
                ' and 6 are each looked up in Form1's "Pajaro" field.
                If row.Cells(1).Selected = True Then
                    If row.Cells(1).Value.ToString <> "" Then

                        If row.Cells(5).Value.ToString <> "" Then

                            Form1.PajarosBindingSource.Position = Form1.PajarosBindingSource.Find("Pajaro", row.Cells(5).Value.ToString)

                            ' After the Find, the row now current in Form1 must really match,
                            ' which guards against a failed search leaving another record current.
                            ' Only a match has its column 1 overwritten with the pair's column 1
                            ' value and added to the count. Example: two selected rows whose two
                            ' animals are both found give a count of 4.
                            If row.Cells(5).Value.ToString = Form1.PajarosDataGridView.CurrentRow.Cells(2).Value.ToString Then


                                Form1.PajarosDataGridView.CurrentRow.Cells(1).Value = row.Cells(1).Value
                                contajaulasmodif = contajaulasmodif + 1
                            End If
                        End If

                        If row.Cells(6).Value.ToString <> "" Then

                            Form1.PajarosBindingSource.Position = Form1.PajarosBindingSource.Find("Pajaro", row.Cells(6).Value.ToString)

                            If row.Cells(6).Value.ToString = Form1.PajarosDataGridView.CurrentRow.Cells(2).Value.ToString Then


                                Form1.PajarosDataGridView.CurrentRow.Cells(1).Value = row.Cells(1).Value
                                contajaulasmodif = contajaulasmodif + 1
                            End If
                        End If
                    End If
                End If
                Me.contarprogre.Value = Me.contarprogre.Value + 1
            Next

            ' Validate and EndEdit commit any pending edit, Update writes the changed Pajaros
            ' rows, and Fill reloads the table.
            Me.Validate()
            Form1.PajarosBindingSource.EndEdit()
            Form1.PajarosTableAdapter.Update(Form1.AviCDatosDataSet.Pajaros)
            Form1.PajarosTableAdapter.Fill(Form1.AviCDatosDataSet.Pajaros)



            ' After the reload, the saved index is turned back into a row index to restore the
            ' selection and current cell that Form1 had before the loop.
            Form1.PajarosDataGridView.Rows(CType(jaula, Double)).Selected = True
            Form1.PajarosDataGridView.CurrentCell = Form1.PajarosDataGridView.Rows(CType(jaula, Double)).Cells(0)

            If Form1.ActivaSonido.Checked Then
                ' The sound plays in the background, so the message box below appears without
                ' waiting for it to finish.
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            End If

            MsgBox("Se ha asignado en el registro del criadero la misma jaula en la que esta la pareja. " & contajaulasmodif & " jaula/s han sido midificada/s", MsgBoxStyle.Information, "CuniCria, corregir número de jaulas")
            Me.contarprogre.Visible = False
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

End Class
