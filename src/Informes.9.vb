' Builds two reports on the Informes form from data bound to its grids. The season report reloads
' the typed data set tables, then walks the season, pair, litter and young grids in nested loops,
' moving each parent grid's current cell so the child grid shows that parent's rows. It sums
' litters, young and sexes per season into DataGridView5 and adds one point per season to a spline
' chart series. The sex report filters the rabbit binding source first by 'M' and then by 'H',
' copying four columns of each filtered row into DataGridView5 with a heading row and a total row
' per sex. Each report clears and re-adds DataGridView5's columns before writing its report rows,
' and MouseMove handlers put a short description of each report button into etiqueinfo.
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Season report. The counts come from the bound grids rather than from queries, so they depend
    ''' on the current cell of each parent grid deciding which rows its child grid shows while the
    ''' loops below run.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click

        'informe temporadas con parejas en grafica
        'rellenamos las tablas necesarias del aviCDatosDataSet

        Me.CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
        Me.PuestasTableAdapter.Fill(Me.AviCDatosDataSet.Puestas)
        Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)
        Me.TemporadaTableAdapter.Fill(Me.AviCDatosDataSet.temporada)
        'damos nombre al tabcontrol de grafico
        TabControl1.TabPages(1).Text = " Gráfico entre temporada y parejas"
        etiqueinfo.Text = "Informe textual de temporadas de cría, grafico temporadas y parejas"
        ToolStripStatusLabel6.Text = "Temporadas"

        ' With no season rows the method leaves before touching DataGridView5 or the chart, so the
        ' previous report stays on screen.
        If TemporadaDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        ' Clearing the columns also drops the previous report's rows. The seven columns get empty
        ' names and are addressed only by index, so their order here is the order every Rows.Add
        ' call below must follow.
        DataGridView5.Columns.Clear()
        DataGridView5.Columns.Add("", "Parejas")
        DataGridView5.Columns.Add("", "Camadas")
        DataGridView5.Columns.Add("", "Fecha")
        DataGridView5.Columns.Add("", "Crías")
        DataGridView5.Columns.Add("", "M")
        DataGridView5.Columns.Add("", "H")
        DataGridView5.Columns.Add("", "I")


        'ponemos cabeceras a las columnas
        DataGridView5.Columns(0).ToolTipText = "Parejas"
        DataGridView5.Columns(1).ToolTipText = "Camadas"
        DataGridView5.Columns(2).ToolTipText = "Fecha"
        DataGridView5.Columns(3).ToolTipText = "Total crías"
        DataGridView5.Columns(4).ToolTipText = "Machos"
        DataGridView5.Columns(5).ToolTipText = "Hembras"
        DataGridView5.Columns(6).ToolTipText = "Indeterminados"


        'damos alineacion a las columnas de camadas, fecha y crias NO parejas
        DataGridView5.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView5.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' Male, female and indeterminate counts are told apart by colour and bold type as well as
        ' by the one-letter header.
        DataGridView5.Columns(4).DefaultCellStyle.ForeColor = Drawing.Color.Green
        DataGridView5.Columns(5).DefaultCellStyle.ForeColor = Drawing.Color.Peru
        DataGridView5.Columns(6).DefaultCellStyle.ForeColor = Drawing.Color.MediumOrchid

        DataGridView5.Columns(4).DefaultCellStyle.Font = New System.Drawing.Font(Me.Font.FontFamily, 9, Drawing.FontStyle.Bold)
        DataGridView5.Columns(5).DefaultCellStyle.Font = New System.Drawing.Font(Me.Font.FontFamily, 9, Drawing.FontStyle.Bold)
        DataGridView5.Columns(6).DefaultCellStyle.Font = New System.Drawing.Font(Me.Font.FontFamily, 9, Drawing.FontStyle.Bold)

        'intercambio columnas
        DataGridView5.Columns(0).DisplayIndex = 0
        DataGridView5.Columns(1).DisplayIndex = 1
        DataGridView5.Columns(2).DisplayIndex = 2
        DataGridView5.Columns(3).DisplayIndex = 3
        DataGridView5.Columns(4).DisplayIndex = 4
        DataGridView5.Columns(5).DisplayIndex = 5
        DataGridView5.Columns(6).DisplayIndex = 6

        ' Widths are fractions of the grid width rounded to whole pixels. At 910 pixels the
        ' columns get 130, 182, 114 (113.75 rounded) and 70 for each of the last four, which is
        ' 706 pixels or about 78% of the width.
        DataGridView5.Columns(0).Width = DataGridView5.Width / 7
        DataGridView5.Columns(1).Width = DataGridView5.Width / 5
        DataGridView5.Columns(2).Width = DataGridView5.Width / 8
        DataGridView5.Columns(3).Width = DataGridView5.Width / 13
        DataGridView5.Columns(4).Width = DataGridView5.Width / 13
        DataGridView5.Columns(5).Width = DataGridView5.Width / 13
        DataGridView5.Columns(6).Width = DataGridView5.Width / 13

        DataGridView5.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        'damos estilo al control grafico
        'guardamos el estilo de la grafica
        Dim brawingstyle As String
        Dim PieColor As String
        With Chart1
            ' A throwaway column series is created only so its DrawingStyle and PieDrawingStyle
            ' custom properties can be read. After Series.Clear those values are copied onto the
            ' new spline series, which then sits at Series(0).
            .Series.Add(0)
            .Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
        End With
        brawingstyle = Chart1.Series(0)("DrawingStyle")
        PieColor = Chart1.Series(0)("PieDrawingStyle")
        Chart1.Series.Clear()
        With Chart1
            .Series.Add("Parejas")
            .Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Spline
        End With
        Chart1.Series(0)("DrawingStyle") = brawingstyle
        Chart1.Series(0)("PieDrawingStyle") = PieColor
        ' The series is addressed by the name 'Parejas' from here on, including when points are
        ' added, so this name must match the one given to Add.
        Chart1.Series("Parejas").BorderWidth = 2
        Chart1.Series("Parejas").IsValueShownAsLabel = True
        Chart1.Series("Parejas").IsVisibleInLegend = True
        ' An interval of 1 gives every season point its own label on the X axis.
        Chart1.ChartAreas(0).AxisX.Interval = 1


        ' Second empty-season check. On this path it also clears the output rows and restores the
        ' default cursor before leaving.
        If TemporadaDataGridView.RowCount = 0 Then
            DataGridView5.Rows.Clear()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' On Error Resume Next stays in force for the rest of the method, so any later run-time
        ' error moves on to the next statement. This includes the RowIndex + 1 steps below, which
        ' reach one row past the end on the final pass.
        On Error Resume Next
        ' Filters and sorts are removed so that the grids list every row before the loops walk
        ' them.
        TemporadaBindingSource.RemoveFilter()
        On Error Resume Next
        PuestasBindingSource.RemoveFilter()
        ParejasBindingSource.RemoveFilter()
        On Error Resume Next
        ParejasBindingSource.RemoveSort()
        On Error Resume Next
        CriasBindingSource.RemoveFilter()
        On Error Resume Next
        CriasBindingSource.RemoveSort()


        ' The total* variables are declared as String but take numbers. Each addition converts the
        ' string to a number and stores the sum back as a string, which compiles only with Option
        ' Strict off.
        Dim totalparejas As String
        Dim totalcamadas As String
        Dim totalcriasgeneral As String
        Dim totalmachosgeneral As String
        Dim totalhembrasgeneral As String
        Dim totalindetgeneral As String
        ' camadas, totalcrias, contmachos, conthembras and contindet are per-season totals.
        ' contcrias and the contcam* counters are per-pair sums, and contmachosMA, conthembrasHE
        ' and contindeterminados are per-litter counts.
        Dim totalcrias, camadas As Single
        Me.Cursor = Cursors.WaitCursor
        Dim even As Boolean
        Dim contcrias, contmachos, conthembras, contindet As Single
        Dim contmachosMA As Single
        Dim conthembrasHE As Single
        Dim contcamMA As Single
        Dim contcamHE As Single
        Dim contcamIN As Single
        Dim contindeterminados As Single
        camadas = 0
        totalcrias = 0
        totalparejas = 0
        totalcamadas = 0
        totalcriasgeneral = 0
        totalmachosgeneral = 0
        totalhembrasgeneral = 0
        totalindetgeneral = 0

        ' Scroll bars on the pair and litter grids are hidden while their current cells are
        ' stepped row by row, and shown again after the loops.
        ParejasDataGridView.ScrollBars = ScrollBars.None
        PuestasDataGridView.ScrollBars = ScrollBars.None


        DataGridView5.Rows.Clear()

        'seteo para buscar los datos de la camada
        Me.TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Rows(0).Cells(0)
        For Each Row As DataGridViewRow In TemporadaDataGridView.Rows
            ' The progress bar is reset for every season, with one step for each pair.
            Me.contarprogre.Visible = True
            Me.contarprogre.Value = 0
            Me.contarprogre.Minimum = 0
            Me.contarprogre.Maximum = ParejasDataGridView.RowCount

            ' even flips once per season and picks the background of that season's two rows, so
            ' consecutive seasons alternate between Azure and FloralWhite.
            If even = False Then
                even = True
            Else
                even = False
            End If


            'iniciamos busqueda de puestas de la pareja
            Me.ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(0).Cells(0)
            For Each Row2 As DataGridViewRow In ParejasDataGridView.Rows
                Me.PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(0).Cells(0)

                For Each Row3 As DataGridViewRow In Me.PuestasDataGridView.Rows
                    ' Every litter row counts as one litter, whether or not it has young.
                    camadas = camadas + 1

                    'sumamos el total de crias el las camadas del criadero
                    If Row3.Cells(3).Value IsNot Convert.DBNull Then
                        totalcrias = totalcrias + Row3.Cells(3).Value.ToString
                        contcrias = contcrias + Row3.Cells(3).Value.ToString
                    End If

                    DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)

                    'buscamos crias de la puesta de la pareja
                    For Each Row4 As DataGridViewRow In Me.CriasDataGridView.Rows
                        'cojemos la cantidad de machos
                        If Row4.Cells(8).Value.ToString = "M" Then
                            contmachos = contmachos + 1
                            contmachosMA = contmachosMA + 1
                        End If
                        'cojemos la cantidad de hembras
                        If Row4.Cells(8).Value.ToString = "H" Then
                            conthembras = conthembras + 1
                            conthembrasHE = conthembrasHE + 1
                        End If
                        'cojemos la cantidad de indeterminados
                        If Row4.Cells(8).Value.ToString = "I" Or Row4.Cells(8).Value.ToString = "" Then
                            contindet = contindet + 1
                            contindeterminados = contindeterminados + 1
                        End If

                    Next
                    'guardamos datos de la puesta para llevar la cuenta
                    contcamMA = contcamMA + contmachosMA
                    contcamHE = contcamHE + conthembrasHE
                    contcamIN = contcamIN + contindeterminados

                    contmachosMA = 0
                    conthembrasHE = 0
                    contindeterminados = 0


                    On Error Resume Next
                    ' Steps the litter grid to its next row. On the last litter the index is past
                    ' the end and the error is skipped.
                    PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(PuestasDataGridView.CurrentCell.RowIndex + 1).Cells(0)
                Next

                ' Per-pair sums are cleared before the next pair is read.
                contcrias = 0
                contcamMA = 0
                contcamHE = 0
                contcamIN = 0

                On Error Resume Next
                ' Back to the first litter before the next pair, so the young follow the new pair's litters.
                PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(0).Cells(0)
                ' Moving to the next pair changes the litter rows seen on the next pass. Progress
                ' grows by one for each pair.
                ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(ParejasDataGridView.CurrentCell.RowIndex + 1).Cells(0)
                Me.contarprogre.Value = Me.contarprogre.Value + 1
            Next

            'rango de inicio fecha y fin
            DataGridView5.Rows.Add("Temporada: ", Row.Cells(0).Value)
            ' Steps the output grid's current cell down, so the styling below applies to the row
            ' just added.
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
            DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Drawing.Color.Blue
            DataGridView5.CurrentRow.DefaultCellStyle.Font = New System.Drawing.Font(Me.Font.FontFamily, 9, Drawing.FontStyle.Regular)

            If even = False Then
                DataGridView5.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.Azure
            Else
                DataGridView5.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.FloralWhite
            End If

            ' Values follow the column order: pairs, litters, blank date, young, M, H, I. Example:
            ' 2 pairs whose 3 litters hold 5, 4 and 0 young, sexed 4 M, 3 H and 2 unrecorded, give
            ' 'Parejas:2', 3, '', 9, 4, 3, 2. The young total comes from the litter cells and the
            ' sex counts from the young rows, so the two are counted independently.
            DataGridView5.Rows.Add("Parejas:" & ParejasDataGridView.RowCount, camadas, "", totalcrias, contmachos, conthembras, contindet)

            'añadimos serie a la grafica de parejas
            Chart1.Series("Parejas").Points.Add(camadas).AxisLabel = (TemporadaDataGridView.CurrentRow.Cells(0).Value)
            totalparejas = totalparejas + ParejasDataGridView.RowCount
            totalcamadas = totalcamadas + camadas
            totalcriasgeneral = totalcriasgeneral + totalcrias
            totalmachosgeneral = totalmachosgeneral + contmachos
            totalhembrasgeneral = totalhembrasgeneral + conthembras
            totalindetgeneral = totalindetgeneral + contindet

            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
            DataGridView5.CurrentRow.DefaultCellStyle.Font = New System.Drawing.Font(Me.Font.FontFamily, 9, Drawing.FontStyle.Regular)
            DataGridView5.CurrentRow.DefaultCellStyle.ForeColor = Drawing.Color.Black

            If even = False Then
                DataGridView5.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.Azure
            Else
                DataGridView5.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.FloralWhite
            End If

            ' Per-season totals are cleared only after the row and the chart point have been
            ' written.
            camadas = 0
            totalcrias = 0
            contmachos = 0
            conthembras = 0
            contindet = 0

            ' Advances to the next season. On the last season the index is past the end and the
            ' error is skipped.
            Me.TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Rows(TemporadaDataGridView.CurrentCell.RowIndex + 1).Cells(0)
            contarprogre.Value = contarprogre.Value + 1
        Next
        ' Puts the output grid's current cell back on the top row once all seasons are written.
        DataGridView5.CurrentCell = DataGridView5(0, 0)


        ParejasDataGridView.ScrollBars = ScrollBars.Vertical
        PuestasDataGridView.ScrollBars = ScrollBars.Vertical

        ' The sound plays only when the checkbox on Form1 is ticked, and any failure to play it is
        ' skipped.
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

        On Error Resume Next
        ' The loop leaves the current cell on the last season, so the season index saved under
        ' 'posiciontemporada' in the MyApp/FormSettings registry section is selected again. If no
        ' usable index is stored, the error is skipped and the selection stays where the loop left
        ' it.
        Me.TemporadaDataGridView.Rows(GetSetting("MyApp", "FormSettings", "posiciontemporada", "")).Selected = True
        On Error Resume Next
        Me.TemporadaDataGridView.CurrentCell = TemporadaDataGridView.Rows(GetSetting("MyApp", "FormSettings", "posiciontemporada", "")).Cells(0)
        ' Hand is the cursor this form sets when a report finishes.
        Me.Cursor = Cursors.Hand
        Me.contarprogre.Visible = False

    End Sub

    ''' <summary>
    ''' Hover hint for the general report button. The other MouseMove handlers below do the same for
    ''' their buttons.
    ''' </summary>
    Private Sub ToolStripButton1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton1.MouseMove
        etiqueinfo.Text = "Informe textual y gráfico del criadero de forma general  "
    End Sub


    ''' <summary>
    ''' Sex report. It lists males and then females, each under a grey heading row and followed by a
    ''' total row. The listing is driven by filtering PajarosBindingSource, so PajarosDataGridView
    ''' shows one sex at a time.
    ''' </summary>
    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        ' The sound is played before the Try block, so the Catch below does not cover this call.
        If Form1.ActivaSonido.Checked = True Then
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        Try
            PajarosBindingSource.RemoveFilter()
            PajarosBindingSource.RemoveSort()

            ' This test runs after the filter is removed, so it counts all rabbits. The message
            ' row goes into whatever columns the grid already has, or into one added here when it
            ' has none, since they are rebuilt only further down.
            If PajarosDataGridView.RowCount = 0 Then
                If DataGridView5.ColumnCount = 0 Then DataGridView5.Columns.Add("Columna", "               ")
                Dim filaMensaje As Integer = DataGridView5.Rows.Add()
                DataGridView5.CurrentCell = DataGridView5.Rows(filaMensaje).Cells(0)
                DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomCenter
                DataGridView5.CurrentCell.Style.ForeColor = Drawing.Color.Aqua
                DataGridView5.CurrentCell.Value = "No hay registros de conejos"
                Exit Sub
            End If
            ' Switches to the first tab, where the text report is shown.
            TabControl1.SelectedTab = TabPage1
            'damos nombre al tabcontrol de grafico
            TabControl1.TabPages(1).Text = " Informe gráfico"
            etiqueinfo.Text = "Informe solo textual de los conejos por sexo"
            ToolStripStatusLabel6.Text = "Informes de conejos por sexo"

            'quitamos la grafica
            Chart1.Series.Clear()
            Me.Cursor = Cursors.WaitCursor
            ToolStripStatusLabel6.Text = "Informe de conejos por sexo"
            'damos columnas estandar sin datos
            DataGridView5.Columns.Clear()
            ' The four columns are named and are referred to below both by index and by name, so
            ' the names and their order must stay in step.
            DataGridView5.Columns.Add("Columna", "               ")
            DataGridView5.Columns.Add("Columna2", "               ")
            DataGridView5.Columns.Add("Columna3", "               ")
            DataGridView5.Columns.Add("Columna4", "               ")

            'cambiamos los nombres
            DataGridView5.Columns(0).HeaderText = "Raza"
            DataGridView5.Columns(1).HeaderText = "Jaula"
            DataGridView5.Columns(2).HeaderText = "Conejo"
            DataGridView5.Columns(3).HeaderText = "Tatoo"

            'quitamos ordenacion de columnas
            DataGridView5.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView5.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable


            DataGridView5.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            DataGridView5.Columns("Columna2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView5.Columns("Columna4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            DataGridView5.Columns("Columna2").DefaultCellStyle.ForeColor = Drawing.Color.Maroon
            DataGridView5.Columns("Columna2").DefaultCellStyle.Font = New System.Drawing.Font(Me.Font.FontFamily, 9, Drawing.FontStyle.Bold)

            DataGridView5.Columns("Columna4").DefaultCellStyle.ForeColor = Drawing.Color.Navy
            DataGridView5.Columns("Columna4").DefaultCellStyle.Font = New System.Drawing.Font(Me.Font.FontFamily, 9, Drawing.FontStyle.Bold)


            'ponemos columnas con toda la anchura del datagrid y ordenadas
            DataGridView5.Columns(0).Width = DataGridView5.Width / 3
            DataGridView5.Columns(1).Width = DataGridView5.Width / 4
            DataGridView5.Columns(2).Width = DataGridView5.Width / 5

            ' The male heading row has all four cells in grey, with the bold word in the first
            ' cell.
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro
            DataGridView5.CurrentCell.Style.ForeColor = Drawing.Color.Green
            DataGridView5.CurrentCell.Value = "Machos"
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro
            DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Me.Font.FontFamily, 10, Drawing.FontStyle.Bold)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro

            ' The 'M' filter narrows PajarosDataGridView to males, and MoveFirst puts its current
            ' row on the first of them. The loop ignores its Row variable and follows the binding
            ' source's position, which MoveNext advances at the end of each pass.
            PajarosBindingSource.Filter = "Sexo='M'"
            PajarosBindingSource.MoveFirst()
            For Each Row As DataGridViewRow In PajarosDataGridView.Rows
                DataGridView5.Rows.Add()
                ' Each new output row is reached by moving one row down from the current cell.
                DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                ' Source columns 2, 3, 5 and 7 go to output columns 1, 2, 3 and 0, shown under
                ' Jaula, Conejo, Tatoo and Raza. Each source value is read by first making that
                ' source cell current.
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(2)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(3)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(5)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
                DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(7)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                PajarosBindingSource.MoveNext()
            Next

            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.YellowGreen
            ' Under the male filter, RowCount is the number of males, so this total matches the
            ' rows just listed.
            DataGridView5.CurrentCell.Value = "Total machos:   " & PajarosDataGridView.RowCount

            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
            ' The female heading is built the same way as the male one, starting in column 0 of
            ' the new row.
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro
            DataGridView5.CurrentCell.Style.ForeColor = Drawing.Color.Peru
            DataGridView5.CurrentCell.Value = "Hembras"
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro
            DataGridView5.CurrentCell.Style.Font = New System.Drawing.Font(Me.Font.FontFamily, 10, Drawing.FontStyle.Bold)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.Gainsboro

            ' The male filter must be removed before the female one is set. The female filter
            ' is removed again once the female total is read.
            PajarosBindingSource.RemoveFilter()
            PajarosBindingSource.RemoveSort()
            PajarosBindingSource.Filter = "Sexo='H'"
            PajarosBindingSource.MoveFirst()
            ' This loop is the same copy as the male loop, now over the rows the 'H' filter
            ' leaves.
            For Each Row2 As DataGridViewRow In PajarosDataGridView.Rows
                DataGridView5.Rows.Add()
                DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(2)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
                DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(3)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
                DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(5)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
                DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                PajarosDataGridView.CurrentCell = PajarosDataGridView.CurrentRow.Cells(7)
                DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
                DataGridView5.CurrentCell.Value = PajarosDataGridView.CurrentCell.Value
                PajarosBindingSource.MoveNext()
            Next

            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)
            DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
            DataGridView5.CurrentCell.Style.BackColor = Drawing.Color.YellowGreen
            DataGridView5.CurrentCell.Value = "Total hembras:   " & PajarosDataGridView.RowCount
            PajarosBindingSource.RemoveFilter()

            ' A trailing blank row ends the report and leaves the current cell on it.
            DataGridView5.Rows.Add()
            DataGridView5.CurrentCell = DataGridView5(0, DataGridView5.CurrentCell.RowIndex + 1)

            Me.Cursor = Cursors.Hand
        Catch ex As Exception
            ' Err is filled from the caught exception, so its description and number appear
            ' together in the message. After that the finish cursor is restored and Err is
            ' cleared.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "CuniCria Error . . .")
            Me.Cursor = Cursors.Hand
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton6.MouseMove
        etiqueinfo.Text = "Informe textual de las camadas, grafico entre parejas y camadas"
    End Sub

    Private Sub ToolStripButton7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton7.MouseMove
        etiqueinfo.Text = "Informe textual de temporadas de cría, grafico temporadas y parejas"
    End Sub


    Private Sub ToolStripButton13_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton13.MouseMove
        etiqueinfo.Text = "Informe solo textual de los conejos por sexo"
    End Sub

    Private Sub ToolStripButton12_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton12.MouseMove
        etiqueinfo.Text = "Informe solo textual de los conejos por jaula"
    End Sub

    Private Sub ToolStripButton14_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton14.MouseMove
        etiqueinfo.Text = "Informe solo textual de los conejos por estado"
    End Sub

End Class
