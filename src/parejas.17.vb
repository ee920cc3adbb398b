' Event handlers for the parejas form: gestation buttons clear or save the current Puestas row,
' and date boxes open the shared Calendario form or show day counts measured from a Crias row's
' date. Button18 copies the selected Crias rows into new Nodrizas rows and, when CheckBox13 is
' ticked, deletes them from Crias. Every save runs Validate, then the binding source's EndEdit,
' then the table adapter's Update, so edits still held in controls reach the DataSet before it is
' written. The KeyPress handlers enable ToolStripButton2, and Button18 refuses to run while that
' button is enabled.
Partial Public Class parejas
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Nothing is done when no pair is listed. Any failure, including a failed save, is shown
    ''' in a message.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Checking the pair grid first also keeps the later writes to PuestasBindingSource.Current
        ' from running with no current row.
        If ParejasDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        Try
            'Esta instrucción limpia el textbox y el datasource para evitar 
            'que se cambie la fecha en otros registros anteriores o futuros. 
            FechaNacerTextBox.Text = ""
            FechaAnillarTextBox1.Text = ""
            FechaSalirTextBox1.Text = ""

            ' With NullValue set to an empty string, a cleared box writes the data source's null
            ' value instead of an empty string that would not parse as a date. Mono's Binding ignores
            ' NullValue (an empty date is written as 0001-01-01), so the row's dates are emptied too.
            FechaNacerTextBox.DataBindings("Text").NullValue = String.Empty
            FechaAnillarTextBox1.DataBindings("Text").NullValue = String.Empty
            FechaSalirTextBox1.DataBindings("Text").NullValue = String.Empty
            PuestasBindingSource.Current("FechaNacer") = DBNull.Value
            PuestasBindingSource.Current("FechaAnillar") = DBNull.Value
            PuestasBindingSource.Current("FechaSalir") = DBNull.Value

            ' The order matters: Validate pushes bound control values into the row, EndEdit
            ' commits the pending row edit to the table, and only then does Update send the
            ' changed rows to the database; skipping EndEdit would leave the cleared dates
            ' uncommitted.
            Me.Validate()
            Me.PuestasBindingSource.EndEdit()
            Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)
            If Form1.ActivaSonido.Checked = True Then
                ' The sound file is located relative to the program's startup folder; failing to
                ' play it is caught below like any other error.
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "borrar.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            ' Err.Description and Err.Number are joined with no separator, so the number appears
            ' directly after the text.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Saves the current Puestas row with the same Validate, EndEdit and Update order as Button6,
    ''' then sets the three date boxes back to white. A failing Update is not caught here, but a
    ''' failing sound is swallowed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Validate()
        Me.PuestasBindingSource.EndEdit()
        Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)

        FechaNacerTextBox.BackColor = Color.White
        FechaAnillarTextBox1.BackColor = Color.White
        FechaSalirTextBox1.BackColor = Color.White
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "guardar.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    Private Sub Button5_MouseMove1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove
        ' The help line follows the pointer: each MouseMove handler writes its own hint into
        ' ayudas.
        ayudas.Text = "Guarda los datos de la gestación"
    End Sub

    Private Sub Button6_MouseMove1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseMove
        ayudas.Text = "Crea nuevos datos de gestación para la pareja seleccionada"
    End Sub


    Private Sub Marcar2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Marcar2CheckBox.CheckedChanged

    End Sub

    Private Sub AxMonthView1_MouseMoveEvent1(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_MouseMoveEvent) Handles AxMonthView1.MouseMoveEvent
        Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click

    End Sub

    ''' <summary>
    ''' Opens the shared calendar at the current date, or at today if the box is empty or its text
    ''' is not a date.
    ''' </summary>
    Private Sub TextBox41_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox41.MouseDoubleClick
        Try
            ' The calendar opens only while the Crias grid has rows; with an empty grid the double
            ' click does nothing.
            If CriasDataGridView.RowCount = 0 Then
            Else
                If Not IsDate(TextBox41.Text.ToString) Then
                    Calendario.AxMonthView1.Value = Today
                Else
                    Calendario.AxMonthView1.Value = CDate(TextBox41.Text)
                End If
                '     *** Ver posiciones
                Calendario.Top = MousePosition.Y
                ' Subtracting the calendar's width places its right edge at the pointer, so it
                ' opens to the left of the click.
                Calendario.Left = MousePosition.X - Calendario.Width

                Calendario.Show()
                Calendario.BringToFront()
                ' Each date box writes its own distinct value into controlfechacalendario ("9"
                ' here, "10" to "13" for the other boxes), so Calendario is always handed a marker
                ' of the box that opened it.
                Calendario.controlfechacalendario.Text = "9"
            End If

        Catch ex As Exception
            ' Any failure, such as an unparsable date reaching CDate, is dropped silently and the
            ' calendar stays closed or partly set.
            Err.Clear()
        End Try
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged


    End Sub

    Private Sub MueteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MueteToolStripMenuItem.Click
        ' The three context menu items only fill the removal cause box; nothing is saved until a
        ' save or removal button runs.
        TextBox42.Text = "Muerte"
    End Sub

    Private Sub Contcausas_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Contcausas.Opening

    End Sub

    Private Sub DanaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DanaciónToolStripMenuItem.Click
        TextBox42.Text = "Donación"
    End Sub

    Private Sub AdopciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdopciónToolStripMenuItem.Click
        TextBox42.Text = "Adopción"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Both values are stored as text in the per-user settings under MyApp/FormSettings, so the
        ' date and cause entered for removals can be kept between sessions.
        SaveSetting("MyApp", "FormSettings", "parefechabajaentex", TextBox41.Text)
        SaveSetting("MyApp", "FormSettings", "parecausabajaalorx", TextBox42.Text)
    End Sub

    Private Sub TabPage2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click


    End Sub

    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Bajas.Show()
        Bajas.BringToFront()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim i As Integer
        ' Only the number of selected rows is taken here; it later bounds the copy loop so the
        ' walk stops once that many rows have been copied.
        i = CriasDataGridView.Rows.GetRowCount(DataGridViewElementStates.Selected)
        Dim Count As Integer
        Dim Count2 As Integer

        If TextBox41.Text.ToString = "" Then
            ' An empty removal date defaults to today, converted to text in the current culture's
            ' short date form.
            TextBox41.Text = Today
        End If

        If CriasDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para ejecutar el comando", MsgBoxStyle.Information, "CuniCria")
            Exit Sub
        End If

        Try
            ' An enabled ToolStripButton2 means unsaved edits, since the KeyPress handlers below
            ' enable it; the removal refuses to run until they are saved or cancelled.
            If ToolStripButton2.Enabled = True Then
                MsgBox("Guardar o cancelar los cambios realizados antes de ejecutar este comando", MsgBoxStyle.Information, "CuniCria")
                Cursor = Cursors.Default
                Exit Sub

            Else
                If i = 0 Then
                    MsgBox("No hay gazapos seleccionados para ejecutar la baja", MsgBoxStyle.Information, "CuniCria")
                    Exit Sub
                End If
                If MsgBox(" PRECAUCIÓN, Se van a dar de baja los gazapos seleccionados y serán eliminados del registro de crías ¿Deseas continuar con la baja? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Baja de conejos") = MsgBoxResult.No Then
                    Exit Sub
                End If

                Cursor = Cursors.WaitCursor
                Count2 = i
                Count = 0
                Dim nodo As DataGridViewRow
                ' Selected rows are tagged by painting their first cell blue, and every later step
                ' recognises them by that colour rather than by the grid's selection.
                For Each nodo In CriasDataGridView.Rows
                    If nodo.Selected Then
                        nodo.Cells(0).Style.BackColor = Color.Blue
                    End If
                Next


                ' Walks the Crias rows through the binding source from the first one, so
                ' CriasDataGridView.CurrentRow follows each step.
                CriasBindingSource.MoveFirst()
                For k As Integer = 0 To CriasDataGridView.RowCount - 1
                    If Not CriasDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Blue Then
                    Else
                        If CriasDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Blue Then

                            ' AddNew followed by MoveLast makes the new Nodrizas row the grid's
                            ' current row, which the cell writes below rely on.
                            NodrizasBindingSource.AddNew() : NodrizasBindingSource.MoveLast()
                            If TextBox41.Text.ToString = "" Then

                            Else
                                NodrizasDataGridView.CurrentRow.Cells(2).Value = TextBox41.Text.ToString
                            End If

                            ' An empty cell 3 leaves the new row's date cell as AddNew created it
                            ' instead of writing an empty value.
                            If CriasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then

                            Else
                                NodrizasDataGridView.CurrentRow.Cells(3).Value = CriasDataGridView.CurrentRow.Cells(3).Value
                            End If

                            ' Cells are copied by position, so reordering columns in either grid
                            ' changes which values land where; cell 16 receives the stored
                            ' avinombrex setting, or an empty string when it was never saved.
                            NodrizasDataGridView.CurrentRow.Cells(4).Value = CriasDataGridView.CurrentRow.Cells(6).Value
                            NodrizasDataGridView.CurrentRow.Cells(5).Value = CriasDataGridView.CurrentRow.Cells(5).Value
                            NodrizasDataGridView.CurrentRow.Cells(6).Value = TextBox42.Text
                            NodrizasDataGridView.CurrentRow.Cells(7).Value = ObserevacionTextBox.Text
                            NodrizasDataGridView.CurrentRow.Cells(14).Value = CriasDataGridView.CurrentRow.Cells(4).Value
                            NodrizasDataGridView.CurrentRow.Cells(15).Value = CriasDataGridView.CurrentRow.Cells(7).Value
                            NodrizasDataGridView.CurrentRow.Cells(16).Value = GetSetting("MyApp", "FormSettings", "avinombrex", "")
                            NodrizasDataGridView.CurrentRow.Cells(17).Value = CriasDataGridView.CurrentRow.Cells(8).Value
                            NodrizasDataGridView.CurrentRow.Cells(19).Value = ParejasDataGridView.CurrentRow.Cells(2).Value
                            NodrizasDataGridView.CurrentRow.Cells(21).Value = NodrizanombreTextBox.Text
                            Count = Count + 1

                        End If
                    End If
                    ' Example: five rows with rows 1 and 3 selected give Count2 = 2; the walk
                    ' copies row 1 (Count 1) and row 3 (Count 2), then exits without visiting row
                    ' 4.
                    If Count2 = Count Then Exit For

                    CriasBindingSource.MoveNext()
                Next

                Me.Validate()
                Me.NodrizasBindingSource.EndEdit()
                ' The new Nodrizas rows are written, then the table is filled again so this form
                ' shows the stored rows.
                Me.NodrizasTableAdapter.Update(Me.AviCDatosDataSet.Nodrizas)
                Me.NodrizasTableAdapter.Fill(Me.AviCDatosDataSet.Nodrizas)
                ' The Bajas form keeps its own DataSet and adapter, so it is saved and refilled
                ' separately to show the same rows.
                Bajas.Validate()
                Bajas.NodrizasBindingSource.EndEdit()
                Bajas.NodrizasTableAdapter.Update(Bajas.AviCDatosDataSet.Nodrizas)
                Bajas.NodrizasTableAdapter.Fill(Bajas.AviCDatosDataSet.Nodrizas)
                If CheckBox13.Checked = True Then
                    CriasBindingSource.MoveFirst()
                    ' The loop stops on the last row, which is handled after it. After
                    ' RemoveCurrent, MovePrevious steps back so the row that slid into the removed
                    ' position is still checked: with rows A, B(blue), C, removing B puts C in its
                    ' place, the step back lands on A, and the next MoveNext reaches C.
                    While CriasDataGridView.CurrentRow.Index <> CriasDataGridView.Rows.Count - 1
                        If CriasDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Blue Then
                            CriasBindingSource.RemoveCurrent()
                            CriasBindingSource.MovePrevious()
                        Else
                            CriasBindingSource.MoveNext()
                        End If

                    End While
                    ' The last row is never examined inside the loop, so it is checked here and
                    ' removed if it is blue.
                    If CriasDataGridView.CurrentRow.Index = CriasDataGridView.Rows.Count - 1 Then
                        If CriasDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Blue Then
                            CriasBindingSource.RemoveCurrent()
                            CriasBindingSource.MoveNext()
                        End If

                    End If
                End If

                Me.Validate()
                CriasBindingSource.EndEdit()
                ' Deletions from the Crias table are written only here; when CheckBox13 is
                ' unticked this save runs with no removals, and the refill reloads the grid from
                ' the database, dropping the blue marks.
                CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
                CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
                Bajas.NodrizasTableAdapter.Fill(gastos.AviCDatosDataSet.Nodrizas)
                Cursor = Cursors.Default

                If Form1.ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "guardar.wav", AudioPlayMode.Background)
                End If

            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
            ' The cursor is reset here because the wait cursor set before the copy would otherwise
            ' stay after an error.
            Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Same calendar opening as TextBox41, writing "10" as its marker.
    ''' </summary>
    Private Sub OvoscopioTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OvoscopioTextBox.MouseDoubleClick
        Try
            If CriasDataGridView.RowCount = 0 Then
            Else

                If Not IsDate(OvoscopioTextBox.Text.ToString) Then
                    Calendario.AxMonthView1.Value = Today
                Else
                    Calendario.AxMonthView1.Value = CDate(OvoscopioTextBox.Text)
                End If
                '     *** Ver posiciones
                Calendario.Top = MousePosition.Y
                Calendario.Left = MousePosition.X - Calendario.Width

                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "10"
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub OvoscopioTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvoscopioTextBox.TextChanged
        Try
            ' Days are counted from cell 3 of the current Crias row; an empty cell or an empty box
            ' shows "?".
            If CriasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then
                TextBox5.Text = "?"

                Exit Sub
            End If

            If OvoscopioTextBox.Text.ToString = "" Then
                TextBox5.Text = "?"
                Exit Sub
            End If

            ' DateDiff with "d" counts whole days from the Crias date to the box's date, e.g.
            ' dates ten days apart show "10 días" and an earlier box date gives a negative count.
            ' With no current row or text that is not a date the call throws, and the catch leaves
            ' the previous text shown.
            TextBox5.Text = DateDiff("d", CriasDataGridView.CurrentRow.Cells(3).Value, OvoscopioTextBox.Text) & " días"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Same calendar opening, with "11" as its marker.
    ''' </summary>
    Private Sub FechaAnillarTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaAnillarTextBox.MouseDoubleClick
        Try
            If CriasDataGridView.RowCount = 0 Then
            Else
                If Not IsDate(FechaAnillarTextBox.Text.ToString) Then
                    Calendario.AxMonthView1.Value = Today
                Else
                    Calendario.AxMonthView1.Value = CDate(FechaAnillarTextBox.Text)
                End If
                '     *** Ver posiciones
                Calendario.Top = MousePosition.Y
                Calendario.Left = MousePosition.X - Calendario.Width

                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "11"
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Same day count as the ovoscopio box, shown in TextBox7.
    ''' </summary>
    Private Sub FechaAnillarTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaAnillarTextBox.TextChanged
        Try
            If CriasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then
                TextBox7.Text = "?"
                Exit Sub
            End If

            If FechaAnillarTextBox.Text.ToString = "" Then
                TextBox7.Text = "?"
                Exit Sub
            End If

            TextBox7.Text = DateDiff("d", CriasDataGridView.CurrentRow.Cells(3).Value, FechaAnillarTextBox.Text) & " días"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Same calendar opening, with "12" as its marker.
    ''' </summary>
    Private Sub FechaSalirTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FechaSalirTextBox.MouseDoubleClick
        Try
            If CriasDataGridView.RowCount = 0 Then
            Else
                If Not IsDate(FechaSalirTextBox.Text.ToString) Then
                    Calendario.AxMonthView1.Value = Today
                Else
                    Calendario.AxMonthView1.Value = CDate(FechaSalirTextBox.Text)
                End If
                '     *** Ver posiciones
                Calendario.Top = MousePosition.Y
                Calendario.Left = MousePosition.X - Calendario.Width

                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "12"
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Same day count, shown in TextBox11.
    ''' </summary>
    Private Sub FechaSalirTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaSalirTextBox.TextChanged
        Try
            If CriasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then
                TextBox11.Text = "?"

                Exit Sub
            End If

            If FechaSalirTextBox.Text.ToString = "" Then
                TextBox11.Text = "?"
                Exit Sub
            End If

            TextBox11.Text = DateDiff("d", CriasDataGridView.CurrentRow.Cells(3).Value, FechaSalirTextBox.Text) & " días"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Same calendar opening, with "13" as its marker.
    ''' </summary>
    Private Sub Otrodatode_fechaTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Otrodatode_fechaTextBox.MouseDoubleClick
        Try
            If CriasDataGridView.RowCount = 0 Then
            Else

                If Not IsDate(Otrodatode_fechaTextBox.Text.ToString) Then
                    Calendario.AxMonthView1.Value = Today
                Else
                    Calendario.AxMonthView1.Value = CDate(Otrodatode_fechaTextBox.Text)
                End If
                '     *** Ver posiciones
                Calendario.Top = MousePosition.Y
                Calendario.Left = MousePosition.X - Calendario.Width

                Calendario.Show()
                Calendario.BringToFront()
                Calendario.controlfechacalendario.Text = "13"
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Same day count, shown in TextBox12.
    ''' </summary>
    Private Sub Otrodatode_fechaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Otrodatode_fechaTextBox.TextChanged
        Try
            If CriasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then
                TextBox12.Text = "?"
                Exit Sub
            End If

            If Otrodatode_fechaTextBox.Text.ToString = "" Then
                TextBox12.Text = "?"
                Exit Sub
            End If

            TextBox12.Text = DateDiff("d", CriasDataGridView.CurrentRow.Cells(3).Value, Otrodatode_fechaTextBox.Text) & " días"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub NodrizanumeroTextBox_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NodrizanumeroTextBox.KeyPress
        ' Any key press, even one rejected below, flags unsaved changes, which blocks Button18
        ' until a save or cancel.
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ' Character code 46 is the period, which is replaced by code 44, the comma, so both keys
        ' enter a comma as the decimal mark.
        If e.KeyChar = Convert.ToChar(46) Then
            e.KeyChar = Convert.ToChar(44)
        ElseIf e.KeyChar = Convert.ToChar(44) Then
        Else
            ' Every other key is passed to soloNumeros; a True result sets Handled and the key is
            ' dropped.
            e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        End If
    End Sub

    Private Sub NodrizanumeroTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NodrizanumeroTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Same unsaved flag and period-to-comma handling as NodrizanumeroTextBox.
    ''' </summary>
    Private Sub Nodrizaotro2TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Nodrizaotro2TextBox.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

        If e.KeyChar = Convert.ToChar(46) Then
            e.KeyChar = Convert.ToChar(44)
        ElseIf e.KeyChar = Convert.ToChar(44) Then
        Else
            e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        End If
    End Sub

    ''' <summary>
    ''' Same unsaved flag and period-to-comma handling as NodrizanumeroTextBox.
    ''' </summary>
    Private Sub NodrizajaulaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NodrizajaulaTextBox.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

        If e.KeyChar = Convert.ToChar(46) Then
            e.KeyChar = Convert.ToChar(44)
        ElseIf e.KeyChar = Convert.ToChar(44) Then
        Else
            e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        End If
    End Sub

    Private Sub NodrizajaulaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NodrizajaulaTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Same unsaved flag and period-to-comma handling as NodrizanumeroTextBox.
    ''' </summary>
    Private Sub NodrzaotroTextBox_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NodrzaotroTextBox.KeyPress
        ToolStripButton2.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

        If e.KeyChar = Convert.ToChar(46) Then
            e.KeyChar = Convert.ToChar(44)
        ElseIf e.KeyChar = Convert.ToChar(44) Then
        Else
            e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Nodrizaotro2TextBox.Text = Format(Nodrizaotro2TextBox.Text, "#,##0.00")
    End Sub

    Private Sub Nodrizaotro2TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nodrizaotro2TextBox.TextChanged

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Reopening the parent menu keeps it visible after the item's click, so the option can be
        ' toggled again at once.
        OToolStripMenuItem.ShowDropDown()
        ' The checked state is stored as text under ponecriadoraut in MyApp/FormSettings.
        SaveSetting("MyApp", "FormSettings", "ponecriadoraut", ToolStripMenuItem1.Checked)
        If Form1.ActivaSonido.Checked = True Then
            Try
                ' A missing or unplayable sound file is ignored, so the setting is still saved.
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\" & "Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub


End Class
