' Builds a report form whose load step fills the dataset tables, rebinds three chained grids and
' sets up a chart with fixed sample points and saved colors. It also fills a totals grid with
' empty rows. The selected tab is written to the registry settings on close and read back on load,
' with the current index as the default. SumarSexos adds up three numeric columns of that grid and
' appends a bold green totals row.
Imports System.Data.SqlServerCe
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tab index stored here under the pestañainformes key is what Informes_Load restores.
    ''' </summary>
    Private Sub Informes_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        SaveSetting("MyApp", "FormSettings", "pestañainformes", TabControl1.SelectedIndex)

    End Sub
    ''' <summary>
    ''' Adds columns 1, 2 and 3 over every row with Val, so text cells count as 0 and rows "3" and
    ''' "4" give 7. It then appends a "Total:" row with the sums in the same columns.
    ''' </summary>
    Private Function SumarSexos() As Boolean

        Dim y As Integer
        Dim t As Boolean
        Dim xmale As Single
        Dim xfemale As Single
        Dim xtotales As Single
        y = DataGridView5.CurrentCell.ColumnIndex
        For Each row As DataGridViewRow In DataGridView5.Rows
            ' Resume Next makes a row that raises an error add nothing further, and the loop moves
            ' on to the next row.
            On Error Resume Next
            ' Skipping earlier totals rows keeps a second run from counting its own previous sums.
            If "Total:".Equals(row.Cells(0).Value) Then Continue For
            xtotales = xtotales + Val(row.Cells(1).Value)

            xmale = xmale + Val(row.Cells(2).Value)

            xfemale = xfemale + Val(row.Cells(3).Value)

        Next
        On Error GoTo 0

        DataGridView5.Rows.Add()
        ' The totals go into the row just added, at the bottom, wherever the current cell is.
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.Rows.Count - 1)


        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(0)
        DataGridView5.CurrentCell.Value = "Total:"

        ' Only the label cell is right-aligned, while the three sum cells keep their default
        ' alignment and are colored green.
        DataGridView5.CurrentCell.Style.Alignment = DataGridViewContentAlignment.BottomRight

        DataGridView5.CurrentCell.Style.Font = New Font(Me.Font.FontFamily, 10, FontStyle.Bold)

        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(1)
        DataGridView5.CurrentCell.Value = xtotales
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell.Style.Font = New Font(Me.Font.FontFamily, 10, FontStyle.Bold)

        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(2)
        DataGridView5.CurrentCell.Value = xmale
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell.Style.Font = New Font(Me.Font.FontFamily, 10, FontStyle.Bold)

        DataGridView5.CurrentCell = DataGridView5.CurrentRow.Cells(3)
        DataGridView5.CurrentCell.Value = xfemale
        DataGridView5.CurrentCell.Style.ForeColor = Color.Green
        DataGridView5.CurrentCell.Style.Font = New Font(Me.Font.FontFamily, 10, FontStyle.Bold)
        ' This leaves the current cell on a fresh empty row below the totals.
        DataGridView5.Rows.Add()
        DataGridView5.CurrentCell = DataGridView5.Item(0, DataGridView5.CurrentCell.RowIndex + 1)

        Return t
    End Function

    ''' <summary>
    ''' The tables are filled before the chained DataMembers are set, so the parent lists already
    ''' hold rows when the relations are applied.
    ''' </summary>
    Private Sub Informes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)


        Me.PuestasTableAdapter.Fill(Me.AviCDatosDataSet.Puestas)

        Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)

        Me.TemporadaTableAdapter.Fill(Me.AviCDatosDataSet.temporada)
        Me.GastosTableAdapter.Fill(Me.AviCDatosDataSet.Gastos)
        Me.VentasTableAdapter.Fill(Me.AviCDatosDataSet.Ventas)
        Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
        Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
        ' Mono drops these chained DataMembers when the designer sets them before any row exists, and
        ' it throws while a parent list is still empty; a grid binds its columns only once, so the
        ' three grids are bound again after the members are set on the filled tables.
        Try
            ' Any exception here is swallowed, and the grids below are rebound either way.
            ParejasBindingSource.DataMember = "temporada_Parejas" : PuestasBindingSource.DataMember = "Parejas_Puestas" : CriasBindingSource.DataMember = "Parejas_Crias"
        Catch ex As Exception
        End Try
        For Each g In {ParejasDataGridView, PuestasDataGridView, CriasDataGridView} : g.BindingContext = New BindingContext() : Next

        Chart1.Series.Clear()
        Chart1.Titles.Clear()
        Chart1.Series.Add("Gastos")

        Chart1.ChartAreas("ChartArea1").Area3DStyle.Enable3D = False
        Chart1.Series("Gastos").Item("DrawingStyle") = "Cylinder"

        Chart1.Series("Gastos").IsVisibleInLegend = False
        Chart1.Titles.Add("CuniCria")
        Chart1.Titles(0).Font = New Font("Times New Roman", 12, FontStyle.Bold)
        ' Each color comes from a stored ARGB integer, and the chart's current color is the
        ' default, so a missing key leaves the designer color unchanged.
        Chart1.ChartAreas(0).BackColor = System.Drawing.Color.FromArgb(GetSetting("MyApp", "FormSettings", "areacolor", Chart1.ChartAreas(0).BackColor.ToArgb))
        Chart1.BackColor = System.Drawing.Color.FromArgb(GetSetting("MyApp", "FormSettings", "basecolor", Chart1.BackColor.ToArgb))
        Chart1.BorderSkin.BackColor = System.Drawing.Color.FromArgb(GetSetting("MyApp", "FormSettings", "bordecolor", Chart1.BorderSkin.BackColor.ToArgb))
        Chart1.Titles(0).ForeColor = System.Drawing.Color.FromArgb(GetSetting("MyApp", "FormSettings", "titulocolor", Chart1.Titles(0).ForeColor.ToArgb))


        ' The series shows these five fixed values, 5 through 9, as gray cylinders with no legend
        ' entry.
        Chart1.Series(0).Points.Add(5)


        Chart1.Series(0).Points.Add(6)

        Chart1.Series(0).Points.Add(7)

        Chart1.Series(0).Points.Add(8)

        Chart1.Series(0).Points.Add(9)

        Chart1.Series(0).Palette = DataVisualization.Charting.ChartColorPalette.Grayscale


        Chart1.Series(0).Item("DrawingStyle") = "Cylinder"

        Dim rw As Integer

        rw = 1
        ' rw runs from 1 to 35 before the test fails at 36, so the totals grid starts with 35
        ' empty rows to type into.
        Do

            DataGridView5.Rows.Add()
            rw = rw + 1
        Loop Until rw > 35
        Me.TabControl1.SelectedIndex = GetSetting("MyApp", "FormSettings", "pestañainformes", TabControl1.SelectedIndex)
        ' The border style is read as a stored number and applied as the enum value, with the
        ' current style used when no value is saved.
        Me.DataGridView5.CellBorderStyle = GetSetting("MyApp", "FormSettings", "estiloinformeinf", DataGridView5.CellBorderStyle)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigator2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigator2.MouseMove
        ' The hand cursor is set on the whole form rather than on the navigator, and nothing in
        ' this code resets it.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub BindingNavigator2_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigator2.RefreshItems

    End Sub


End Class
