' Builds text reports in DataGridView5 from the rabbit records that PajarosDataGridView shows
' through PajarosBindingSource. One toolbar handler writes a two-column summary: the total, the
' males, the females and the rabbits with a blank sex. The other lists every rabbit grouped by
' cage, with rabbits that have no cage at the end. Both handlers rebuild DataGridView5's columns
' from scratch and write it by moving CurrentCell to a cell and then setting its Value. They get
' their data by changing PajarosBindingSource's Filter, Sort and position and then reading the
' grid's RowCount or CurrentRow. The cage report leaves the "Jaula ASC" sort in place, and the
' summary clears the sort and filter before it counts.
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the summary into DataGridView5 as fixed rows. Row 0 is the title, row 1 the total,
    ''' row 2 the males, row 3 the females, row 4 is blank and row 5 holds the blank-sex count. Each
    ''' count is the grid's RowCount read just after the binding source's filter is set. The method
    ''' ends by adding one more empty row and selecting it.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If Form1.ActivaSonido.Checked = True Then
            'INICIAMOS EL SONIDO
            On Error Resume Next
            ' The sound path is built from the executable's folder. Any error from Play, such as a
            ' missing file, is skipped, and On Error GoTo 0 turns normal error handling back on
            ' afterwards.
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            On Error GoTo 0
        End If

        ' Reloads the breeding and season tables into the shared dataset before the report is
        ' built. The rabbit table that supplies the counts is not reloaded here.
        CriasTableAdapter.Fill(AviCDatosDataSet.Crias)
        PuestasTableAdapter.Fill(AviCDatosDataSet.Puestas)
        ParejasTableAdapter.Fill(AviCDatosDataSet.Parejas)
        TemporadaTableAdapter.Fill(AviCDatosDataSet.temporada)
        Cursor = Cursors.WaitCursor

        ' Clearing the columns discards whatever report was shown before, including the five
        ' columns of the cage report. The blank headers leave the column titles empty.
        DataGridView5.Columns.Clear()
        DataGridView5.Columns.Add("Columna", "               ")
        DataGridView5.Columns.Add("Columna2", "               ")
        DataGridView5.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

        ' Any filter or sort left by an earlier report is dropped, so the total and the blank-sex
        ' count are taken over every rabbit.
        PajarosBindingSource.RemoveFilter()
        PajarosBindingSource.RemoveSort()

        ' With no rabbits, only a message row is shown and the method leaves early. The cursor is
        ' set back to Hand first, so the wait cursor from above does not stay on.
        If PajarosDataGridView.RowCount = 0 Then
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
            DataGridView5.CurrentCell.Style.ForeColor = Color.Aqua
            DataGridView5.CurrentCell.Value = "No hay registros de conejos"
            Cursor = Cursors.Hand

            Exit Sub

        End If

        TabControl1.TabPages(1).Text = " Grafico "

        Cursor = Cursors.WaitCursor
        ToolStripStatusLabel6.Text = "Todos los datos de los conejos"
        DataGridView5.Columns("Columna2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' The division gives a Double that becomes an Integer width with banker's rounding. For a
        ' grid 301 pixels wide, 150.5 rounds to 150.
        DataGridView5.Columns(0).Width = DataGridView5.Width / 2

        ' Counts rabbits whose sex cell, column 6, is blank; DBNull gives an empty string, so null
        ' sexes count too. This runs before any filter, over every rabbit. As an Integer, y holds
        ' the count for any number of blank rows.
        Dim y As Integer = "0"
        For Each fila As DataGridViewRow In PajarosDataGridView.Rows
            If fila.Cells(6).Value.ToString = "" Then y += 1
        Next
        ' Row 0 is a title band. Its label goes in the first cell and a dashed line in the second,
        ' both shaded Gainsboro.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        DataGridView5.CurrentCell.Value = "conejos"

        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        DataGridView5.CurrentCell.Value = "----------"

        ' The CurrentCell move to Rows(1) is what makes CurrentRow point at the new row. The lines
        ' that follow write into CurrentRow, so the explicit row index matters.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Rows(1).Cells(0)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
        DataGridView5.CurrentCell.Value = "Total conejos"
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        DataGridView5.CurrentCell.Value = PajarosDataGridView.RowCount
        DataGridView5.CurrentRow.Cells(1).Style.ForeColor = Color.Blue
        DataGridView5.CurrentRow.Cells(1).Style.Font = New Font(Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Rows(2).Cells(0)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
        DataGridView5.CurrentCell.Value = "Machos"
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        ' The male count is read after this filter is set. RowCount then reflects only the rows
        ' whose Sexo is 'M', and the count shows in green, the same color the cage report uses for
        ' "M".
        PajarosBindingSource.Filter = "Sexo='M'"
        DataGridView5.CurrentCell.Value = PajarosDataGridView.RowCount
        DataGridView5.CurrentRow.Cells(1).Style.ForeColor = Color.Green
        DataGridView5.CurrentRow.Cells(1).Style.Font = New Font(Font.FontFamily, 9, FontStyle.Bold)
        DataGridView5.Rows.Add()

        DataGridView5.CurrentCell = DataGridView5.Rows(3).Cells(0)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
        DataGridView5.CurrentCell.Value = "Hembras"
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        ' This replaces the male filter, and it is cleared again once the female count is read.
        PajarosBindingSource.Filter = "Sexo='H'"
        DataGridView5.CurrentCell.Value = PajarosDataGridView.RowCount
        PajarosBindingSource.RemoveFilter()
        DataGridView5.CurrentRow.Cells(1).Style.ForeColor = Color.Peru
        DataGridView5.CurrentRow.Cells(1).Style.Font = New Font(Font.FontFamily, 9, FontStyle.Bold)

        ' Two rows are added, so that row 4 stays empty as a spacer and row 5 takes the blank-sex
        ' line.
        DataGridView5.Rows.Add()
        DataGridView5.Rows.Add()

        DataGridView5.CurrentCell = DataGridView5.Rows(5).Cells(0)
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
        DataGridView5.CurrentCell.Value = "Sin asignar"
        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        ' The value written here is y, counted before any filter was applied. It does not depend
        ' on the M and H filters used above.
        DataGridView5.CurrentCell.Value = y
        DataGridView5.CurrentRow.Cells(1).Style.ForeColor = Color.Blue
        DataGridView5.CurrentRow.Cells(1).Style.Font = New Font(Font.FontFamily, 9, FontStyle.Bold)

        ' This restores the season row saved in the settings under "posiciontemporada" and makes
        ' it both the selected row and the current row. An empty setting makes CDbl fail, and an
        ' index out of range also fails. On Error Resume Next skips both cases and stays in effect
        ' until the end of the method.
        On Error Resume Next
        TemporadaDataGridView.Rows(CDbl(GetSetting("MyApp", "FormSettings", "posiciontemporada", ""))).Selected = True
        On Error Resume Next
        TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Rows(CDbl(GetSetting("MyApp", "FormSettings", "posiciontemporada", ""))).Cells(0)

        DataGridView5.Rows.Add()
        ' Rows.Add appends at the end, and the current cell was on the last row, so RowIndex + 1
        ' is the row just added. This leaves the selection on the trailing empty row.
        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Lists the rabbits sorted by cage. Each cage gets a Gainsboro header row reading "Jaula: "
    ''' plus the cage value, followed by one row per rabbit. A single "Sin jaula asignada" section
    ''' at the end collects the rabbits whose cage cell is blank. Finally the Sexo cells are colored
    ''' by value.
    ''' </summary>
    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        If Form1.ActivaSonido.Checked = True Then
            'INICIAMOS EL SONIDO
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        ' Any exception inside the block ends the report where it stopped. The rows written so far
        ' stay in DataGridView5.
        Try
            PajarosBindingSource.RemoveFilter()
            PajarosBindingSource.RemoveSort()

            ' The report columns are rebuilt only further down, so this message gets a single
            ' fresh column of its own.
            If PajarosDataGridView.RowCount = 0 Then
                DataGridView5.Columns.Clear()
                DataGridView5.Columns.Add("Columna", "               ")
                DataGridView5.Rows.Add()
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
                DataGridView5.CurrentCell.Style.ForeColor = Color.Aqua
                DataGridView5.CurrentCell.Value = "No hay registros de conejos"

                Exit Sub

            End If
            ' This switches to the first tab and relabels the second tab and the status text for
            ' the cage report.
            TabControl1.SelectedTab = TabPage1
            TabControl1.TabPages(1).Text = " Informe gráfico"
            etiqueinfo.Text = "Informe solo textual de los conejos por jaula"
            ToolStripStatusLabel6.Text = "Informes de los conejos por jaula"
            Cursor = Cursors.WaitCursor

            ToolStripStatusLabel6.Text = "Informe de conejos por jaula"
            ' Five columns are created. The first holds either the cage header or, on rabbit rows,
            ' the value of the rabbit grid's column 7.
            DataGridView5.Columns.Clear()
            DataGridView5.Columns.Add("Columna", "               ")
            DataGridView5.Columns.Add("Columna2", "               ")
            DataGridView5.Columns.Add("Columna3", "               ")
            DataGridView5.Columns.Add("Columna4", "               ")
            DataGridView5.Columns.Add("Columna5", "               ")

            DataGridView5.Columns(0).HeaderText = "Jaula / Raza"
            DataGridView5.Columns(1).HeaderText = "Conejo"
            DataGridView5.Columns(2).HeaderText = "MicroChip"
            DataGridView5.Columns(3).HeaderText = "Tatoo"
            DataGridView5.Columns(4).HeaderText = "Sexo"
            DataGridView5.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            DataGridView5.Columns("Columna").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            DataGridView5.Columns("Columna2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna5").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna4").DefaultCellStyle.ForeColor = Color.Navy
            DataGridView5.Columns("Columna4").DefaultCellStyle.Font = New Font(Font.FontFamily, 9, FontStyle.Bold)
            DataGridView5.Columns("Columna5").DefaultCellStyle.Font = New Font(Font.FontFamily, 9, FontStyle.Bold)


            ' Widths are a quarter, a quarter, a fifth and a seventh of the grid width, and the
            ' Sexo column keeps its default width. A 700-pixel grid gives 175, 175, 140 and 100.
            DataGridView5.Columns(0).Width = DataGridView5.Width / 4
            DataGridView5.Columns(1).Width = DataGridView5.Width / 4
            DataGridView5.Columns(2).Width = DataGridView5.Width / 5
            DataGridView5.Columns(3).Width = DataGridView5.Width / 7

            ' The walk below uses the binding source's position. Sorting by Jaula makes rabbits of
            ' the same cage consecutive, and each cage header depends on that order.
            PajarosBindingSource.MoveFirst()
            ListBox1.Items.Clear()
            PajarosBindingSource.Sort = "Jaula ASC"
            PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(2)
            ' otro holds the cage of the last rabbit written. The starting value "0000" makes the
            ' first non-blank cage print a header. A cage whose value is "0000" matches from the
            ' start, so its rabbits are listed with no header.
            Dim otro As String = "0000"

            ' The first row is a Gold band across all five cells that opens the report.
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(4)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gold

            ' Each pass reads PajarosDataGridView.CurrentRow and then calls MoveNext at the
            ' bottom. The number of passes equals RowCount, so every rabbit is visited once.
            For i As Integer = 1 To PajarosDataGridView.RowCount
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(2)
                If PajarosDataGridView.CurrentCell.Value.ToString <> "" Then

                    ' This block handles a rabbit in the same cage as the previous one and must
                    ' run before the block that updates otro. Otherwise a rabbit that starts a new
                    ' cage would match the freshly set otro and be written twice.
                    If PajarosDataGridView.CurrentCell.Value = otro Then
                        DataGridView5.Rows.Add()
                        ' Every write moves CurrentCell onto the newly appended row. This keeps
                        ' the current row last, which the RowIndex + 1 addressing depends on.
                        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                        'JAULA
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(3)
                        ' This copies the rabbit grid's columns 3, 4, 5 and 6 into the Conejo,
                        ' MicroChip, Tatoo and Sexo columns. Column 7 goes into the first column.
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(4)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(5)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(6)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(4)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(7)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value

                    End If

                End If

                ' This block handles a new cage. It records the cage in otro, writes the cage's
                ' Gainsboro header row and then writes this rabbit's own data row beneath it.
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(2)
                If PajarosDataGridView.CurrentCell.Value.ToString <> "" Then
                    If Not PajarosDataGridView.CurrentCell.Value = otro Then
                        otro = PajarosDataGridView.CurrentCell.Value
                        DataGridView5.Rows.Add()
                        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)

                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                        DataGridView5.CurrentCell.Value = "Jaula: " + otro
                        DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
                        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(4)
                        DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

                        ' The data row uses the same column mapping as the same-cage branch above.
                        DataGridView5.Rows.Add()
                        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(3)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(4)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(5)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(6)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(4)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                        PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(7)
                        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                        DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                    End If
                End If
                ' The current cell is moved back to column 2 before MoveNext, so the next pass
                ' starts from the cage column of the next rabbit.
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(2)
                PajarosBindingSource.MoveNext()
            Next

            ' After all caged rabbits, a Gainsboro header opens the section for rabbits whose cage
            ' cell is blank.
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Value = "Sin jaula asignada: "
            DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
            DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(4)
            DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

            ' The position goes back to the first row for a second full pass. This pass keeps only
            ' the rabbits that the first pass skipped because their cage was blank.
            PajarosBindingSource.MoveFirst()


            ' Each pass reads the grid's current row, not fila, and MoveNext advances it. The
            ' passes and the rows therefore stay in step.
            For Each fila As DataGridViewRow In PajarosDataGridView.Rows
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(2)
                ' A DBNull cage gives "" from ToString, so a null cage and an empty cage both land
                ' in this section.
                If PajarosDataGridView.CurrentCell.Value.ToString = "" Then
                    DataGridView5.Rows.Add()
                    DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                    'JAULA
                    PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(3)
                    DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                    DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                    PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(4)
                    DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                    DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                    PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(5)
                    DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
                    DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                    PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(6)
                    DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(4)
                    DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                    PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(7)
                    DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                    DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value

                End If
                PajarosBindingSource.MoveNext()
            Next

            ' This pass colors the Sexo column of every report row: M green, H Peru and I
            ' MediumOrchid. M and H use the same colors as the summary report. The DBNull check
            ' comes before each comparison because late-bound '=' is not defined between DBNull
            ' and String.
            For Each fila As DataGridViewRow In DataGridView5.Rows
                If fila.Cells(4).Value IsNot DBNull.Value Then
                    If fila.Cells(4).Value = "M" Then
                        fila.Cells(4).Style.ForeColor = Color.Green
                    End If
                End If
                If fila.Cells(4).Value IsNot DBNull.Value Then
                    If fila.Cells(4).Value = "H" Then
                        fila.Cells(4).Style.ForeColor = Color.Peru
                    End If
                End If
                If fila.Cells(4).Value IsNot DBNull.Value Then
                    If fila.Cells(4).Value = "I" Then
                        fila.Cells(4).Style.ForeColor = Color.MediumOrchid
                    End If
                End If
            Next

            Cursor = Cursors.Hand

            ' A final empty row is appended and selected, as the summary report also does.
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        Catch ex As Exception
            ' The description and the error number are joined with no separator. A description "X"
            ' with number 5 shows as "X5". The cursor is reset because the wait cursor was set
            ' before the failure.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Cursor = Cursors.Hand
            Err.Clear()
        End Try

    End Sub
End Class
