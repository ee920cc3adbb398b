' Builds a text report of the rabbit records in DataGridView5, grouped by state, when
' ToolStripButton14 is clicked. Each record is read from PajarosDataGridView by moving
' PajarosBindingSource and then reading that grid's current row, so the bound grid's position is
' the shared cursor for every step. The source is sorted by Estado descending and walked once,
' writing a heading row for each new state followed by its records. A second walk from the first
' record adds the records whose state is empty under a closing heading, then sex cells are
' coloured and any exception is shown in a message box.
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        ' Background mode returns at once, so the report is built while the sound plays.
        If Form1.ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
        Try
            ' Filter and sort are dropped first so the row count below covers every record rather
            ' than a filtered view.
            PajarosBindingSource.RemoveFilter()
            PajarosBindingSource.RemoveSort()
            '-----------Rutina para ver si hay datos en la tabla pajaros------------
            Dim k As Integer = PajarosDataGridView.RowCount
            ' With no records, the grid is cleared to a single column and only the message row is
            ' written, and the layout below is not rebuilt.
            If k = 0 Then
                ' The header text is only spaces, so the message in the single row is the only
                ' visible text.
                DataGridView5.Columns.Clear() : DataGridView5.Columns.Add("Columna", "               ")
                DataGridView5.Rows.Add()
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
                DataGridView5.CurrentCell.Style.ForeColor = Color.Aqua
                DataGridView5.CurrentCell.Value = "No hay registros de conejos"
                Exit Sub
            End If

            ' The wait cursor set here is replaced by a hand cursor at the end of the Try or in
            ' the Catch; the empty-table exit above leaves before any cursor change.
            TabControl1.SelectedTab = TabPage1
            TabControl1.TabPages(1).Text = " Informe gráfico"
            etiqueinfo.Text = "Informe solo textual de los conejos por estado"
            ToolStripStatusLabel6.Text = "Informes de los conejos por estado"
            Cursor = Cursors.WaitCursor
            ToolStripStatusLabel6.Text = "Informe de conejos por estado"

            ' Columns are cleared and rebuilt on every run, which discards a previous report or
            ' the single message column.
            DataGridView5.Columns.Clear() : DataGridView5.Columns.Add("Columna", "               ")
            DataGridView5.Columns.Add("Columna2", "               ")
            DataGridView5.Columns.Add("Columna3", "               ")
            DataGridView5.Columns.Add("Columna4", "               ")
            DataGridView5.Columns.Add("Columna5", "               ")
            DataGridView5.Columns(0).HeaderText = "Estado / Raza"
            DataGridView5.Columns(1).HeaderText = "Conejo"
            DataGridView5.Columns(2).HeaderText = "MicroChip"
            DataGridView5.Columns(3).HeaderText = "Tatoo"
            DataGridView5.Columns(4).HeaderText = "Sexo"

            ' Sorting is disabled because the row order carries the grouping; sorting by a column
            ' would separate headings from their records.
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
            ' Widths are fractions of the grid width, so a 700-pixel grid gives 175, 175, 140 and
            ' 100, and the Sexo column keeps its default width.
            DataGridView5.Columns(0).Width = CInt(DataGridView5.Width / 4)
            DataGridView5.Columns(1).Width = CInt(DataGridView5.Width / 4)
            DataGridView5.Columns(2).Width = CInt(DataGridView5.Width / 5)
            DataGridView5.Columns(3).Width = CInt(DataGridView5.Width / 7)

            ' MoveFirst runs before the sort is set; the current cell is then placed on column 8,
            ' which every later step reads as the state.
            PajarosBindingSource.MoveFirst()
            ListBox1.Items.Clear()
            PajarosBindingSource.Sort = "Estado DESC"
            PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(8)
            ' Starting value that the first non-empty state will differ from, so the first group
            ' gets its heading.
            Dim estadoActual As String = "0000"
            ' Gold band spanning all five columns, left empty, as the first row under the headers.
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

            Dim i As Integer = 0
            ' The counter only limits the walk to RowCount steps; the record read on each step is
            ' whichever row PajarosBindingSource has made current. Source cells 3 to 6 go to
            ' report columns 1 to 4, and source cell 7 goes to the first column.
            For i = 1 To PajarosDataGridView.RowCount
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(8)
                ' A null state becomes an empty string through ToString, so records without a
                ' state are skipped here and picked up by the second walk.
                If PajarosDataGridView.CurrentCell.Value.ToString <> "" AndAlso PajarosDataGridView.CurrentCell.Value = estadoActual Then
                    DataGridView5.Rows.Add()
                    ' Moves the current cell onto the row just added; every write that follows
                    ' targets DataGridView5.CurrentRow, so this step must come before them.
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
                    ' Cell 7 is written last into the first column, below the Estado / Raza
                    ' header, on the same row as the other four values.
                    DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                    DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                End If

                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(8)
                ' Checked after the equality test, which leaves estadoActual unchanged, so a
                ' record is written only once. With sorted states Venta, Venta, Cría: the first
                ' differs from the start value and gets a heading and a row, the second matches
                ' and gets a row, and the third differs and gets a new heading and a row.
                If PajarosDataGridView.CurrentCell.Value.ToString <> "" AndAlso Not (PajarosDataGridView.CurrentCell.Value = estadoActual) Then
                    estadoActual = PajarosDataGridView.CurrentCell.Value
                    DataGridView5.Rows.Add()
                    DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                    DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                    ' The heading row shows the state text in blue on a grey band across all five
                    ' cells.
                    DataGridView5.CurrentCell.Value = "Estado: " & estadoActual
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
                    ' The record that opened the group is written on its own row right below the
                    ' heading, with the same cell mapping as the equality branch.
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
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(8)
                ' Advancing the binding source also moves PajarosDataGridView's current row, which
                ' is what the next step reads.
                PajarosBindingSource.MoveNext()
            Next i

            ' The closing heading is added even when no record lacks a state.
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Value = "Sin estado asignado: "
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

            '-- Mete los sin estado
            PajarosBindingSource.MoveFirst()
            Dim row As DataGridViewRow
            ' The loop variable is not read; it only repeats the step once per grid row while the
            ' binding source position supplies the record.
            For Each row In PajarosDataGridView.Rows
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(8)
                ' Only records whose state text is empty or null are added in this pass, in the
                ' current descending state order.
                If PajarosDataGridView.CurrentCell.Value.ToString = "" Then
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
                PajarosBindingSource.MoveNext()
            Next

            Dim rowb As DataGridViewRow
            For Each rowb In DataGridView5.Rows
                If Not rowb.Cells(4).Value Is DBNull.Value Then
                    If rowb.Cells(4).Value = "M" Then rowb.Cells(4).Style.ForeColor = Color.Green
                End If
                If Not rowb.Cells(4).Value Is DBNull.Value Then
                    If rowb.Cells(4).Value = "H" Then rowb.Cells(4).Style.ForeColor = Color.Peru
                End If
                If Not rowb.Cells(4).Value Is DBNull.Value Then
                    If rowb.Cells(4).Value = "I" Then rowb.Cells(4).Style.ForeColor = Color.MediumOrchid
                End If
            Next
            Cursor = Cursors.Hand
            ' A trailing empty row is added and made current after the last record.
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        Catch ex As Exception
            ' Description and number are concatenated with no separator, then the cursor is reset
            ' so it does not stay as the wait cursor.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Cursor = Cursors.Hand : Err.Clear()
        End Try
    End Sub

End Class
