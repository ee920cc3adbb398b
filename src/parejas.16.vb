' Part of the parejas form. It builds a summary in DataGridView3 for the current pair, adds new
' Crias rows and saves them, and fills date boxes from a month-view calendar. The summary moves
' PuestasDataGridView's current cell through each of its rows and counts the codes in column 8 of
' CriasDataGridView for each one. Saves always go Validate, then EndEdit on the binding source,
' then the table adapter's Update; Button24_Click also calls Fill before writing the Crias row
' count back into the current Puestas row. Handlers share state only through controls. The radio
' buttons pick the birth date for a new row, TextBox2 and TextBox3 hold day counts used in date
' arithmetic and stored with SaveSetting, and Calendario.controlfechacalendario is set to "4" or
' "5" before the calendar is shown.
Partial Public Class parejas
    Inherits Form

    ''' <summary>
    ''' Builds the summary rows in this order: a season header, a pair row, one row per Puestas row,
    ''' then a totals row. Each Puestas row also gets its M, H and unknown counts. The overall
    ''' figures are copied into TextBox8, TextBox9, TextBox10 and TextBox14 to TextBox16.
    ''' </summary>
    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click

        ' Holds the Puestas row that was current on entry, so it can be selected again after the
        ' walk through the rows moves the current cell.
        Dim caminafila As Integer
        Dim n_camadasv As Single
        Dim cambiacolor As Boolean
        ' Both sum column 3 of the Puestas rows. alojadasv feeds the totals row and is then reset,
        ' while alojadas feeds TextBox10.
        Dim alojadasv, alojadas As Single
        Dim nacidas, destetadas, machos, hembras, desconocidossv, muertessv As Single
        ' machosv, hembrasv and desconocidossv count one Puestas row and are zeroed after each row
        ' is written. machos, hembras and desconocidos keep running over all rows for the text
        ' boxes.
        Dim machosv, hembrasv, desconocidos As Single
        ' These sum the per-row counts for the totals row.
        Dim nacidastv, destetadastv, machostv, hembrastv, desconocidostv, muertestv As Single

        ' An Integer holds any current row index.
        If PuestasDataGridView.RowCount <> 0 Then caminafila = PuestasDataGridView.CurrentCell.RowIndex

        ' Fixes columns 0 to 6 in index order, matching the seven-value arrays added to
        ' DataGridView3 below.
        DataGridView3.Columns.Item(0).DisplayIndex = 0
        DataGridView3.Columns.Item(1).DisplayIndex = 1
        DataGridView3.Columns.Item(2).DisplayIndex = 2
        DataGridView3.Columns.Item(3).DisplayIndex = 3
        DataGridView3.Columns.Item(4).DisplayIndex = 4
        DataGridView3.Columns.Item(5).DisplayIndex = 5
        DataGridView3.Columns.Item(6).DisplayIndex = 6

        ' Widths are fractions of the grid width, converted to Integer. For example, a 910-pixel
        ' grid gives 130, 182, 114 and four columns of 70, which fills 706 pixels.
        DataGridView3.Columns.Item(0).Width = DataGridView3.Width / 7
        DataGridView3.Columns.Item(1).Width = DataGridView3.Width / 5
        DataGridView3.Columns.Item(2).Width = DataGridView3.Width / 8
        DataGridView3.Columns.Item(3).Width = DataGridView3.Width / 13
        DataGridView3.Columns.Item(4).Width = DataGridView3.Width / 13
        DataGridView3.Columns.Item(5).Width = DataGridView3.Width / 13
        DataGridView3.Columns.Item(6).Width = DataGridView3.Width / 13

        ' With no pairs, the summary grid and all six count boxes are zeroed and the method
        ' returns before any row walking starts.
        If ParejasDataGridView.RowCount = 0 Then

            DataGridView3.Rows.Clear()
            TextBox8.Text = 0
            TextBox9.Text = 0
            TextBox10.Text = 0
            TextBox14.Text = 0
            TextBox15.Text = 0
            TextBox16.Text = 0
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' From here on, a statement that raises is skipped and execution continues with the next
        ' one.
        On Error Resume Next
        On Error Resume Next
        ' Drops any filter and sort on CriasBindingSource, so an earlier filter or sort there does
        ' not shape what the Crias grid shows during counting.
        CriasBindingSource.RemoveFilter()
        On Error Resume Next
        CriasBindingSource.RemoveSort()
        Me.Cursor = Cursors.WaitCursor
        cambiacolor = False
        n_camadasv = 0
        machosv = 0
        machos = 0
        hembrasv = 0
        hembras = 0
        desconocidossv = 0
        desconocidos = 0
        nacidas = 0
        destetadas = 0
        muertessv = 0
        alojadas = 0
        alojadasv = 0
        nacidastv = 0
        destetadastv = 0
        machostv = 0
        hembrastv = 0
        desconocidostv = 0
        muertestv = 0


        ' The progress bar is shown during the work with a range of 0 to the pair count, and
        ' hidden again at the end.
        contarprogre.Visible = True
        contarprogre.Value = 0
        contarprogre.Minimum = 0
        contarprogre.Maximum = ParejasDataGridView.RowCount

        ' Puestas scroll bars are hidden while its current cell moves row by row, and set back to
        ' vertical at the end.
        PuestasDataGridView.ScrollBars = ScrollBars.None
        DataGridView3.Rows.Clear()
        ' Rows are styled through DataGridView3.CurrentRow, so each new row is coloured only after
        ' the current cell has been moved onto it.
        DataGridView3.Rows.Add(New Object() {"Temporada: ", ToolStripTextBox3.Text.ToString})
        DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.BurlyWood
        DataGridView3.CurrentRow.DefaultCellStyle.ForeColor = Color.DarkSlateBlue
        ' The pair row shows cell 0 of the current pair after the "Pareja: " label and cell 2
        ' beside it.
        DataGridView3.Rows.Add(New Object() {"Pareja: " + ParejasDataGridView.CurrentRow.Cells.Item(0).Value.ToString, ParejasDataGridView.CurrentRow.Cells.Item(2).Value.ToString})
        ' Moves the current cell down one row. The current cell then always trails onto the row
        ' just added.
        DataGridView3.CurrentCell = DataGridView3.Item(0, DataGridView3.CurrentCell.RowIndex + 1)

        ' Starts at Puestas row 0. Each pass ends by moving the current cell one row down, so the
        ' current Puestas row stays in step with fila.
        PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(0).Cells(0)
        For Each fila As DataGridViewRow In PuestasDataGridView.Rows
            ' Each Puestas row adds a row holding its column 0, its column 1 date as dd/MM/yyyy,
            ' and columns 3 to 6. Cells 4 to 6 are overwritten further down with the counts.
            DataGridView3.Rows.Add(New Object() {"Camada: ", fila.Cells(0).Value.ToString, String.Format("{0:dd/MM/yyyy}", fila.Cells(1).Value), fila.Cells(3).Value.ToString, fila.Cells(4).Value.ToString, fila.Cells(5).Value.ToString, fila.Cells(6).Value.ToString})

            n_camadasv += 1
            ' A DBNull in column 3 is skipped. Any other value is added through its string form,
            ' so "3" adds 3 to both sums.
            If fila.Cells(3).Value IsNot DBNull.Value Then
                alojadas += fila.Cells(3).Value.ToString
                alojadasv += fila.Cells(3).Value.ToString
            End If


            DataGridView3.CurrentCell = DataGridView3.Item(0, DataGridView3.CurrentCell.RowIndex + 1)
            ' cambiacolor chooses the background: Azure while False, FloralWhite otherwise.
            If cambiacolor = False Then
                DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.Azure
            Else
                DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.FloralWhite
            End If

            ' Counts column 8 across all rows CriasDataGridView holds at this point. "M" and "H"
            ' each have their own counter, and "I", empty or "-" count as unknown. Any other code
            ' is counted nowhere.
            For Each cr As DataGridViewRow In CriasDataGridView.Rows
                If cr.Cells(8).Value.ToString = "M" Then
                    machos += 1
                    machosv += 1

                End If

                If cr.Cells(8).Value.ToString = "H" Then
                    hembras += 1
                    hembrasv += 1
                End If
                If cr.Cells(8).Value.ToString = "I" Or cr.Cells(8).Value.ToString = "" Or cr.Cells(8).Value.ToString = "-" Then
                    desconocidos += 1
                    desconocidossv += 1
                End If

            Next

            ' The per-row counts go into cells 4 to 6 and are added to the totals before being
            ' zeroed. For example, two Puestas rows with 2 and 3 "M" rows show 2 and 3, and
            ' machostv ends at 5.
            DataGridView3.CurrentRow.Cells.Item(4).Value = machosv
            machostv += machosv
            DataGridView3.CurrentRow.Cells.Item(5).Value = hembrasv
            hembrastv += hembrasv
            DataGridView3.CurrentRow.Cells.Item(6).Value = desconocidossv
            desconocidostv += desconocidossv

            hembrasv = 0
            machosv = 0
            desconocidossv = 0
            ' Past the last row, Rows(index + 1) does not exist. Resume Next lets the loop end
            ' normally instead of stopping on that error.
            On Error Resume Next
            PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(PuestasDataGridView.CurrentCell.RowIndex + 1).Cells(0)

        Next


        ' The totals row puts its label in column 2 and the sums in columns 3 to 6, under the
        ' matching per-row values.
        DataGridView3.Rows.Add(New Object() {"", "", "Totales: ", alojadasv, machostv, hembrastv, desconocidostv})

        DataGridView3.CurrentCell = DataGridView3.Item(0, DataGridView3.CurrentCell.RowIndex + 1)
        DataGridView3.CurrentRow.DefaultCellStyle.BackColor = Color.WhiteSmoke
        DataGridView3.CurrentRow.DefaultCellStyle.ForeColor = Color.MediumBlue

        DataGridView3.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        alojadasv = 0
        machostv = 0
        hembrastv = 0
        desconocidostv = 0


        ' TextBox8 is set to "1" because only the current pair is summarized. The other boxes take
        ' the Puestas row count, the column 3 sum and the three overall counts, each converted
        ' implicitly to text.
        TextBox8.Text = "1"
        TextBox9.Text = n_camadasv
        TextBox10.Text = alojadas
        TextBox14.Text = machos
        TextBox15.Text = hembras
        TextBox16.Text = desconocidos


        DataGridView3.CurrentCell = DataGridView3(0, 0)

        ParejasDataGridView.ScrollBars = ScrollBars.Vertical

        PuestasDataGridView.ScrollBars = ScrollBars.Vertical

        ' Selects again the Puestas row saved on entry, but only if that grid has rows.
        If PuestasDataGridView.RowCount <> 0 Then
            PuestasDataGridView.Rows.Item(caminafila).Selected = True
            PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows.Item(caminafila).Cells(0)
        End If
        ' The sound plays only when Form1.ActivaSonido is checked, and a failure to play is passed
        ' over.
        If Form1.ActivaSonido.Checked Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        Me.Cursor = Cursors.Default
        contarprogre.Visible = False

    End Sub

    ''' <summary>
    ''' Like the other MouseMove handlers here, this only puts a Spanish hint for the button into
    ''' the ayudas label.
    ''' </summary>
    Private Sub Button83_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button83.MouseMove
        ayudas.Text = "Ver datos solo de la pareja seleccionada"
    End Sub

    ''' <summary>
    ''' Disables Label39 and TextBox17 on Apliainforme, rebuilds the summary through Button83_Click,
    ''' and then runs Button60_Click, in that order.
    ''' </summary>
    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click

        Apliainforme.Label39.Enabled = False
        Apliainforme.TextBox17.Enabled = False
        Button83_Click(sender, e)
        Button60_Click(sender, e)

    End Sub

    Private Sub Button90_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button90.MouseMove
        ayudas.Text = "Ver informe de la pareja seleccionada"
    End Sub

    Private Sub BindingNavigatorPositionItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.Click

    End Sub

    Private Sub ParejasDataGridView_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ParejasDataGridView.KeyUp
        If Form1.Lgenecarpeta.Checked Then
            If TabControl2.SelectedIndex = "1" Then
                Dim Coincidencias As String() = Tratamiento1TextBox.Lines
                ' Resizes the array to three elements so that indexes 0 and 1 always exist. A box
                ' with one line leaves Coincidencias(1) as Nothing.
                ReDim Preserve Coincidencias(2)
                Dim encontrado As Boolean

                encontrado = False
                ' Up and Down do the same thing and mark the key handled. Every other key leaves
                ' the photos as they are.
                Select Case e.KeyCode
                    Case Keys.Up
                        ' If setting ImageLocation raises, the picture is cleared instead.
                        Try
                            fotodelpadre.ImageLocation = Coincidencias(0)
                        Catch ex As Exception
                            fotodelpadre.Image = Nothing
                            Err.Clear()
                        End Try
                        Try
                            fotodelamadre.ImageLocation = Coincidencias(1)
                        Catch ex As Exception
                            fotodelamadre.Image = Nothing
                            Err.Clear()
                        End Try

                        e.Handled = True
                    Case Keys.Down
                        Try
                            fotodelpadre.ImageLocation = Coincidencias(0)
                        Catch ex As Exception
                            fotodelpadre.Image = Nothing
                            Err.Clear()
                        End Try
                        Try
                            fotodelamadre.ImageLocation = Coincidencias(1)
                        Catch ex As Exception
                            fotodelamadre.Image = Nothing
                            Err.Clear()
                        End Try

                        e.Handled = True
                End Select

            End If
        End If
    End Sub


    Private Sub Button24_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button24.MouseMove
        ayudas.Text = "Agregar nueva cría a la camada"
    End Sub

    Private Sub PonerFechaALosNacimientosSeleccionadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PonerFechaALosNacimientosSeleccionadosToolStripMenuItem.Click

        ' Only acts when the current Crias cell is in column 3. An empty cell opens the calendar
        ' on today, otherwise on the cell's date. The calendar's bottom edge is placed at the
        ' pointer, and control code "4" is set.
        If CriasDataGridView.CurrentCell.ColumnIndex = 3 Then
            If CriasDataGridView.CurrentRow.Cells(3).Value.ToString = "" Then
                Calendario.AxMonthView1.Value = Today()
            Else
                Calendario.AxMonthView1.Value = CDate(CriasDataGridView.CurrentRow.Cells(3).Value)
            End If
            Calendario.Top = MousePosition.Y - Calendario.Height
            Calendario.Left = MousePosition.X
            Calendario.Show()
            Calendario.BringToFront()
            Calendario.controlfechacalendario.Text = "4"
        End If
    End Sub

    ''' <summary>
    ''' Shows a hand cursor over the context menu while it opens.
    ''' </summary>
    Private Sub fechanacimiento_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles fechanacimiento.Opening
        fechanacimiento.Cursor = Cursors.Hand

    End Sub


    Private Sub TodosMachoToolStripMenuItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub


    ''' <summary>
    ''' Sorts Crias by IDcrias ascending and writes each row's position plus one into cell 0, so the
    ''' numbers run 1, 2, 3 in ID order. It then saves the table.
    ''' </summary>
    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click

        Try

            CriasBindingSource.RemoveFilter()
            CriasBindingSource.RemoveSort()
            CriasBindingSource.Sort = "IDcrias ASC"

            For Each fil As DataGridViewRow In CriasDataGridView.Rows
                fil.Cells(0).Value = fil.Cells(0).RowIndex + 1
            Next

            ' Validate and EndEdit push pending grid edits into the dataset, so that Update writes
            ' them.
            Me.Validate()
            Me.CriasBindingSource.EndEdit()
            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)

            If Form1.ActivaSonido.Checked Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch ex As Exception
            ' Any failure in renumbering or saving is shown in a message.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Forwards to ToolStripButton3_Click.
    ''' </summary>
    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        ToolStripButton3_Click(sender, e)
    End Sub

    Private Sub Button30_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ToolStripButton4_Click(sender, e)
    End Sub

    Private Sub Button30_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button30.MouseMove
        ayudas.Text = "Agregar nueva camada"
    End Sub

    Private Sub Button86_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button86.MouseMove
        ayudas.Text = "Agregar nueva pareja"
    End Sub

    ''' <summary>
    ''' Clicking sets this radio button checked. The RadioButton10 and RadioButton12 handlers below
    ''' do the same.
    ''' </summary>
    Private Sub RadioButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.Click
        RadioButton11.Checked = True
    End Sub

    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        RadioButton10.Checked = True
    End Sub

    Private Sub RadioButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.Click
        RadioButton12.Checked = True
    End Sub

    ''' <summary>
    ''' Adds one Crias row. The radio buttons pick its FechaNacer: none checked leaves it unset, 11
    ''' copies the current Puestas FechaPuesta, 10 uses today, and 12 leaves it unset. With exactly
    ''' one button checked, exactly one branch runs.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click

        ' Without a Puestas row there is nothing to attach a new row to, so a message is shown and
        ' the method returns.
        If PuestasDataGridView.RowCount = 0 Then
            MsgBox("Imposible, no hay registros de camadas para <Nueva cría> . .  Crea primero una camada para luego asignar la cría ", MsgBoxStyle.Information)
            Exit Sub
        End If
        cargainfopuesta = True

        Try
            If RadioButton11.Checked = False And RadioButton10.Checked = False And RadioButton12.Checked = False Then
                CriasBindingSource.RemoveFilter()
                CriasBindingSource.RemoveSort()
                CriasBindingSource.Sort = "IDcrias ASC"
                ' AddNew appends the row and MoveLast makes it current. Renumbering cell 0 from 1
                ' happens only when ActivaParaP is checked.
                Me.CriasBindingSource.AddNew() : Me.CriasBindingSource.MoveLast()
                If ActivaParaP.Checked Then
                    For Each fil As DataGridViewRow In CriasDataGridView.Rows
                        fil.Cells(0).Value = fil.Cells(0).RowIndex + 1
                    Next
                End If


                Me.Validate()
                Me.CriasBindingSource.EndEdit()

                ' After Update, Fill reloads Crias from the database. MoveLast then lands on the
                ' last row under the IDcrias ASC sort, which is the highest ID.
                Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
                Me.CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
                Me.CriasDataGridView.RefreshEdit()
                Me.CriasBindingSource.MoveLast()

                ' Column 3 of the current Puestas row takes the Crias grid's row count, so adding
                ' a fourth row writes 4. The Puestas table is then saved.
                PuestasDataGridView.CurrentRow.Cells(3).Value = CriasDataGridView.RowCount

                Me.Validate()
                Me.PuestasBindingSource.EndEdit()
                Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)

                controbuenosymalos()
            End If




            If RadioButton11.Checked Then
                CriasBindingSource.RemoveFilter()
                CriasBindingSource.RemoveSort()
                CriasBindingSource.Sort = "IDcrias ASC"
                Me.CriasBindingSource.AddNew() : Me.CriasBindingSource.MoveLast()
                ' The new row's birth date is copied from the current Puestas record's
                ' FechaPuesta.
                CriasBindingSource.Current("FechaNacer") = PuestasBindingSource.Current("FechaPuesta")

                If ActivaParaP.Checked Then
                    For Each fil As DataGridViewRow In CriasDataGridView.Rows
                        fil.Cells(0).Value = fil.Cells(0).RowIndex + 1
                    Next
                End If


                Me.Validate()
                Me.CriasBindingSource.EndEdit()

                Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
                Me.CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
                Me.CriasDataGridView.RefreshEdit()
                Me.CriasBindingSource.MoveLast()

                PuestasDataGridView.CurrentRow.Cells(3).Value = CriasDataGridView.RowCount

                Me.Validate()
                Me.PuestasBindingSource.EndEdit()
                Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)

                controbuenosymalos()
            End If

            If RadioButton10.Checked Then
                CriasBindingSource.RemoveFilter()
                CriasBindingSource.RemoveSort()
                CriasBindingSource.Sort = "IDcrias ASC"
                Me.CriasBindingSource.AddNew() : Me.CriasBindingSource.MoveLast()
                ' The new row's birth date is today.
                CriasBindingSource.Current("FechaNacer") = Today


                If ActivaParaP.Checked Then
                    For Each fil As DataGridViewRow In CriasDataGridView.Rows
                        fil.Cells(0).Value = fil.Cells(0).RowIndex + 1
                    Next
                End If


                Me.Validate()
                Me.CriasBindingSource.EndEdit()

                Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
                Me.CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
                Me.CriasDataGridView.RefreshEdit()
                Me.CriasBindingSource.MoveLast()

                PuestasDataGridView.CurrentRow.Cells(3).Value = CriasDataGridView.RowCount

                Me.Validate()
                Me.PuestasBindingSource.EndEdit()
                Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)

                controbuenosymalos()
            End If

            ' This branch matches the no-selection branch and leaves FechaNacer unset.
            If RadioButton12.Checked Then
                CriasBindingSource.RemoveFilter()
                CriasBindingSource.RemoveSort()
                CriasBindingSource.Sort = "IDcrias ASC"
                Me.CriasBindingSource.AddNew() : Me.CriasBindingSource.MoveLast()

                If ActivaParaP.Checked Then
                    For Each fil As DataGridViewRow In CriasDataGridView.Rows
                        fil.Cells(0).Value = fil.Cells(0).RowIndex + 1
                    Next
                End If

                Me.Validate()
                Me.CriasBindingSource.EndEdit()

                Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
                Me.CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
                Me.CriasDataGridView.RefreshEdit()
                Me.CriasBindingSource.MoveLast()

                PuestasDataGridView.CurrentRow.Cells(3).Value = CriasDataGridView.RowCount

                Me.Validate()
                Me.PuestasBindingSource.EndEdit()
                Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)

                controbuenosymalos()
            End If


        Catch ex As Exception
            ' The message shows Err.Description directly followed by Err.Number.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .joder ")
            Err.Clear()

        End Try


        ' This runs after the Try block, so the sound also plays when adding failed.
        If Form1.ActivaSonido.Checked Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same action as Button24.
    ''' </summary>
    Private Sub NuevaCríaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevaCríaToolStripMenuItem.Click
        Button24_Click(sender, e)
    End Sub

    Private Sub FechaDeLaCamadaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaDeLaCamadaToolStripMenuItem.Click

        ' Only acts when the current Puestas cell is in column 1. An empty cell opens the calendar
        ' on today, otherwise on that date. The calendar's top-left corner is placed at the
        ' pointer, and control code "5" is set.
        If PuestasDataGridView.CurrentCell.ColumnIndex = 1 Then
            If PuestasDataGridView.CurrentRow.Cells(1).Value.ToString = "" Then
                Calendario.AxMonthView1.Value = Today()
            Else
                Calendario.AxMonthView1.Value = CDate(PuestasDataGridView.CurrentRow.Cells(1).Value)
            End If
            Calendario.Top = MousePosition.Y
            Calendario.Left = MousePosition.X
            Calendario.Show()
            Calendario.BringToFront()
            Calendario.controlfechacalendario.Text = "5"
        End If

    End Sub

    ''' <summary>
    ''' Stores the TextBox2 and TextBox3 texts under MyApp/FormSettings with the keys
    ''' guardagestacion and guardadestete.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        SaveSetting("MyApp", "FormSettings", "guardagestacion", TextBox2.Text)
        SaveSetting("MyApp", "FormSettings", "guardadestete", TextBox3.Text)
    End Sub


    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' When soloNumeros returns True, the typed character is swallowed and never reaches the
        ' box.
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
    End Sub

    ''' <summary>
    ''' A PaleGreen background marks which date box takes the double-clicked date, and
    ''' FechaNacerTextBox is used when none is marked. For that box, empty TextBox2 and TextBox3
    ''' default to 30 and 40. With CheckBox2 checked, 1 March gives FechaAnillar 31 March and
    ''' FechaSalir 10 May.
    ''' </summary>
    Private Sub AxMonthView1_DateDblClick(ByVal sender As System.Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateDblClickEvent) Handles AxMonthView1.DateDblClick

        If (Me.FechaNacerTextBox.BackColor <> Color.PaleGreen) And (Me.FechaAnillarTextBox1.BackColor <> Color.PaleGreen) And (Me.FechaSalirTextBox1.BackColor <> Color.PaleGreen) Then
            Me.FechaNacerTextBox.Text = Me.AxMonthView1.Value
        End If
        If Me.FechaNacerTextBox.BackColor = Color.PaleGreen Then
            Me.FechaNacerTextBox.Text = Me.AxMonthView1.Value

            If TextBox2.Text = "" Then
                TextBox2.Text = "30"
            End If

            If TextBox3.Text = "" Then
                TextBox3.Text = "40"
            End If

            If Me.CheckBox2.Checked = True Then

                Dim pruebafecha As Date
                pruebafecha = FechaNacerTextBox.Text
                Me.FechaAnillarTextBox1.Text = DateAdd(DateInterval.Day, CDbl(TextBox2.Text), pruebafecha)
                Me.FechaSalirTextBox1.Text = DateAdd(DateInterval.Day, CDbl(TextBox2.Text) + CDbl(TextBox3.Text), pruebafecha)
                ' Highlights the calendar range from the birth date to FechaAnillar.
                Me.AxMonthView1.SelStart = Me.FechaNacerTextBox.Text
                Me.AxMonthView1.SelEnd = Me.FechaAnillarTextBox1.Text
            End If

        End If

        ' These checks are independent, so every box marked PaleGreen receives the same date.
        If Me.FechaAnillarTextBox1.BackColor = Color.PaleGreen Then
            Me.FechaAnillarTextBox1.Text = Me.AxMonthView1.Value
        End If


        If Me.FechaSalirTextBox1.BackColor = Color.PaleGreen Then
            Me.FechaSalirTextBox1.Text = Me.AxMonthView1.Value
        End If
    End Sub
End Class
