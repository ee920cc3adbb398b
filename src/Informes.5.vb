' Builds two text reports in DataGridView5 by walking the records shown in PajarosDataGridView one
' at a time. Each handler first clears PajarosBindingSource's filter and sort, then rebuilds
' DataGridView5 with five columns. It moves through the records with MoveFirst and MoveNext and
' reads each field by pointing PajarosDataGridView.CurrentCell at a fixed column index of
' CurrentRow. Output rows are appended with Rows.Add, and DataGridView5.CurrentCell is moved one
' row down onto each new row, so both grids' current positions are state that every step depends
' on. The first report groups records on source column 7 after sorting by Variedad; the second
' lists records with Estado 'Comprado', sorted by Año descending, and totals source column 9.
Option Explicit On
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the per-breed report: a gold top row, then for each distinct non-empty value in
    ''' source column 7 a grey "Raza:" heading followed by its records, then a "Sin raza asignada:"
    ''' section for records whose column 7 is empty. Any exception is caught at the end and shown in
    ''' a message box.
    ''' </summary>
    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        ' The sound plays only when the ActivaSonido option on Form1 is checked; Background mode
        ' returns at once, so building the report is not held up while it plays.
        If Form1.ActivaSonido.Checked = True Then
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        Try
            ' Filter and sort from an earlier report are cleared first, so the empty check below
            ' counts every record and not a leftover filtered subset.
            PajarosBindingSource.RemoveFilter()
            PajarosBindingSource.RemoveSort()
            ' With no records the grid is reduced to a single column holding a notice, and the
            ' handler stops before any of the report layout is built.
            If Me.PajarosDataGridView.RowCount = 0 Then
                Me.DataGridView5.Columns.Clear() : Me.DataGridView5.Columns.Add("Columna", "               ")
                Me.DataGridView5.Rows.Add()
                Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
                Me.DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
                Me.DataGridView5.CurrentCell.Style.ForeColor = Color.Aqua
                Me.DataGridView5.CurrentCell.Value = "No hay registros de conejos"
                Exit Sub
            End If
            ' The status label is set twice; the text assigned last is the one left on screen.
            Me.TabControl1.SelectedTab = TabPage1
            Me.TabControl1.TabPages(1).Text = " Informe gráfico"
            etiqueinfo.Text = "Informe solo textual de los conejos por razas"
            ToolStripStatusLabel6.Text = "Informes de los ´conejos por razas"
            Me.Cursor = Cursors.WaitCursor
            ToolStripStatusLabel6.Text = "Informe de los conejos por razas"

            ' Clearing the columns also discards every row from the previous report, so each click
            ' starts from an empty grid.
            Me.DataGridView5.Columns.Clear()
            DataGridView5.Columns.Add("Columna", "               ")
            DataGridView5.Columns.Add("Columna2", "               ")
            DataGridView5.Columns.Add("Columna3", "               ")
            DataGridView5.Columns.Add("Columna4", "               ")
            DataGridView5.Columns.Add("Columna5", "               ")
            DataGridView5.Columns.Item(0).HeaderText = "Raza / Jaula"
            DataGridView5.Columns.Item(1).HeaderText = "Conejo"
            DataGridView5.Columns.Item(2).HeaderText = "MicroChip"
            DataGridView5.Columns.Item(3).HeaderText = "Tatoo"
            DataGridView5.Columns.Item(4).HeaderText = "Sexo"
            DataGridView5.Columns.Item(0).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns.Item(1).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns.Item(2).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns.Item(3).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns.Item(4).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            DataGridView5.Columns("Columna2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna5").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna4").DefaultCellStyle.ForeColor = Color.Navy
            DataGridView5.Columns("Columna4").DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)
            DataGridView5.Columns("Columna5").DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

            ' Width divided by an integer gives a Double, which VB rounds when it is stored as an
            ' Integer width. With a grid 800 pixels wide the columns get 200, 200, 160 and 114
            ' (800/7 = 114.28); column 4 keeps its default width.
            DataGridView5.Columns.Item(0).Width = DataGridView5.Width / 4
            DataGridView5.Columns.Item(1).Width = DataGridView5.Width / 4
            DataGridView5.Columns.Item(2).Width = DataGridView5.Width / 5
            DataGridView5.Columns.Item(3).Width = DataGridView5.Width / 7
            ' The binding source is put back on its first record before sorting; the loop below
            ' reads every record through the grid's CurrentRow.
            PajarosBindingSource.MoveFirst()
            ListBox1.Items.Clear()
            Dim variedad As String

            ' Sorting brings records with the same column 7 value next to each other, which the
            ' group-change test in the loop depends on to emit one heading per group.
            PajarosBindingSource.Sort = "Variedad ASC"
            Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(7)


            ' The remembered group value starts as "0000", so the first non-empty value that
            ' differs from it triggers a heading row.
            variedad = "0000"
            ' This gold row is the first row of the report; the current cell ends on it, so the
            ' first RowIndex + 1 step in the loop lands on the next row added.
            DataGridView5.Rows.Add()
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(1)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(2)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gold
            ' The counter i is not used inside the loop; it only runs the body once per visible
            ' record, while MoveNext at the bottom advances the record being read.
            For i As Integer = 1 To Me.PajarosDataGridView.RowCount

                Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(7)
                ' ToString on a DBNull value gives an empty string, so database nulls count as
                ' empty here and such records are left for the final section.
                If Me.PajarosDataGridView.CurrentCell.Value.ToString <> "" Then
                    ' When the record matches the current group, only a detail row is written.
                    ' Example: sorted column 7 values A, A, B give rows "Raza: A", A-record,
                    ' A-record, "Raza: B", B-record.
                    If Me.PajarosDataGridView.CurrentCell.Value = variedad Then
                        Me.DataGridView5.Rows.Add()
                        ' Rows.Add appends the row; moving the current cell one row down from the
                        ' previous position puts CurrentRow on that new row before its cells are
                        ' filled.
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)
                        ' Source columns 2 to 6 are copied in order into output columns 0 to 4,
                        ' moving CurrentCell on both grids before each assignment because the
                        ' values are read and written through CurrentCell.
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(2)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(3)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(1)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(4)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(2)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(5)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(6)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                    End If
                End If
                ' The current cell is set back to column 7, because the copy above left it on
                ' column 6 and the group-change test reads column 7.
                Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(7)
                If Me.PajarosDataGridView.CurrentCell.Value.ToString <> "" Then
                    ' Both tests run on the same record but exclude each other: a matching record
                    ' was already written above, so this branch only fires when the value changes,
                    ' and it writes both the new heading and that record's detail row.
                    If Not (Me.PajarosDataGridView.CurrentCell.Value = variedad) Then
                        ' Remembering the new value means the following records of the same group
                        ' take the first branch and get only detail rows.
                        variedad = Me.PajarosDataGridView.CurrentCell.Value

                        DataGridView5.Rows.Add()
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)

                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
                        ' The heading row is shaded Gainsboro across all five cells so each group
                        ' stands out from its detail rows.
                        Me.DataGridView5.CurrentCell.Value = "Raza: " & variedad
                        Me.DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
                        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(1)
                        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(2)
                        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
                        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
                        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro


                        DataGridView5.Rows.Add()
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(2)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(3)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(1)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(4)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(2)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(5)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                        Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(6)
                        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
                        Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                    End If
                End If
                ' The current cell is set to column 7 before MoveNext, so the next pass starts
                ' with the current cell on the column the tests read.
                Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(7)
                PajarosBindingSource.MoveNext()

            Next
            ' The "Sin raza asignada:" heading is always added, even when no record has an empty
            ' column 7.
            DataGridView5.Rows.Add()
            Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)

            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
            Me.DataGridView5.CurrentCell.Value = "Sin raza asignada: "
            Me.DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(1)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(2)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
            Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro

            ' A second pass from the first record collects only the records whose column 7 is
            ' empty, so they appear after all grouped records.
            PajarosBindingSource.MoveFirst()
            ' The loop variable row is not read; the loop runs once per grid row and the record is
            ' taken from CurrentRow, which follows the MoveNext calls.
            For Each row As DataGridViewRow In PajarosDataGridView.Rows

                Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(7)
                ' This uses the same emptiness test as the first pass with the opposite result, so
                ' each record with a non-empty column 7 goes in the grouped part and each with an
                ' empty one goes here.
                If Me.PajarosDataGridView.CurrentCell.Value.ToString = "" Then

                    DataGridView5.Rows.Add()
                    Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)
                    Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(2)
                    Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
                    Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
                    Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(3)
                    Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(1)
                    Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value

                    Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(4)
                    Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(2)
                    Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value

                    Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(5)
                    Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
                    Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value

                    Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(6)
                    Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
                    Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value

                End If

                PajarosBindingSource.MoveNext()
            Next

            For Each row As DataGridViewRow In DataGridView5.Rows
                ' Cells copied from the source can hold DBNull, which is skipped before the text
                ' comparisons.
                If Not row.Cells(4).Value Is DBNull.Value Then
                    If row.Cells(4).Value = "M" Then

                        row.Cells(4).Style.ForeColor = Color.Green
                    End If
                    If row.Cells(4).Value = "H" Then

                        row.Cells(4).Style.ForeColor = Color.Peru
                    End If
                    If row.Cells(4).Value = "I" Then

                        row.Cells(4).Style.ForeColor = Color.MediumOrchid
                    End If
                End If

            Next

            ' A trailing empty row is added at the end and the current cell moved onto it, leaving
            ' a blank line below the last record.
            Me.Cursor = Cursors.Hand
            DataGridView5.Rows.Add()
            Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)

        Catch ex As Exception
            ' The message shows Err.Description followed directly by Err.Number. Rows already
            ' added stay in DataGridView5, and the binding source keeps the sort and position it
            ' had when the error occurred.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            ' Setting the cursor here as well keeps the wait cursor from staying on after a
            ' failure.
            Me.Cursor = Cursors.Hand
            Err.Clear()
        End Try
    End Sub



    ''' <summary>
    ''' Builds the purchased-rabbit report: a heading row, one row per record with Estado 'Comprado'
    ''' in descending Año order, and a final row with the sum of the amounts in source column 9.
    ''' Unlike the other handler, this one has no Try block.
    ''' </summary>
    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        If Form1.ActivaSonido.Checked = True Then
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        ' Clearing the filter and sort first means the empty check below sees all records,
        ' whatever report ran last.
        PajarosBindingSource.RemoveFilter()
        PajarosBindingSource.RemoveSort()
        ' With no records at all, the grid shows only the notice and the handler returns before
        ' the layout is built.
        If Me.PajarosDataGridView.RowCount = 0 Then
            Me.DataGridView5.Columns.Clear() : Me.DataGridView5.Columns.Add("Columna", "               ")
            Me.DataGridView5.Rows.Add()
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
            Me.DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
            Me.DataGridView5.CurrentCell.Style.ForeColor = Color.Aqua
            Me.DataGridView5.CurrentCell.Value = "No hay registros de conejos" : Exit Sub
        End If
        Me.TabControl1.SelectedTab = TabPage1
        Me.TabControl1.TabPages(1).Text = " Informe gráfico"
        etiqueinfo.Text = "Informe solo textual de los conejos comprados"
        ToolStripStatusLabel6.Text = "Informes de los conejos comprados"
        Me.Cursor = Cursors.WaitCursor
        ToolStripStatusLabel6.Text = "Informe de los conejos "

        Me.DataGridView5.Columns.Clear()
        DataGridView5.Columns.Add("Columna", "               ")
        DataGridView5.Columns.Add("Columna2", "               ")
        DataGridView5.Columns.Add("Columna3", "               ")
        DataGridView5.Columns.Add("Columna4", "               ")
        DataGridView5.Columns.Add("Columna5", "               ")
        DataGridView5.Columns.Item(0).HeaderText = "Raza"
        DataGridView5.Columns.Item(1).HeaderText = "Jaula"
        DataGridView5.Columns.Item(2).HeaderText = "Tatoo"
        DataGridView5.Columns.Item(3).HeaderText = "Sexo"
        DataGridView5.Columns.Item(4).HeaderText = "Importe"
        DataGridView5.Columns.Item(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns.Item(1).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns.Item(2).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns.Item(3).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns.Item(4).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns("Columna").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView5.Columns("Columna2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns("Columna3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns("Columna4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns("Columna5").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView5.Columns("Columna3").DefaultCellStyle.ForeColor = Color.Navy
        DataGridView5.Columns("Columna3").DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)
        DataGridView5.Columns("Columna4").DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        ' Widths are the grid width divided and rounded to whole pixels; for an 800-pixel grid
        ' that gives 267, 160, 133 and 80, with column 4 left at its default width.
        DataGridView5.Columns.Item(0).Width = DataGridView5.Width / 3
        DataGridView5.Columns.Item(1).Width = DataGridView5.Width / 5
        DataGridView5.Columns.Item(2).Width = DataGridView5.Width / 6
        DataGridView5.Columns.Item(3).Width = DataGridView5.Width / 10

        ' The filter narrows the bound grid, so RowCount and the loop below see only records whose
        ' Estado is 'Comprado'.
        PajarosBindingSource.Filter = "Estado='Comprado'"
        ' When nothing matches, the filter is removed again before returning so the bound grid
        ' shows all records, and only the notice is written.
        If Me.PajarosDataGridView.RowCount = 0 Then
            PajarosBindingSource.RemoveFilter()
            Me.DataGridView5.Rows.Add()
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
            Me.DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
            Me.DataGridView5.CurrentCell.Style.ForeColor = Color.Aqua
            Me.DataGridView5.CurrentCell.Value = "Sin registrar ninguno como <Comprado>"
            Me.Cursor = Cursors.Hand
            Exit Sub
        End If

        ' The heading row is the first row of the report, and the current cell is left on it so
        ' the RowIndex + 1 steps in the loop move down from there.
        DataGridView5.Rows.Add()
        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
        Me.DataGridView5.CurrentCell.Value = "Conejos comprados"
        Me.DataGridView5.CurrentCell.Style.ForeColor = Color.Blue
        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(1)
        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(2)
        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
        Me.DataGridView5.CurrentCell.Style.BackColor = Color.Gainsboro
        ' The sort is applied on top of the filter, so the purchased records appear with the
        ' highest Año first; MoveFirst then starts reading from the top of that order.
        PajarosBindingSource.Sort = "Año Desc"
        PajarosBindingSource.MoveFirst()
        Dim Suma As Double = 0
        Dim row As DataGridViewRow
        ' The row variable only drives the loop count; each record's fields are read from
        ' CurrentRow, which moves with PajarosBindingSource.MoveNext at the end of each pass.
        For Each row In PajarosDataGridView.Rows

            DataGridView5.Rows.Add()
            Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)

            ' The output columns take source columns 7, 2, 5, 6 and 9 in that order, which differs
            ' from the per-breed report's mapping.
            Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(7)
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(0)
            Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value

            Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(2)
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(1)
            Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value

            Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(5)
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(2)
            Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value

            Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(6)
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
            Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value

            Me.PajarosDataGridView.CurrentCell = Me.PajarosDataGridView.CurrentRow.Cells(9)
            Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
            ' The amount is copied as it stands; the numeric format set after the loop applies to
            ' it only if the copied value is numeric.
            Me.DataGridView5.CurrentCell.Value = Me.PajarosDataGridView.CurrentCell.Value
            ' Empty or null amounts are left out of the total. Late binding turns the cell value
            ' into a number for the addition: amounts 12.5, empty and 30 give a Suma of 42.5.
            If Me.PajarosDataGridView.CurrentCell.Value.ToString <> "" Then
                Suma = Suma + Me.PajarosDataGridView.CurrentCell.Value
            End If

            PajarosBindingSource.MoveNext()
        Next
        ' The filter is removed once every purchased record has been read, so the bound grid shows
        ' all records again; the Año sort stays until the next report clears it.
        PajarosBindingSource.RemoveFilter()
        DataGridView5.Rows.Add()
        Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)
        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(3)
        ' The total sits in the last two columns of a new row, with the label under Sexo and the
        ' value under Importe.
        Me.DataGridView5.CurrentCell.Value = "Sum. Total: "
        Me.DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        Me.DataGridView5.CurrentCell = Me.DataGridView5.CurrentRow.Cells(4)
        Me.DataGridView5.CurrentCell.Value = Suma
        Me.DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        ' With the ActivaSonido counterpart UsuarFmoneda checked, amounts show two decimals
        ' followed by a space and the text of Form1.TextBox12, so 1234.5 with text X shows as
        ' "1,234.50 X"; otherwise "N2" shows two decimals with the group separators of the current
        ' culture.
        If Form1.UsuarFmoneda.Checked = True Then
            Me.DataGridView5.Columns.Item(4).DefaultCellStyle.Format = "#,#0.00 " & Form1.TextBox12.Text
        Else
            Me.DataGridView5.Columns.Item(4).DefaultCellStyle.Format = "N2"
        End If
        For Each row In DataGridView5.Rows

            If Not row.Cells(3).Value Is DBNull.Value Then
                If row.Cells(3).Value = "M" Then
                    row.Cells(3).Style.ForeColor = Color.Green
                End If
                If row.Cells(3).Value = "H" Then
                    row.Cells(3).Style.ForeColor = Color.Peru
                End If
                If row.Cells(3).Value = "I" Then
                    row.Cells(3).Style.ForeColor = Color.MediumOrchid
                End If
            End If

        Next
        ' The cursor is restored and a blank trailing row added below the total, with the current
        ' cell moved onto it.
        Me.Cursor = Cursors.Hand
        DataGridView5.Rows.Add()
        Me.DataGridView5.CurrentCell = Me.DataGridView5.Item(0, Me.DataGridView5.CurrentCell.RowIndex + 1)
    End Sub

End Class
