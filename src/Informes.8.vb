' Builds a textual litter report and a chart, and maintains the report grid afterwards. The
' toolbar handler walks every breeding pair, each pair's litters and each litter's young, writing
' a header row, one row per litter, a totals row and one chart point per pair, then overall
' summary rows. The walk works by moving the current cell of the pairs and litters grids, and the
' code depends on the detail grids then showing the rows that belong to the current pair and
' litter. Counters are kept at three levels (litter, pair, whole report) and each is reset at its
' own level. Other handlers restore the saved season selection when the form appears, cycle and
' save the report's cell border style, and delete a report row.
Option Strict Off
Option Explicit On
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    ' generar informe
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Reloads the pairs table so the report starts from stored data, then rebuilds the seven
        ' report columns from scratch on each run.
        ParejasTableAdapter.Fill(AviCDatosDataSet.Parejas)
        DataGridView5.Columns.Clear()
        Me.TabControl1.TabPages(1).Text = " Gráfica entre parejas y camadas"
        etiqueinfo.Text = "Informe textual de las camadas, grafico entre parejas y camadas"
        ToolStripStatusLabel6.Text = "Parejas y camadas"
        ' Columns are addressed by index from here on: 0 pair label, 1 litter, 2 date, 3 young, 4
        ' males, 5 females, 6 the X count. Every Rows.Add below passes its values in this order.
        DataGridView5.Columns.Add("", "Pareja")
        DataGridView5.Columns.Add("", "Camada")
        DataGridView5.Columns.Add("", "Fecha")
        DataGridView5.Columns.Add("", "Crías")
        DataGridView5.Columns.Add("", "M")
        DataGridView5.Columns.Add("", "H")
        DataGridView5.Columns.Add("", "X")
        DataGridView5.Columns(0).ToolTipText = "Parejas"
        DataGridView5.Columns(1).ToolTipText = "Raza y camadas"
        DataGridView5.Columns(2).ToolTipText = "Fecha"
        DataGridView5.Columns(3).ToolTipText = "Total crías"
        DataGridView5.Columns(4).ToolTipText = "Machos"
        DataGridView5.Columns(5).ToolTipText = "Hembras"
        DataGridView5.Columns(6).ToolTipText = "Muertos"
        DataGridView5.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' Sorting is disabled because the report's meaning depends on row order: a pair header,
        ' then its litters, then its totals row. Sorting would scatter these groups.
        DataGridView5.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView5.Columns(6).SortMode = DataGridViewColumnSortMode.NotSortable

        ' The three sex-count columns get their own bold colour so they stand out from the litter
        ' data.
        DataGridView5.Columns(4).DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.Columns(5).DefaultCellStyle.ForeColor = Color.Peru
        DataGridView5.Columns(6).DefaultCellStyle.ForeColor = Color.MediumOrchid
        DataGridView5.Columns(4).DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)
        DataGridView5.Columns(5).DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)
        DataGridView5.Columns(6).DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.Columns(0).DisplayIndex = 0
        DataGridView5.Columns(1).DisplayIndex = 1
        DataGridView5.Columns(2).DisplayIndex = 2
        DataGridView5.Columns(3).DisplayIndex = 3
        DataGridView5.Columns(4).DisplayIndex = 4
        DataGridView5.Columns(5).DisplayIndex = 5
        DataGridView5.Columns(6).DisplayIndex = 6

        ' Widths are fractions of the grid width, converted to whole pixels. For a 910-pixel grid
        ' this gives 130, 182, 114 and 70 for each of the last four columns, about 78% of the
        ' width in all.
        DataGridView5.Columns(0).Width = DataGridView5.Width / 7
        DataGridView5.Columns(1).Width = DataGridView5.Width / 5
        DataGridView5.Columns(2).Width = DataGridView5.Width / 8
        DataGridView5.Columns(3).Width = DataGridView5.Width / 13
        DataGridView5.Columns(4).Width = DataGridView5.Width / 13
        DataGridView5.Columns(5).Width = DataGridView5.Width / 13
        DataGridView5.Columns(6).Width = DataGridView5.Width / 13

        DataGridView5.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' seguir flips once per pair and chooses the background of that pair's litter rows, so
        ' neighbouring pairs alternate between two colours.
        Dim seguir As Boolean
        Dim totalcrias As Single
        Dim totalcriasmachos As Single
        Dim totalcriashembras As Single
        Dim totalcriasmuertas As Single
        Dim machos As Single
        Dim hembras As Single
        Dim muertas As Single
        Dim CriasGrafica As Single

        Dim DrawingS As String
        Dim PieDrawingS As String
        ' Variables ending in array hold grand totals across all pairs. The totalcrias group holds
        ' one pair's totals. machos, hembras and muertas count one litter only. The variables
        ' ending in original receive the grand totals for the summary rows.
        Dim totalcriasarray As Single
        Dim totalcriasmachosarray As String
        Dim totalcriashembrasarray As String
        Dim totalcriasmuertasarray As String
        Dim machosarray As Single
        Dim hembrasarray As Single
        Dim muertasarray As Single
        Dim totalesparejasoriginal As String
        Dim totalespuestasiginal As String
        Dim criasarrayoriginal As String
        Dim machosarrayoriginal As String
        Dim hembrasarrayoriginal As String
        Dim muertosoriginal As String
        ' With no pairs there is nothing to walk, so the report rows are emptied and the handler
        ' stops; the new columns stay in place.
        If ParejasDataGridView.RowCount = 0 Then
            DataGridView5.Rows.Clear()
            totalesparejasoriginal = 0
            totalespuestasiginal = 0
            criasarrayoriginal = 0
            machosarrayoriginal = 0
            hembrasarrayoriginal = 0
            muertosoriginal = 0
            totalcriasmachosarray = 0
            totalcriashembrasarray = 0
            totalcriasmuertasarray = 0
            Me.Cursor = Cursors.Default
            Return
        End If
        ' Once On Error Resume Next runs, it stays in force for the rest of the procedure. Any
        ' later failing statement, such as an index past the last row or a missing value, is
        ' skipped instead of stopping the report.
        On Error Resume Next
        ' Filters and sorts are removed so the grids walked below show all their rows in stored
        ' order.
        ParejasBindingSource.RemoveFilter()
        On Error Resume Next
        ParejasBindingSource.RemoveSort()
        On Error Resume Next
        CriasBindingSource.RemoveFilter()
        On Error Resume Next
        CriasBindingSource.RemoveSort()
        Me.Cursor = Cursors.WaitCursor
        seguir = False

        CriasGrafica = 0
        totalcriasarray = 0
        machosarray = 0
        hembrasarray = 0
        muertasarray = 0
        muertas = 0
        machos = 0
        hembras = 0

        totalcrias = 0
        totalcriasmachos = 0
        totalcriashembras = 0
        totalcriasmuertas = 0

        ' The progress bar's maximum is the pair count, and it advances one step per pair.
        ContarProgre.Visible = True
        ContarProgre.Value = 0
        ContarProgre.Minimum = 0
        ContarProgre.Maximum = ParejasDataGridView.RowCount

        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
        ' The custom drawing-style properties of the existing first series are read before
        ' Series.Clear and copied onto the new spline series, so the chart keeps that look.
        DrawingS = Chart1.Series(0)("DrawingStyle")
        PieDrawingS = Chart1.Series(0)("PieDrawingStyle")
        Chart1.Series.Clear()
        Chart1.Series.Add("Camadas")
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Spline

        Chart1.Series(0)("DrawingStyle") = DrawingS
        Chart1.Series(0)("PieDrawingStyle") = PieDrawingS
        Chart1.Series("Camadas").BorderWidth = 2
        Chart1.Series("Camadas").IsValueShownAsLabel = True
        Chart1.Series("Camadas").IsVisibleInLegend = True
        ' An interval of 1 puts a label on every point, so each pair's name shows on the X axis.
        Chart1.ChartAreas(0).AxisX.Interval = 1
        For Each rowParejas As DataGridViewRow In ParejasDataGridView.Rows
            With DataGridView5.Rows
                ' Each pair starts with a header row holding the pair in the first column and the
                ' value of its third cell under Camada.
                .Add("Pareja: " + rowParejas.Cells(0).Value.ToString, rowParejas.Cells(2).Value.ToString)
                ' The code relies on the current cell stepping down exactly one row per added row.
                ' That keeps CurrentRow on the row just added, so the styling lines that follow
                ' apply to it.
                DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentCell.Style.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)
                If seguir = False Then
                    seguir = True
                Else
                    seguir = False
                End If
                DataGridView5.CurrentRow.DefaultCellStyle.BackColor = Color.Gainsboro
                DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Blue

                ' Makes the pair's first litter current before the litters are walked. If the pair
                ' has no litters this step fails and is skipped, and the inner loop runs zero
                ' times.
                PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(0).Cells(0)

                For Each rowPuestas As DataGridViewRow In PuestasDataGridView.Rows
                    ' The date cell is formatted as day/month/year. The values put in columns 4 to
                    ' 6 here are temporary, because the sex counts below overwrite them.
                    DataGridView5.Rows.Add("Camada: ", rowPuestas.Cells(0).Value.ToString, String.Format("{0:dd/MM/yyyy}", rowPuestas.Cells(1).Value), rowPuestas.Cells(3).Value.ToString, rowPuestas.Cells(4).Value.ToString, rowPuestas.Cells(5).Value.ToString, rowPuestas.Cells(6).Value.ToString)
                    CriasGrafica = CriasGrafica + 1
                    ' Empty young counts are skipped. Otherwise the cell text is converted
                    ' implicitly to Single (Option Strict is Off), so a value of 7 adds 7 to both
                    ' the pair total and the grand total.
                    If rowPuestas.Cells(3).Value IsNot DBNull.Value Then
                        totalcriasarray = totalcriasarray + (rowPuestas.Cells(3).Value.ToString)
                        totalcrias = totalcrias + (rowPuestas.Cells(3).Value.ToString)
                    End If
                    DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                    If seguir = False Then
                        DataGridView5.CurrentRow.DefaultCellStyle.BackColor = Color.Azure
                    Else
                        DataGridView5.CurrentRow.DefaultCellStyle.BackColor = Color.FloralWhite
                    End If
                    ' Counts the young shown for the current litter by the sex code in their ninth
                    ' cell. Codes other than M, H and X are not counted. For example, young coded
                    ' M, M, H, X give 2, 1 and 1.
                    For Each rowCrias As DataGridViewRow In CriasDataGridView.Rows
                        If rowCrias.Cells(8).Value.ToString = "M" Then
                            machosarray = machosarray + 1
                            machos = machos + 1
                        End If
                        If rowCrias.Cells(8).Value.ToString = "H" Then
                            hembrasarray = hembrasarray + 1
                            hembras = hembras + 1
                        End If
                        If rowCrias.Cells(8).Value.ToString = "X" Then
                            muertasarray = muertasarray + 1
                            muertas = muertas + 1
                        End If
                    Next

                    ' These counts replace the litter's own column values in the row just added,
                    ' and are also added to the pair's totals.
                    DataGridView5.CurrentRow.Cells(4).Value = machos
                    totalcriasmachos = totalcriasmachos + machos
                    DataGridView5.CurrentRow.Cells(5).Value = hembras
                    totalcriashembras = totalcriashembras + hembras
                    DataGridView5.CurrentRow.Cells(6).Value = muertas
                    totalcriasmuertas = totalcriasmuertas + muertas
                    ' The per-litter counters are reset so the next litter starts from zero.
                    machos = 0
                    hembras = 0
                    muertas = 0

                    On Error Resume Next
                    ' Moves to the next litter, so the young grid follows it on the next pass.
                    ' After the last litter the index is past the end; the step fails and is
                    ' skipped.
                    PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(PuestasDataGridView.CurrentCell.RowIndex + 1).Cells(0)
                Next

                ' Writes the pair's totals row, with the totals under the young and sex-count
                ' columns.
                .Add("", "", "Totales: ", totalcrias, totalcriasmachos, totalcriashembras, totalcriasmuertas)
                ' One chart point per pair, whose value is the pair's number of litter rows and
                ' whose label is taken from the current pair row. The label is right only while
                ' the walk keeps the current pair in step with rowParejas.
                Chart1.Series("Camadas").Points.Add(PuestasDataGridView.RowCount).AxisLabel = ParejasDataGridView.CurrentRow.Cells(0).Value
                DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                DataGridView5.CurrentRow.DefaultCellStyle.BackColor = Color.WhiteSmoke
                DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.MediumBlue
                DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

                ' Pair totals are reset here, while the grand totals keep growing.
                totalcrias = 0
                totalcriasmachos = 0
                totalcriashembras = 0
                totalcriasmuertas = 0

                On Error Resume Next
                ' On the last pair this step fails and is skipped, leaving the last pair current.
                ' Back to the first litter before the next pair, so the young follow the new pair's litters.
                PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(0).Cells(0)
                ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(ParejasDataGridView.CurrentCell.RowIndex + 1).Cells(0)
                ' The progress bar advances once per pair and reaches its maximum after the last
                ' pair.
                ContarProgre.Value = ContarProgre.Value + 1
            End With

        Next
        ' Grand totals are stored in string variables through implicit conversion and written as
        ' the summary rows below.
        totalesparejasoriginal = ParejasDataGridView.RowCount
        totalespuestasiginal = CriasGrafica
        criasarrayoriginal = totalcriasarray
        machosarrayoriginal = machosarray
        hembrasarrayoriginal = hembrasarray
        muertosoriginal = muertasarray
        ' Each summary row is added and then made current, so it can be styled green and bold like
        ' the others.
        DataGridView5.Rows.Add("Parejas :", totalesparejasoriginal)

        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.Rows.Add("Camadas :", totalespuestasiginal)

        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)


        DataGridView5.Rows.Add("Crías :", criasarrayoriginal)
        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.Rows.Add("Machos :", machosarrayoriginal)
        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.Rows.Add("Hembras :", hembrasarrayoriginal)

        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        DataGridView5.Rows.Add("Indet. :", muertosoriginal)
        DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
        DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Color.Green
        DataGridView5.CurrentRow.DefaultCellStyle.Font = New Font(Me.Font.FontFamily, 9, FontStyle.Bold)

        ' Puts the current cell back on the first row, so the report is shown from its top.
        DataGridView5.CurrentCell = DataGridView5(0, 0)
        ParejasDataGridView.ScrollBars = ScrollBars.Vertical
        PuestasDataGridView.ScrollBars = ScrollBars.Vertical
        ' A sound plays only when the main form's sound option is checked; if playback fails, the
        ' error is skipped.
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        ' The report is complete, so the wait cursor is replaced and the progress bar hidden.
        Me.Cursor = Cursors.Hand
        ContarProgre.Visible = False
    End Sub

    ''' <summary>
    ''' When the form appears, the season row saved under posiciontemporada is selected and made
    ''' current again, if there are seasons.
    ''' </summary>
    Private Sub Informes_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        If TemporadaDataGridView.RowCount = 0 Then
            Return
        End If
        On Error Resume Next
        ' If the stored value is not a valid row index, the conversion or indexing fails and the
        ' statement is skipped, leaving the default selection.
        TemporadaDataGridView.Rows(GetSetting("MyApp", "FormSettings", "posiciontemporada", "")).Selected = True
        On Error Resume Next
        TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Rows(GetSetting("MyApp", "FormSettings", "posiciontemporada", "")).Cells(0)
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Does nothing without report rows. Otherwise it switches to the first tab and moves the
    ''' report grid to its next cell border style.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        If DataGridView5.RowCount = 0 Then
            Return
        End If
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath + "\Resource\Operadores.wav", AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
        Me.TabControl1.SelectedTab = TabPage1
        Try
            ' The style cycles None, Single, SingleHorizontal, SingleVertical, then back to None.
            ' Any other style matches no branch and stays as it is. Each change is saved as an
            ' integer under estiloinformeinf so it can be restored.
            If DataGridView5.CellBorderStyle = DataGridViewCellBorderStyle.None Then
                DataGridView5.CellBorderStyle = DataGridViewCellBorderStyle.Single
                Me.DataGridView5.CellBorderStyle = Me.DataGridView5.CellBorderStyle
                SaveSetting("MyApp", "FormSettings", "estiloinformeinf", CType(Me.DataGridView5.CellBorderStyle, Integer))
            ElseIf DataGridView5.CellBorderStyle = DataGridViewCellBorderStyle.Single Then
                DataGridView5.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
                Me.DataGridView5.CellBorderStyle = Me.DataGridView5.CellBorderStyle
                SaveSetting("MyApp", "FormSettings", "estiloinformeinf", CType(Me.DataGridView5.CellBorderStyle, Integer))
            ElseIf DataGridView5.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal Then
                DataGridView5.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical
                Me.DataGridView5.CellBorderStyle = Me.DataGridView5.CellBorderStyle
                SaveSetting("MyApp", "FormSettings", "estiloinformeinf", CType(Me.DataGridView5.CellBorderStyle, Integer))
            ElseIf DataGridView5.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical Then
                DataGridView5.CellBorderStyle = DataGridViewCellBorderStyle.None
                Me.DataGridView5.CellBorderStyle = Me.DataGridView5.CellBorderStyle
                SaveSetting("MyApp", "FormSettings", "estiloinformeinf", CType(Me.DataGridView5.CellBorderStyle, Integer))
            End If
        Catch ex As Exception
            ' The message joins the error description and error number.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton18_Click(sender As System.Object, e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Removes the row under the current cell from the report grid only; the stored data is
    ''' untouched.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
        'Borrar...
        Try
            ' With no current row, or on the grid's new-row placeholder, Remove throws. The Catch
            ' then clears the error and the delete sound is not played.
            DataGridView5.Rows.Remove(DataGridView5.CurrentRow)
            If Form1.ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath + "\Resource\borrar.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


End Class
