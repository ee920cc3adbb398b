''' <summary>
''' A Windows Forms dialog for browsing, filtering, adding, editing and deleting breed rows in the
''' Especies table of AviCDatosDataSet, and for handing the current row's name back to another form.
''' TextBox1 holds a code from "0" to "10". Button2 reads it to choose which field of parejas,
''' Form1, gastos or Bajas gets EspeciesTextBox.Text, then closes the dialog. FormClosing resets the
''' code to "0". Saves always run Validate, then EndEdit, then a table adapter update, so pending
''' cell or text box edits reach the DataSet before being written. Registry settings under "MyApp"
''' can reopen the dialog on a remembered breed.
''' </summary>
Public Class Variedades

    ''' <summary>
    ''' Validate commits the focused control's edit, EndEdit moves it into the current DataRow, and
    ''' only then can UpdateAll write it; skipping either step would leave the last edit unsaved.
    ''' </summary>
    Private Sub EspeciesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.EspeciesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

    End Sub
    Private Sub Variedades_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Every way of closing the dialog passes through here, so the code is back to "0" even
        ' when the title-bar close is used or a Button2 branch does not clear it itself.
        TextBox1.Text = "0"

    End Sub

    Private Sub Variedades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before the saved position is looked up, so Find searches the loaded
        ' rows.
        Me.EspeciesTableAdapter.Fill(Me.AviCDatosDataSet.Especies)
        ' The stored value is the text "True" or "False", converted back to Boolean here; with no
        ' stored value the check box keeps its current state.
        Me.Apliiedad.Checked = GetSetting("MyApp", "FormSettings", "abripoestex", Apliiedad.Checked())

        If Apliiedad.Checked = True Then
            Dim strNameCh As String = GetSetting("MyApp", "FormSettings", "aplicaespecie", EspeciesTextBox.Text)
            ' Find returns the index of the first row whose Especies column equals the saved name,
            ' and that row becomes current.
            EspeciesBindingSource.Position = EspeciesBindingSource.Find("Especies", strNameCh)

        End If

        ' These are string comparisons: "0" disables Button2, while "1" through "10" all sort
        ' after "0" ("10" because its first character "1" does), so any code enables it.
        If TextBox1.Text.ToString = "0" Then
            Button2.Enabled = False
        End If
        If TextBox1.Text.ToString > "0" Then
            Button2.Enabled = True
        End If
    End Sub
    Private Sub EspeciesDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles EspeciesDataGridView.CellBeginEdit

        ' Any cell edit enables the save button, which disables itself again after saving.
        ToolStripButton1.Enabled = True

    End Sub

    Private Sub EspeciesDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EspeciesDataGridView.CellContentClick


    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            ' The button caption is the only record of which mode the dialog is in.
            If Button7.Text = "Nueva raza" Then
                Button7.Text = "Cancelar"
                TextBox2.Focus()
                TextBox2.BackColor = Color.AliceBlue
                Button1.Enabled = True
                TextBox2.ReadOnly = False
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                End If
                ' Exiting here matters: the caption is now "Cancelar", so the next If would match
                ' at once and undo the change.
                Exit Sub
            End If



            If Button7.Text = "Cancelar" Then
                Button7.Text = "Nueva raza"
                TextBox2.BackColor = Color.White
                Button1.Enabled = False
                TextBox2.ReadOnly = True
                TextBox2.Text = ""
                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
                End If
                Exit Sub
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty name is rejected before any row is added.
        If TextBox2.Text = "" Then
            MsgBox("La etiqueta razas esta vacía", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The filter is removed first so the new row is added to the full list and the row count
        ' covers every row.
        EspeciesBindingSource.RemoveFilter()
        EspeciesBindingSource.AddNew()
        Button7.Text = "Nueva raza"
        TextBox2.BackColor = Color.White
        Button1.Enabled = False
        ' The typed name goes into the bound text box, which writes it into the new row.
        EspeciesTextBox.Text = TextBox2.Text
        ' Taken after AddNew, so the count includes the new row; with 6 rows shown this stores 5.
        ' The Integer becomes text implicitly.
        OtrodatoTextBox.Text = EspeciesDataGridView.RowCount - 1

        TextBox2.Text = ""
        TextBox2.ReadOnly = True
        Me.Validate()
        EspeciesBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(AviCDatosDataSet)
        ' The table is reloaded after the write, then MoveLast makes the last reloaded row
        ' current.
        Me.EspeciesTableAdapter.Fill(Me.AviCDatosDataSet.Especies)
        Me.EspeciesBindingSource.MoveLast()
        If Form1.ActivaSonido.Checked = True Then
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\guardar.wav", AudioPlayMode.Background)

        End If


    End Sub

    Private Sub Apliiedad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apliiedad.Click
        ' The drop-down is opened again so the menu stays visible after the item is clicked.
        Me.ToolStripDropDownButton1.ShowDropDown()
        ' Checking saves both the flag and the current breed name to the settings.
        ' Unchecking saves just the flag.
        If Apliiedad.Checked = False Then
            Apliiedad.Checked = True
            SaveSetting("MyApp", "FormSettings", "abripoestex", Apliiedad.Checked)
            ' This stores the name current at the moment of checking; Load later searches for it.
            ' Moving to another row afterwards does not update it.
            SaveSetting("MyApp", "FormSettings", "aplicaespecie", EspeciesTextBox.Text)

        ElseIf Apliiedad.Checked = True Then
            Apliiedad.Checked = False
            SaveSetting("MyApp", "FormSettings", "abripoestex", Apliiedad.Checked)
        End If


    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        ' Errors from the filter are ignored. Typing O'Br gives the filter Especies LIKE 'O''Br%'.
        On Error Resume Next
        ' This is a prefix match. A quote in the text is doubled so the expression stays valid.
        ' The first row is made current first: Mono's grid keeps showing the old rows when a
        ' filter leaves fewer rows than the current position.
        Me.EspeciesBindingSource.Position = 0 : Me.EspeciesBindingSource.Filter = "Especies LIKE '" & Me.ToolStripTextBox1.Text.Replace("'", "''") & "%'"

    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Try
            ' Filter and sort are cleared, and the table is reloaded. ToolStripTextBox1 keeps its
            ' text, so the search box can show text while the list is unfiltered.
            Me.EspeciesBindingSource.RemoveFilter()
            Me.EspeciesBindingSource.RemoveSort()
            EspeciesDataGridView.Columns(0).Width = 30
            Me.EspeciesTableAdapter.Fill(Me.AviCDatosDataSet.Especies)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub InsertarSo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Changes the cursor of the whole form, not only of the control that raised the event.
        Me.Cursor = Cursors.Hand

    End Sub

    Private Sub Insmarieda_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub InsertarEsp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub AbreDialor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Cursor = Cursors.Hand
    End Sub


    ''' <summary>
    ''' Only one branch runs per call: each branch that matches sets the code to "0" or closes the
    ''' form, which sets "0" too, and every later If tests a different code.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            If Form1.ActivaSonido.Checked = True Then
                ' A failure to play the sound is swallowed here, so it never blocks the apply that
                ' follows.
                Try
                    My.Computer.Audio.Play(Application.StartupPath + "\Resource\avanceNuevo.wav", AudioPlayMode.Background)

                Catch ex As Exception
                    Err.Clear()

                End Try

            End If


            ' Code 1 writes the name into column 6 of every row of the Crias grid whose cell in
            ' that column is selected. It then saves Crias, marks the rows unchanged with
            ' AcceptChanges and sorts by IDcrias.
            If Me.TextBox1.Text = "1" Then

                For Each fila As DataGridViewRow In parejas.CriasDataGridView.Rows
                    If fila.Cells(6).Selected = True Then
                        fila.Cells(6).Value = EspeciesTextBox.Text
                    End If
                Next

                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
                parejas.AviCDatosDataSet.Tables("Crias").AcceptChanges()
                parejas.CriasBindingSource.Sort = "IDcrias ASC"
                Me.TextBox1.Text = "0"
                Me.Close()
                parejas.Validate()
                parejas.CriasBindingSource.EndEdit()
                parejas.CriasTableAdapter.Update(parejas.AviCDatosDataSet.Crias)
                parejas.AviCDatosDataSet.Tables("Crias").AcceptChanges()
                parejas.CriasBindingSource.Sort = "IDcrias ASC"
                Me.TextBox1.Text = "0"
                Me.Close()
            End If


            ' Codes 2 to 6 and 10 fill a single text box on the target form and flag it as having
            ' unsaved changes instead of saving.
            If Me.TextBox1.Text = "2" Then
                parejas.PadreTextBox1.Text = EspeciesTextBox.Text
                parejas.ToolStripButton2.Enabled = True
                parejas.ToolStripStatusLabel5.Enabled = True
                parejas.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                Me.TextBox1.Text = "0"
                Me.Close()
            End If

            If Me.TextBox1.Text = "3" Then
                parejas.MadreTextBox1.Text = EspeciesTextBox.Text
                parejas.ToolStripButton2.Enabled = True
                parejas.ToolStripStatusLabel5.Enabled = True
                parejas.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                Me.TextBox1.Text = "0"
                Me.Close()
            End If
            If Me.TextBox1.Text = "4" Then
                Form1.VariedadTextBox.Text = EspeciesTextBox.Text
                Form1.ToolStripButton21.Enabled = True
                Form1.ToolStripStatusLabel5.Enabled = True
                Form1.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                Me.TextBox1.Text = "0"
                Me.Close()
            End If

            If Me.TextBox1.Text = "5" Then
                Form1.FPadreVariedadTextBox.Text = EspeciesTextBox.Text
                Form1.ToolStripButton21.Enabled = True
                Form1.ToolStripStatusLabel5.Enabled = True
                Form1.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                Me.TextBox1.Text = "0"
                Me.Close()
            End If

            If Me.TextBox1.Text = "6" Then
                Form1.FMadreVariedadTextBox.Text = EspeciesTextBox.Text
                Form1.ToolStripButton21.Enabled = True
                Form1.ToolStripStatusLabel5.Enabled = True
                Form1.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                Me.TextBox1.Text = "0"
                Me.Close()
            End If
            If Me.TextBox1.Text = "7" Then

                For Each fila As DataGridViewRow In gastos.VentasDataGridView.Rows
                    ' Val of a Boolean gives -1 for True, so this tests whether the column-4 cell
                    ' of the row is selected.
                    If Val(fila.Cells(4).Selected) = -1 Then
                        fila.Cells(4).Value = EspeciesTextBox.Text

                    End If
                Next
                For Each fila As DataGridViewRow In gastos.VentasDataGridView.Rows

                Next
                gastos.ToolStripButton21.Enabled = True
                gastos.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
                gastos.ToolStripStatusLabel5.Enabled = True
                Me.TextBox1.Text = "0"
                Me.Close()
            End If
            ' Code 8 only fills a search box on gastos and marks nothing as changed.
            If Me.TextBox1.Text = "8" Then


                gastos.ToolStripTextBox3asd.Text = EspeciesTextBox.Text

                Me.TextBox1.Text = "0"
                Me.Close()

            End If

            ' Code 9 writes into selected column-4 cells of the Nodrizas grid and saves Nodrizas
            ' at once through its table adapter.
            If Me.TextBox1.Text = "9" Then

                For Each fila As DataGridViewRow In Bajas.NodrizasDataGridView.Rows
                    If Val(fila.Cells(4).Selected) = -1 Then
                        fila.Cells(4).Value = EspeciesTextBox.Text

                    End If
                Next

                Bajas.Validate()
                Bajas.NodrizasBindingSource.EndEdit()
                Bajas.NodrizasTableAdapter.Update(Bajas.AviCDatosDataSet.Nodrizas)

                Me.TextBox1.Text = "0"
                Me.Close()
            End If

            If Me.TextBox1.Text = "10" Then

                gastos.VariedadTextBox.Text = EspeciesTextBox.Text
                gastos.ToolStripButton21.Enabled = True
                gastos.ToolStripStatusLabel5.Enabled = True
                gastos.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"


                ' The code is not cleared in this branch; FormClosing sets it to "0" as the form
                ' closes.
                Me.Close()
            End If

        Catch ex As Exception
            ' Any failure in a branch is shown in a message, and the dialog stays open.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Err.Clear()
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Closing without applying also clears the code, so Button2 starts disabled next time
        ' unless a code is set again.
        TextBox1.Text = "0"

        Me.Close()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' An empty grid has no CurrentRow, so the delete stops here with a message.
        If EspeciesDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para eliminar", MsgBoxStyle.Information)
            Exit Sub

        End If

        Quitar(EspeciesDataGridView.CurrentRow)
        ' Whatever Quitar changed in the current row is then written to the Especies table by the
        ' same Validate, EndEdit and Update sequence.
        Me.Validate()
        EspeciesBindingSource.EndEdit()
        EspeciesTableAdapter.Update(AviCDatosDataSet.Especies)


        If Form1.ActivaSonido.Checked = True Then
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub EspeciesDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EspeciesDataGridView.DoubleClick
        ' Double-clicking a row does the same as Aplicar, once the event is over: Mono's grid still
        ' reads the mouse position after it, which fails once Aplicar has closed this window.
        BeginInvoke(New EventHandler(AddressOf Button2_Click), sender, e)


    End Sub

    Private Sub VariedadesDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Calls Aplicar straight away, unlike the deferred call in the handler above.
        Button2_Click(sender, e)
    End Sub

    Private Sub EspeciesDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EspeciesDataGridView.KeyPress

    End Sub

    Private Sub VariedadesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub VariedadesDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        ' The row index is kept as text and converted back implicitly when used as a row index
        ' below; 0 is the fallback for an empty grid.
        Dim filaActual As String = 0
        If EspeciesDataGridView.RowCount <> 0 Then
            filaActual = EspeciesDataGridView.CurrentRow.Index
        End If


        Me.Validate()
        EspeciesBindingSource.EndEdit()
        EspeciesTableAdapter.Update(AviCDatosDataSet.Especies)
        ' Reloading makes the first row current, which is why the index is taken before the save.
        ' If the current row was 3, row 3 is selected again and its first cell made current.
        Me.EspeciesTableAdapter.Fill(Me.AviCDatosDataSet.Especies)
        Me.ToolStripButton1.Enabled = False
        If EspeciesDataGridView.RowCount <> 0 Then
            EspeciesDataGridView.Rows(filaActual).Selected = True
            EspeciesDataGridView.CurrentCell = EspeciesDataGridView.Rows(filaActual).Cells(0)
        End If


    End Sub

    Private Sub ToolStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseMove
        ' Sets the form's Cursor, which applies to the whole window, not only the strip.
        Me.Cursor = Cursors.Hand

    End Sub


    Private Sub EspeciesDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EspeciesDataGridView.MouseWheel
        ' Each wheel event moves the current cell exactly one row, whatever the size of Delta.
        If e.Delta < 0 Then ' scroll hacia abajo 
            On Error Resume Next
            ' At the last row this asks for a row past the end; the error is skipped and the
            ' current cell stays put.
            Me.EspeciesDataGridView.CurrentCell = Me.EspeciesDataGridView(0, Me.EspeciesDataGridView.CurrentCell.RowIndex + 1)

        End If

        If e.Delta > 0 Then ' scroll hacia arriba 
            On Error Resume Next
            ' At row 0 this asks for row -1; the error is skipped in the same way. On Error Resume
            ' Next stays active until the procedure ends.
            Me.EspeciesDataGridView.CurrentCell = Me.EspeciesDataGridView(0, Me.EspeciesDataGridView.CurrentCell.RowIndex - 1)

        End If
    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub
End Class
