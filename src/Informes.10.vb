' Builds the reports form's exporting and chart-styling actions on a partial form class. Report
' data in DataGridView5 is written out as a semicolon-separated file or as space-padded text, and
' each file is then opened with its associated program. Chart1 can be saved as an image, copied to
' the clipboard, printed, and restyled through menu handlers that change its colors, axis
' interval, 3D mode and series drawing. Color choices are stored with SaveSetting under the
' "MyApp"/"FormSettings" section. The series handlers act on at most the first three series and
' tolerate fewer.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton16.MouseMove
        ' The toolbar buttons' MouseMove handlers each put a one-line description of their report
        ' into etiqueinfo, which serves as a hover hint.
        etiqueinfo.Text = "Informe solo textual de los conejos por variedades"
    End Sub

    Private Sub ToolStripButton15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton15.MouseMove
        etiqueinfo.Text = "Informe solo textual de los conejos comprados"
    End Sub

    Private Sub ToolStripButton9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton9.MouseMove
        etiqueinfo.Text = "Informe textual y gráfico de ventas"
    End Sub
    Private Sub ToolStripButton8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton8.MouseMove
        etiqueinfo.Text = "Informe textual y gráfico de gastos"
    End Sub
    Private Sub ToolStripButton10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton10.MouseMove
        etiqueinfo.Text = "Informe textual y gráfico de relación entre ventas y gastos"
    End Sub
    Private Sub ParejasYHuevosToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        etiqueinfo.Text = "Informe grafico entre parejas y crías"
    End Sub


    Private Sub ToolStripButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton20.Click
        Exportar()
    End Sub
    ''' <summary>
    ''' Writes every cell of DataGridView5 to Centros.csv in the startup folder and opens the file.
    ''' Errors are shown in a message box, and the function returns True whether or not the export
    ''' succeeded.
    ''' </summary>
    Function Exportar()

        Try

            Dim SFILE As String
            Dim i, j As Object
            Dim nr, nc As Integer
            nr = DataGridView5.Rows.Count
            nc = DataGridView5.Columns.Count
            sFile = Application.StartupPath & "\Centros.csv"
            Dim s As String = ""
            ' File.OpenWrite does not truncate an existing file. Deleting it first keeps bytes
            ' from a longer earlier export from being left at the end.
            File.Delete(sFile)
            Dim fs As Stream = File.OpenWrite(sFile)
            ' Encoding.UTF8 makes the StreamWriter write a byte order mark before the header.
            Dim sw As New StreamWriter(fs, Encoding.UTF8)

            'Guardamos la cabecera
            For j = 0 To nc - 1
                ' Column names, not header texts, form the header. Each name is followed by ";",
                ' so columns A and B build "A;B;", and the Mid call below trims this to "A;B".
                s = s & DataGridView5.Columns.Item(j).Name & ";"
            Next
            'Escribimos la cabecera
            s = Mid(s, 1, s.ToString.Length - 1)
            sw.WriteLine(s)
            ' Setting s to Nothing resets it for the next line, because concatenating Nothing in
            ' VB treats it as an empty string.
            s = Nothing

            'Guardamos fila por columna
            For i = 0 To nr - 1
                For j = 0 To nc - 1
                    ' The cell values are joined with ";" in the grid's own column order. They are
                    ' written as they are, without quoting, so a value that holds ";" shifts the
                    ' columns that follow it.
                    s = s & DataGridView5.Item(j, i).Value & ";"
                Next
                s = Mid(s, 1, s.ToString.Length - 1)
                sw.WriteLine(s)
                s = Nothing
            Next
            sw.Close()
            ' Process.Start on a file path opens the file with the program associated with .csv.
            Diagnostics.Process.Start(SFILE)

        Catch ex As Exception
            ' The message joins the error description and the error number with no separator.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
        Return True
    End Function

    Private Sub ToolStripButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton21.Click
        Try
            ' Writes the grid as plain text to archivo.doc in the user's Documents folder,
            ' replacing any earlier file, and then opens it with the program associated with .doc.
            Dim ruta As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "archivo.doc")
            Using Sw As New StreamWriter(ruta)
                Dim sbltr As String = String.Empty
                With Me.DataGridView5
                    For Fila As Integer = 0 To .RowCount - 1
                        sbltr = String.Empty
                        For Columna As Integer = 0 To .Columns.Count - 1
                            ' Every value is followed by ten spaces, so a row of values 5 and 7
                            ' builds "5" + ten spaces + "7" + ten spaces.
                            sbltr &= .Item(Columna, Fila).Value & "          "
                        Next
                        ' Remove(Length - 1) drops only the final character, so each line keeps
                        ' nine trailing spaces.
                        Sw.WriteLine(sbltr.Remove(sbltr.Length - 1).ToString)
                    Next
                End With
            End Using
            Process.Start(ruta)
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton22.Click
        ' SelectedIndex is compared to the strings "0" and "1" through VB's implicit conversion.
        ' The button swaps between the first two tabs, and any other selected tab is left
        ' unchanged.
        If TabControl1.SelectedIndex = "0" Then
            TabControl1.SelectedTab = TabPage2
        ElseIf TabControl1.SelectedIndex = "1" Then
            TabControl1.SelectedTab = TabPage1
        End If

    End Sub
    Private Sub BindingNavigator1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigator1.MouseMove
        ' This sets the form's own Cursor, so the hand shape applies over the whole form, not just
        ' the navigator.
        Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    Private Sub BindingNavigator1_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigator1.RefreshItems

    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Guarda el grafico como imagen
        Try
            Dim Guardadialogo As New System.Windows.Forms.SaveFileDialog
            Guardadialogo.Filter = "Bitmap (*.bmp)|*.bmp|JPEG (*.jpg)|*.jpg|EMF (*.emf)|*.emf|PNG (*.png)|*.png|SVG (*.svg)|*.svg|GIF (*.gif)|*.gif|TIFF (*.tif)|*.tif"
            ' FilterIndex is 1-based, so 2 preselects the JPEG entry of the filter list.
            Guardadialogo.FilterIndex = 2
            ' The suggested file name is taken from the status label's current text.
            Guardadialogo.FileName = ToolStripStatusLabel6.Text
            Guardadialogo.RestoreDirectory = True
            If Guardadialogo.ShowDialog() = DialogResult.OK Then
                Dim gf As ChartImageFormat = ChartImageFormat.Bmp
                ' The checks run in order and only the matching one takes effect. An ending not
                ' listed stays BMP. The checks ignore case, so "GRAF.JPG" is saved as JPEG.
                If Guardadialogo.FileName.EndsWith("bmp", System.StringComparison.OrdinalIgnoreCase) Then gf = ChartImageFormat.Bmp
                If Guardadialogo.FileName.EndsWith("jpg", System.StringComparison.OrdinalIgnoreCase) Then gf = ChartImageFormat.Jpeg
                If Guardadialogo.FileName.EndsWith("emf", System.StringComparison.OrdinalIgnoreCase) Then gf = ChartImageFormat.Emf
                If Guardadialogo.FileName.EndsWith("gif", System.StringComparison.OrdinalIgnoreCase) Then gf = ChartImageFormat.Gif
                If Guardadialogo.FileName.EndsWith("png", System.StringComparison.OrdinalIgnoreCase) Then gf = ChartImageFormat.Png
                If Guardadialogo.FileName.EndsWith("tif", System.StringComparison.OrdinalIgnoreCase) Then gf = ChartImageFormat.Tiff
                ' SVG appears in the filter list but is refused here before anything is saved.
                If Guardadialogo.FileName.EndsWith("svg", System.StringComparison.OrdinalIgnoreCase) Then
                    MsgBox("No es valido el formato", MsgBoxStyle.Information, )
                    Exit Sub
                End If
                ' The file is written in the format chosen above from the file name's ending,
                ' whatever filter entry the user picked.
                Chart1.SaveImage(Guardadialogo.FileName, gf)
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            ' Renders the chart as BMP into memory and places the resulting Bitmap on the
            ' clipboard, so it can be pasted as an image.
            Dim ms As New System.IO.MemoryStream
            Chart1.SaveImage(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim bmp As New System.Drawing.Bitmap(ms)
            Clipboard.SetDataObject(bmp)
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Configura la página para la impresión 
        Chart1.Printing.PageSetup()
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Vista previa de impresión 
        Chart1.Printing.PrintPreview()
    End Sub

    Private Sub DGráficoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGráficoToolStripMenuItem.Click
        ' Toggles 3D on the first chart area. The Exit Sub after turning 3D off stops the next
        ' line from turning it straight back on.
        If Chart1.ChartAreas(0).Area3DStyle.Enable3D = True Then Chart1.ChartAreas(0).Area3DStyle.Enable3D = False : Exit Sub
        If Chart1.ChartAreas(0).Area3DStyle.Enable3D = False Then Chart1.ChartAreas(0).Area3DStyle.Enable3D = True : Exit Sub
    End Sub
    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        Exit Sub
    End Sub
    Private Sub AreaToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaToolStripMenuItem4.Click
        Try
            ' The picker opens on the area's current color. FullOpen shows the custom color
            ' section.
            ColorGrafico.Color = Chart1.ChartAreas(0).BackColor
            ColorGrafico.FullOpen = True
            If ColorGrafico.ShowDialog() = DialogResult.OK Then
                Chart1.ChartAreas(0).BackColor = ColorGrafico.Color
                ' The color is stored as its ARGB integer. For example, Color.Blue is stored as
                ' -16776961. SaveSetting keeps it in the current user's VB program settings.
                SaveSetting("MyApp", "FormSettings", "areacolor", (Chart1.ChartAreas(0).BackColor.ToArgb))
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub
    Private Sub BaseToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaseToolStripMenuItem2.Click
        Try
            ' This handler works like the area color handler but targets the chart's background
            ' and the "basecolor" key.
            ColorGrafico.Color = Chart1.BackColor
            ColorGrafico.FullOpen = True
            If ColorGrafico.ShowDialog() = DialogResult.OK Then
                Chart1.BackColor = ColorGrafico.Color
                SaveSetting("MyApp", "FormSettings", "basecolor", (Chart1.BackColor.ToArgb))
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub
    Private Sub BordeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BordeToolStripMenuItem.Click
        Try
            ' The border color is the BorderSkin's background. It is stored under "bordecolor".
            ColorGrafico.Color = Chart1.BorderSkin.BackColor
            ColorGrafico.FullOpen = True
            If ColorGrafico.ShowDialog() = DialogResult.OK Then
                Chart1.BorderSkin.BackColor = ColorGrafico.Color
                SaveSetting("MyApp", "FormSettings", "bordecolor", (Chart1.BorderSkin.BackColor.ToArgb))
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub
    Private Sub TítuloToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TítuloToolStripMenuItem1.Click
        Try
            ' Only the first title is recolored, so the chart must have at least one title, or the
            ' error goes to the message box.
            ColorGrafico.Color = Chart1.Titles(0).ForeColor
            ColorGrafico.FullOpen = True
            If ColorGrafico.ShowDialog() = DialogResult.OK Then
                Chart1.Titles(0).ForeColor = ColorGrafico.Color
                SaveSetting("MyApp", "FormSettings", "titulocolor", (Chart1.Titles(0).ForeColor.ToArgb))
            End If
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub
    Private Sub RestablecerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestablecerToolStripMenuItem1.Click
        Try
            ' Restores the four default colors and writes each one under the same keys the color
            ' pickers use, replacing any stored choice. The base color is reset to the form's
            ' current background color.
            Chart1.ChartAreas(0).BackColor = Color.WhiteSmoke
            SaveSetting("MyApp", "FormSettings", "areacolor", (Chart1.ChartAreas(0).BackColor.ToArgb))
            Chart1.BackColor = Me.BackColor
            SaveSetting("MyApp", "FormSettings", "basecolor", (Chart1.BackColor.ToArgb))
            Chart1.BorderSkin.BackColor = Color.Gray
            SaveSetting("MyApp", "FormSettings", "bordecolor", (Chart1.BorderSkin.BackColor.ToArgb))
            Chart1.Titles(0).ForeColor = Color.Blue
            SaveSetting("MyApp", "FormSettings", "titulocolor", (Chart1.Titles(0).ForeColor.ToArgb))
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
        End Try

    End Sub
    Private Sub X1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X1ToolStripMenuItem.Click
        Try
            ' An interval of 1 puts a label and grid step on every X value. The sibling handlers
            ' use 2 to 5 to skip values, so 2 shows every second one. Any error is cleared without
            ' a message.
            Chart1.ChartAreas(0).AxisX.Interval = 1
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub X2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X2ToolStripMenuItem.Click
        Try
            Chart1.ChartAreas(0).AxisX.Interval = 2
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub X3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X3ToolStripMenuItem.Click
        Try
            Chart1.ChartAreas(0).AxisX.Interval = 3
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub X4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X4ToolStripMenuItem.Click
        Try
            Chart1.ChartAreas(0).AxisX.Interval = 4
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub X5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X5ToolStripMenuItem.Click
        Try
            Chart1.ChartAreas(0).AxisX.Interval = 5
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    Private Sub DGráficoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGráficoToolStripMenuItem1.Click
        ' On Error Resume Next stays in force for the rest of the procedure once it runs. A chart
        ' with only one or two series therefore gets those set, and the missing indexes are
        ' skipped without an error.
        On Error Resume Next
        Chart1.Series(0).ChartType = SeriesChartType.Column
        On Error Resume Next
        Chart1.Series(1).ChartType = SeriesChartType.Column
        On Error Resume Next
        Chart1.Series(2).ChartType = SeriesChartType.Column
    End Sub
    Private Sub ColumnasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColumnasToolStripMenuItem.Click
        ' Series(0) is changed before error trapping starts, so it must exist or the exception
        ' leaves the handler. Series 1 and 2 are optional.
        Chart1.Series(0).ChartType = SeriesChartType.Column
        ' DrawingStyle is a column custom attribute. "Default", "Cylinder" and "Emboss" in the
        ' sibling handlers pick the plain, cylindrical and embossed column shapes.
        Chart1.Series(0)("DrawingStyle") = "Default"
        On Error Resume Next
        Chart1.Series(1).ChartType = SeriesChartType.Column
        Chart1.Series(1)("DrawingStyle") = "Default"
        On Error Resume Next
        Chart1.Series(2).ChartType = SeriesChartType.Column
        Chart1.Series(2)("DrawingStyle") = "Default"
    End Sub
    Private Sub CilindrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CilindrosToolStripMenuItem.Click
        ' This handler follows the same pattern as the plain column handler, with the cylinder
        ' style.
        Chart1.Series(0).ChartType = SeriesChartType.Column
        Chart1.Series(0)("DrawingStyle") = "Cylinder"
        On Error Resume Next
        Chart1.Series(1).ChartType = SeriesChartType.Column
        Chart1.Series(1)("DrawingStyle") = "Cylinder"
        On Error Resume Next
        Chart1.Series(2).ChartType = SeriesChartType.Column
        Chart1.Series(2)("DrawingStyle") = "Cylinder"
    End Sub
    Private Sub MarcasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarcasToolStripMenuItem.Click
        ' This handler follows the same pattern again, with the embossed style.
        Chart1.Series(0).ChartType = SeriesChartType.Column
        Chart1.Series(0)("DrawingStyle") = "Emboss"
        On Error Resume Next
        Chart1.Series(1).ChartType = SeriesChartType.Column
        Chart1.Series(1)("DrawingStyle") = "Emboss"
        On Error Resume Next
        Chart1.Series(2).ChartType = SeriesChartType.Column
        Chart1.Series(2)("DrawingStyle") = "Emboss"
    End Sub
    Private Sub ArosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArosToolStripMenuItem.Click
        Try
            ' The statements run in order inside one Try block. With only two series, Series(0)
            ' and Series(1) become soft-edged doughnuts, and then the Series(2) access throws,
            ' which is cleared without a message.
            Chart1.Series(0).ChartType = SeriesChartType.Doughnut
            Chart1.Series(0)("PieDrawingStyle") = "SoftEdge"
            Chart1.Series(1).ChartType = SeriesChartType.Doughnut
            Chart1.Series(1)("PieDrawingStyle") = "SoftEdge"
            Chart1.Series(2).ChartType = SeriesChartType.Doughnut
            Chart1.Series(2)("PieDrawingStyle") = "SoftEdge"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
End Class
