Imports CuniCriav1
Imports CuniCriav1.AviCDatosDataSetTableAdapters
Imports System.Windows.Forms.DataVisualization.Charting

' The breeder's reports (Informes), the image viewer (Visor) and the single-image window (visorsolo), worked from
' the program's start: Form1's menus and pictures open them, their buttons are clicked, and the report grid, the
' chart's series, the pages printed, the images shown and the files written are read back.
Public Class InformesTests

    ''' <summary>Saves a row of the given table from column/value pairs through its TableAdapter; returns its id.</summary>
    Private Shared Function Save(table As String, ParamArray pairs() As Object) As Integer
        ' A fresh dataset is built for every save, so the table starts empty and only the new row
        ' is sent to the adapter's Update. The pairs are read two at a time as column then value,
        ' so an odd count fails on the missing value.
        Dim t = New AviCDatosDataSet().Tables(table)
        Dim r = t.NewRow()
        For i = 0 To pairs.Length - 1 Step 2 : r(CStr(pairs(i))) = pairs(i + 1) : Next
        t.Rows.Add(r)
        ' The adapter type is found by name in the program's assembly by appending "TableAdapter"
        ' to the table name. The True, True arguments throw on a miss and ignore case, which is
        ' why lower-case "temporada" resolves like "Parejas".
        Dim adapterType = GetType(PajarosTableAdapter).Assembly.GetType("CuniCriav1.AviCDatosDataSetTableAdapters." & table & "TableAdapter", True, True)
        Dim adapter = Activator.CreateInstance(adapterType)
        ' Update is looked up by the typed table's own type because a typed adapter has several
        ' Update overloads. Passing only the name would be ambiguous.
        adapterType.GetMethod("Update", {t.GetType()}).Invoke(adapter, {t})
        ' After clearing, Fill reloads every stored row, and the id is read from the first column
        ' of the last row. So the newest row must come last in the order Fill returns.
        t.Clear()
        adapterType.GetMethod("Fill").Invoke(adapter, {t})
        Return CInt(t.Rows(t.Rows.Count - 1)(0))
    End Function

    ''' <summary>A season with two pairs: P1 with two litters (kits M, H; X, the second undated) and P2 with one (kits M, M, H).</summary>
    Private Shared Sub SaveBreeding()
        ' Each link column carries the id returned by the previous Save. Pairs point to the season
        ' (EnlaceParejas), litters to their pair (EnlacePuesta), and kits to their litter
        ' (EnlaceCrias).
        Dim season = Save("temporada", "año", "2024", "fecha", #1/1/2024#)
        Dim p1 = Save("Parejas", "numeropareja", "P1", "Pareja", "Rex", "EnlaceParejas", season)
        Dim p2 = Save("Parejas", "numeropareja", "P2", "Pareja", "Belier", "EnlaceParejas", season)
        Dim l1 = Save("Puestas", "N_puesta", "1", "FechaPuesta", #3/1/2024#, "Huevos", "2", "EnlacePuesta", p1)
        ' P1's second litter has no FechaPuesta, which is why its date cell is blank in the
        ' expected breeding report.
        Dim l2 = Save("Puestas", "N_puesta", "2", "Huevos", "1", "EnlacePuesta", p1)
        Dim l3 = Save("Puestas", "N_puesta", "1", "FechaPuesta", #4/1/2024#, "Huevos", "3", "EnlacePuesta", p2)
        ' Each entry is {litter id, sex}. The six kits give three M, two H and one X, the Machos
        ' 3, Hembras 2 and Indet. 1 totals the breeding report expects.
        For Each kit In {({l1, "M"}), ({l1, "H"}), ({l2, "X"}), ({l3, "M"}), ({l3, "M"}), ({l3, "H"})}
            Save("Crias", "Sexo", kit(1), "EnlaceCrias", kit(0))
        Next
    End Sub

    ''' <summary>Writes a PNG beside the program (red top-left pixel) and returns its path.</summary>
    Private Shared Function PngFile(name As String, width As Integer, height As Integer) As String
        ' The red pixel at (0,0) is the marker later tests follow to see where the corner moved
        ' after a rotation or flip.
        Dim path = IO.Path.Combine(Support.Dir, name)
        Using b As New Bitmap(width, height)
            b.SetPixel(0, 0, Color.Red)
            b.Save(path, Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    ''' <summary>Starts the program as Support.Start does, with two rabbits already saved whose photos are files (the
    ''' photo-folder mode Form1 starts in): Luna 40x20 and Sol 30x60.</summary>
    Private Shared Function StartWithPhotos() As Form1
        Support.Reset()
        ' The Canto column receives the PNG's path, so the photo is a file rather than stored
        ' bytes.
        Save("Pajaros", "Pajaro", "Luna", "Canto", PngFile("Luna.png", 40, 20))
        Save("Pajaros", "Pajaro", "Sol", "Canto", PngFile("Sol.png", 30, 60))
        Dim main As Form1 = Nothing
        ' Form1 is created and shown through Support.OnUi. DoEvents then processes the queued
        ' messages before the form is handed back.
        Support.OnUi(Sub()
                         ' The My.Forms default instance is used, the same instance that later
                         ' menu clicks and tests reach.
                         main = CuniCriav1.My.MyProject.Forms.Form1
                         main.Show()
                         Application.DoEvents()
                     End Sub)
        Return main
    End Function

    ''' <summary>Opens the reports from Form1's menu "Ver > Informes del criadero".</summary>
    Private Shared Function OpenInformes(main As Form1) As Informes
        Dim f As Informes = Nothing
        Support.OnUi(Sub()
                         ' The Informes instance is read from My.Forms after the click, so it is
                         ' the one the menu item opened.
                         main.ToolStripMenuItem51.PerformClick()
                         f = CuniCriav1.My.MyProject.Forms.Informes
                         Application.DoEvents()
                     End Sub)
        Return f
    End Function

    ''' <summary>The report grid's rows as text, cells joined by "|", blank rows left out.</summary>
    Private Shared Function Report(f As Informes) As List(Of String)
        ' FormattedValue makes the text match what the grid displays, e.g. "40,00 €". Null becomes
        ' "" and each cell is trimmed. A row is dropped only when every cell is empty, so
        ' "|Total:|150,00 €" keeps its leading empty cell.
        Return f.DataGridView5.Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) If(c.FormattedValue, "").ToString().Trim()))).
            Where(Function(s) s.Replace("|", "") <> "").ToList()
    End Function

    ''' <summary>The chart's first series as "label=value" points.</summary>
    Private Shared Function Points(f As Informes) As List(Of String)
        ' A point with a Y value of 150 prints as "Año: 2024=150", its axis label then the first Y
        ' value.
        Return f.Chart1.Series(0).Points.Select(Function(p) p.AxisLabel & "=" & p.YValues(0)).ToList()
    End Function

    ''' <summary>The size of the image a picture box shows (empty when it shows none), once it has loaded it: a box
    ''' given an ImageLocation shows its 16x16 InitialImage until the file is read on another thread.</summary>
    Private Shared Function Size(box As PictureBox) As Size
        ' Polls up to 400 times, 25 ms apart (about 10 s), running DoEvents so the load-completed
        ' callback can reach this thread. If loading never finishes, the loop simply ends and the
        ' InitialImage's size or Empty is returned.
        For k = 1 To 400
            If box.Image IsNot Nothing AndAlso box.Image IsNot box.InitialImage Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(25)
        Next
        Return If(box.Image Is Nothing, Drawing.Size.Empty, box.Image.Size)
    End Function

    <Fact>
    Public Sub J56_StockReportsCountAndGroupTheRabbits()
        Dim main = Support.Start()
        ' Luna and Sol share cage J1 and Nube has no cage. Only Sol is Comprado, with a purchase
        ' price of 40.
        Save("Pajaros", "Pajaro", "Luna", "Jaula", "J1", "Sexo", "M", "Variedad", "Rex", "Estado", "Vivo")
        Save("Pajaros", "Pajaro", "Sol", "Jaula", "J1", "Sexo", "H", "Variedad", "Rex", "Estado", "Comprado", "PrecioCompra", 40D)
        Save("Pajaros", "Pajaro", "Nube", "Sexo", "H", "Variedad", "Belier")
        Dim f = OpenInformes(main)
        Support.OnUi(Sub()
                         f.ToolStripButton1.PerformClick()
                         ' The expected counts follow the three saved sexes: one M, two H, none
                         ' unassigned.
                         Assert.Equal({"conejos|----------", "Total conejos|3", "Machos|1", "Hembras|2", "Sin asignar|0"}, Report(f))
                         f.ToolStripButton12.PerformClick()
                         ' Rabbits appear under a "Jaula:" header row, and Nube, saved without a
                         ' Jaula, falls under "Sin jaula asignada:".
                         Assert.Equal({"Jaula: J1||||", "Rex|Luna|||M", "Rex|Sol|||H", "Sin jaula asignada:||||", "Belier|Nube|||H"}, Report(f))
                         f.ToolStripButton15.PerformClick()
                         ' Only Sol is listed. Its price is shown in euros with a comma decimal,
                         ' and the sum row repeats the single 40.
                         Assert.Equal({"Conejos comprados||||", "Rex|J1||H|40,00 €", "|||Sum. Total:|40,00 €"}, Report(f))
                         f.ToolStripButton14.PerformClick()
                         ' Only the third row is checked, the header of the Comprado state group.
                         Assert.Equal("Estado: Comprado||||", Report(f)(2))
                     End Sub)
    End Sub

    <Fact>
    Public Sub J57_BreedingReportsCountLittersAndKitsPerPairAndSeason()
        Dim main = Support.Start()
        SaveBreeding()
        Dim f = OpenInformes(main)
        Support.OnUi(Sub()
                         f.ToolStripButton6.PerformClick()
                         ' In each litter row the last three cells count M, H and other kits. P1's
                         ' first litter has M and H (1|1|0), its undated second has only X
                         ' (0|0|1), and P2's litter has M, M, H (2|1|0).
                         Assert.Equal({"Pareja: P1|Rex|||||", "Camada:|1|01/03/2024|2|1|1|0", "Camada:|2||1|0|0|1", "||Totales:|3|1|1|1",
                                       "Pareja: P2|Belier|||||", "Camada:|1|01/04/2024|3|2|1|0", "||Totales:|3|2|1|0",
                                       "Parejas :|2|||||", "Camadas :|3|||||", "Crías :|6|||||", "Machos :|3|||||", "Hembras :|2|||||", "Indet. :|1|||||"}, Report(f))
                         ' The chart has one point per pair with its number of litters: P1 two, P2
                         ' one.
                         Assert.Equal({"P1=2", "P2=1"}, Points(f))
                         f.ToolStripButton7.PerformClick()
                         ' The season row holds 2 pairs and 6 kits, and the chart's single point
                         ' gives season 2024 the value 3, the number of litters saved.
                         Assert.Equal({"Temporada:|2024|||||", "Parejas:2|3||6|3|2|0"}, Report(f))
                         Assert.Equal({"2024=3"}, Points(f))
                     End Sub)
    End Sub

    <Fact>
    Public Sub J58_MoneyReportsTotalSalesAndExpensesByYear()
        Dim main = Support.Start()
        ' Sales are 100 + 50 = 150 in 2024 and 30 in 2023, 180 in all. Expenses are 20 and 10, so
        ' the balance is 180 − 30 = 150.
        Save("Ventas", "Fecha", #5/1/2024#, "Cliente", "Ana", "Importe", 100D)
        Save("Ventas", "Fecha", #7/1/2024#, "Cliente", "Luis", "Importe", 50D)
        Save("Ventas", "Fecha", #5/1/2023#, "Cliente", "Eva", "Importe", 30D)
        Save("Gastos", "Fecha", #5/2/2024#, "Catergoria", "Pienso", "Importe", 20D)
        Save("Gastos", "Fecha", #5/2/2023#, "Catergoria", "Jaulas", "Importe", 10D)
        Dim f = OpenInformes(main)
        Support.OnUi(Sub()
                         f.ToolStripButton9.PerformClick()
                         ' Years run newest first, and within 2024 the July sale precedes the May
                         ' one, so rows are in descending date order.
                         Assert.Equal({"|Datos del año: 2024|", "01/07/2024|Luis|50,00 €", "01/05/2024|Ana|100,00 €", "|Total:|150,00 €",
                                       "|Datos del año: 2023|", "01/05/2023|Eva|30,00 €", "|Total:|30,00 €", "|Sum. Total:|180,00 €"}, Report(f))
                         Assert.Equal({"Año: 2024=150", "Año: 2023=30"}, Points(f))
                         f.ToolStripButton8.PerformClick()
                         ' The expenses chart has one point per year with that year's total, like
                         ' the sales chart.
                         Assert.Equal({"Año: 2024=20", "Año: 2023=10"}, Points(f))
                         f.ToolStripButton10.PerformClick()
                         Assert.Equal({"Ventas=180", "Gastos=30", "Diferencia=150"}, Points(f))
                         ' Skip(11) passes over the rows before the summary, so only the last
                         ' three rows are compared.
                         Assert.Equal({"|Total Ventas:|180,00 €", "|Total Gastos:|30,00 €", "|Diferencia:|150,00 €"}, Report(f).Skip(11))
                     End Sub)
    End Sub

    <Fact>
    Public Sub MoneyReports_ListASingleExpenseAndShowALossInRed()
        Dim main = Support.Start()
        ' Expenses of 50 exceed sales of 20, so the difference is 20 − 50 = −30.
        Save("Ventas", "Fecha", #5/1/2024#, "Cliente", "Ana", "Importe", 20D)
        Save("Gastos", "Fecha", #5/2/2024#, "Catergoria", "Pienso", "Importe", 50D)
        Dim f = OpenInformes(main)
        Support.OnUi(Sub()
                         f.ToolStripButton8.PerformClick()
                         Assert.Equal({"|Datos del año: 2024|", "02/05/2024|Pienso|50,00 €", "|Total:|50,00 €", "|Sum. Total:|50,00 €"}, Report(f))
                         f.ToolStripButton10.PerformClick()
                         ' The row is found by its label in column 1, trailing space included, and
                         ' Single fails if that label is missing or repeated. Column 2 holds the
                         ' amount.
                         Dim diff = f.DataGridView5.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(1).Value) = "Diferencia: ").Cells(2)
                         ' The raw cell Value is compared as the Double −30.0, not as formatted
                         ' text.
                         Assert.Equal(-30.0, diff.Value)
                         Assert.Equal(Color.Red, diff.Style.ForeColor)
                     End Sub)
    End Sub

    <Fact>
    Public Sub Reports_WithNoRecordsSayThereIsNothingToShow()
        Dim main = Support.Start()
        Dim f = OpenInformes(main)
        Support.OnUi(Sub()
                         ' Each of the five stock-report buttons must end with the same no-records
                         ' text. Trim("|"c) strips the empty cells around it.
                         For Each stock In {f.ToolStripButton1, f.ToolStripButton12, f.ToolStripButton14, f.ToolStripButton15, f.ToolStripButton16}
                             stock.PerformClick()
                             Assert.Equal("No hay registros de conejos", Report(f).Last().Trim("|"c))
                         Next
                         f.ToolStripButton9.PerformClick()
                         Assert.Equal({"|No hay registros de ventas|"}, Report(f))
                         f.ToolStripButton8.PerformClick()
                         Assert.Equal({"|No hay registros de gastos|"}, Report(f))
                         f.ToolStripButton10.PerformClick()
                         ' Even with no records, the balance chart keeps its three points, all
                         ' zero.
                         Assert.Equal({"Ventas=0", "Gastos=0", "Diferencia=0"}, Points(f))
                         f.ToolStripButton6.PerformClick()
                         ' With no pairs, the breeding report has no non-blank row at all.
                         Assert.Empty(Report(f))
                     End Sub)
    End Sub

    <Fact>
    Public Sub J59_ExportPrintAndStyleAReport()
        Dim main = Support.Start()
        Save("Ventas", "Fecha", #5/1/2024#, "Cliente", "Ana", "Importe", 100D)
        Save("Ventas", "Fecha", #5/1/2023#, "Cliente", "Eva", "Importe", 30D)
        Dim csv = IO.Path.Combine(Support.Dir, "Centros.csv")
        Dim png = IO.Path.Combine(Support.Dir, "ventas.png")
        ' Both output files are deleted first, so the checks read files written by this run.
        ' File.Delete does nothing when the file is absent.
        IO.File.Delete(csv) : IO.File.Delete(png)
        Dim f = OpenInformes(main)
        Dim pages As List(Of Image) = Nothing
        Support.OnUi(Sub()
                         f.ToolStripButton9.PerformClick()
                         f.ToolStripButton20.PerformClick()
                         ' The CSV is semicolon-separated with a header of generic column names,
                         ' and amounts are written unformatted (100, not 100,00 €). Only the first
                         ' five lines are compared.
                         Assert.Equal({"Columna;Columna2;Columna3", ";Datos del año: 2024;", "01/05/2024;Ana;100", ";Total: ;100", ";Datos del año: 2023;"},
                                      IO.File.ReadAllLines(csv).Take(5))
                         Support.Answer(DialogResult.OK, DialogResult.Cancel)
                         f.ToolStripButton4.PerformClick()
                         ' The document is printed through Support.PrintPages, and the later check
                         ' expects both years of sales to fit on one page.
                         pages = Support.PrintPages(f.PrintDocument1)
                         f.ToolStripMenuItem7.PerformClick()
                         ' After these two menu clicks, the later assertion expects the first
                         ' series to be drawn as a pie.
                         f.AreasToolStripMenuItem.PerformClick()
                         ' The toolbar text is expected to become the chart's first title, checked
                         ' after the UI block returns.
                         f.ToolStripTextBox1.Text = "Ventas por año"
                         Support.Answer(Support.PickFile(png))
                         f.ToolStripMenuItem4.PerformClick()
                     End Sub)
        Assert.Single(pages)
        Assert.Equal(SeriesChartType.Pie, f.Chart1.Series(0).ChartType)
        Assert.Equal("Ventas por año", f.Chart1.Titles(0).Text)
        ' The saved file is opened with Image.FromFile and must decode as PNG, the format of the
        ' picked .png path.
        Using img = Image.FromFile(png)
            Assert.Equal(Imaging.ImageFormat.Png, img.RawFormat)
        End Using
        Support.OnUi(Sub() f.Close())
        ' Closing and reopening from the menu gives an Informes whose grid uses single cell
        ' borders.
        Assert.Equal(DataGridViewCellBorderStyle.Single, OpenInformes(main).DataGridView5.CellBorderStyle)
    End Sub

    <Fact>
    Public Sub ChartImage_RefusesTheSvgFormat()
        Dim main = Support.Start()
        Dim svg = IO.Path.Combine(Support.Dir, "grafico.svg")
        IO.File.Delete(svg)
        Dim f = OpenInformes(main)
        ' The file choice is queued before the click. The .svg path must produce exactly one
        ' message and leave no file behind.
        Support.Answer(Support.PickFile(svg))
        Support.OnUi(Sub() f.ToolStripMenuItem4.PerformClick())
        Assert.Equal({"No es valido el formato"}, Support.Messages)
        Assert.False(IO.File.Exists(svg))
    End Sub

    <Fact>
    Public Sub J75_ViewAndSlideshowPhotosAndImageFiles()
        Dim main = StartWithPhotos()
        ' Copo is saved with no Canto, making a third rabbit after Luna and Sol and the only one
        ' without a photo.
        Save("Pajaros", "Pajaro", "Copo")
        Dim v As Visor = Nothing
        Support.OnUi(Sub()
                         main.VisorDeImagenesToolStripMenuItem.PerformClick()
                         v = CuniCriav1.My.MyProject.Forms.Visor
                         ' The viewer opens on Sol's 30x60 photo. ToolStripButton2 then
                         ' ToolStripButton1 must reach Luna's 40x20 photo with Timer1 running.
                         Assert.Equal(New Size(30, 60), Size(v.FotoPictureBox))
                         v.ToolStripButton2.PerformClick()
                         v.ToolStripButton1.PerformClick()
                         Assert.Equal(New Size(40, 20), Size(v.FotoPictureBox))
                         Assert.True(v.Timer1.Enabled)
                     End Sub)
        Dim running = True
        ' Waits up to 300 × 100 ms (about 30 s) for Timer1 to stop. Enabled is read through OnUi
        ' each time because the form belongs to the UI thread.
        For k = 1 To 300
            Threading.Thread.Sleep(100)
            Support.OnUi(Sub() running = v.Timer1.Enabled)
            If Not running Then Exit For
        Next
        ' The two image files, 10x10 and 20x30, are written before the UI block so the file picks
        ' can name them.
        Dim a = PngFile("a.png", 10, 10), b = PngFile("b.png", 20, 30)
        Dim pages As List(Of Image) = Nothing
        Support.OnUi(Sub()
                         ' Stopped at the last record, Copo, who has no photo: the blinking stops and the button shows "play" again
                         ' (the status text and the blinking label may still change with a picture loading or a blink already queued).
                         Assert.False(v.Timer3.Enabled)
                         ' The image objects are compared by reference, so the toolbar button must
                         ' hold Button20's own image.
                         Assert.Same(v.Button20.Image, v.ToolStripButton1.Image)
                         Assert.Null(v.FotoPictureBox.Image)
                         v.BindingNavigatorMovePreviousItem.PerformClick()
                         ' Moving back from Copo shows Sol again, and forward again shows no
                         ' image, so the picture follows the current record both ways.
                         Assert.Equal(New Size(30, 60), Size(v.FotoPictureBox))
                         v.BindingNavigatorMoveNextItem.PerformClick()
                         Assert.Null(v.FotoPictureBox.Image)
                         v.BindingNavigatorMovePreviousItem.PerformClick()
                         Assert.Equal(New Size(30, 60), Size(v.FotoPictureBox))
                         v.ToolStripButton14.PerformClick()
                         ' A 30x60 image becomes 60x30, a quarter turn.
                         Assert.Equal(New Size(60, 30), Size(v.FotoPictureBox))
                         v.ToolStripButton6.PerformClick()
                         ' After ToolStripButton6 the red marker is again at (0,0).
                         Assert.Equal(Color.Red.ToArgb(), CType(v.FotoPictureBox.Image, Bitmap).GetPixel(0, 0).ToArgb())
                         ' /proc is a folder where nothing can be written: the failed save is reported.
                         Support.Answer(Support.PickFile("/proc/foto.jpg"))
                         v.ToolStripButton3.PerformClick()
                         ' The failed save must leave exactly one message.
                         Assert.Single(Support.Messages)
                         For Each file In {a, b}
                             Support.Answer(Support.PickFile(file))
                             ' Each Button6 click adds the picked file to ListBox1 as a FileInfo,
                             ' and after both the box shows the last one, b's 20x30.
                             v.Button6.PerformClick()
                         Next
                         Assert.Equal({"a.png", "b.png"}, v.ListBox1.Items.Cast(Of IO.FileInfo)().Select(Function(i) i.Name))
                         Assert.Equal(New Size(20, 30), Size(v.FotoPictureBox))
                         ' A left MouseDown on Button3 must switch the box to a's 10x10 image.
                         Support.Raise(v.Button3, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                         Assert.Equal(New Size(10, 10), Size(v.FotoPictureBox))
                         main.Laágenesdatos.PerformClick()
                         v.ToolStripButton1.PerformClick()
                         ' After Form1's Laágenesdatos item, ToolStripButton1 leaves the box
                         ' empty.
                         Assert.Null(v.FotoPictureBox.Image)
                         v.ToolStripButton2.PerformClick()
                         ' The queued answer receives the preview form, prints its document into
                         ' pages and closes it, so the click returns.
                         Support.Answer(New Action(Of Form)(Sub(preview)
                                                                pages = Support.PrintPages(CType(preview, PrintPreviewDialog).Document)
                                                                preview.Close()
                                                            End Sub))
                         v.ToolStripButton12.PerformClick()
                     End Sub)
        Assert.Single(pages)
    End Sub

    <Fact>
    Public Sub Visor_WithoutRecordsOrImageRefusesToWork()
        Dim main = Support.Start()
        Support.OnUi(Sub()
                         main.VisorDeImagenesToolStripMenuItem.PerformClick()
                         Dim v = CuniCriav1.My.MyProject.Forms.Visor
                         ' The messages are expected in click order: no records for
                         ' ToolStripButton1, no image for 14 and 16, then ToolStripButton3's own
                         ' text.
                         For Each button In {v.ToolStripButton1, v.ToolStripButton14, v.ToolStripButton16, v.ToolStripButton3}
                             button.PerformClick()
                         Next
                     End Sub)
        Assert.Equal({"Imposible, sin registros para la función", "No se puede, no hay imagen", "No se puede, no hay imagen", "No existe una imagen ?"},
                     Support.Messages)
    End Sub

    <Fact>
    Public Sub J76_ViewOneImageRotateAndClose()
        Dim main = StartWithPhotos()
        Support.OnUi(Sub()
                         ' Tab index 6 holds PictureBox3, which must show the current rabbit's
                         ' photo, Sol's 30x60.
                         main.TabControl2.SelectedIndex = 6
                         Assert.Equal(New Size(30, 60), Size(main.PictureBox3))
                         Support.Raise(main.PictureBox3, "DoubleClick")
                         Dim s = CuniCriav1.My.MyProject.Forms.visorsolo
                         ' The window title carries the image's width and height, 30 and 60.
                         Assert.Equal("CuniCria      Imagen Ancho: 30  -  Alto: 60", s.Text)
                         s.Girar90ªALaDerechaToolStripMenuItem.PerformClick()
                         Assert.Equal(New Size(60, 30), Size(s.PictureBox1))
                         ' Turning 30x60 a quarter right gives 60x30, and the red pixel moves from
                         ' (0,0) to (height − 1, 0) = (59, 0).
                         Assert.Equal(Color.Red.ToArgb(), CType(s.PictureBox1.Image, Bitmap).GetPixel(59, 0).ToArgb())
                         s.InvertirHorizontalToolStripMenuItem1.PerformClick()
                         ' A horizontal flip of the 60-wide image moves the marker from x = 59 to
                         ' x = 0.
                         Assert.Equal(Color.Red.ToArgb(), CType(s.PictureBox1.Image, Bitmap).GetPixel(0, 0).ToArgb())
                         s.ToolStripMenuItem1.PerformClick()
                         ' ToolStripMenuItem1 must move the marker from (0,0) to (0,29), the
                         ' bottom-left corner of the 30-high image.
                         Assert.Equal(Color.Red.ToArgb(), CType(s.PictureBox1.Image, Bitmap).GetPixel(0, 29).ToArgb())
                         Support.Raise(s.PictureBox1, "DoubleClick")
                         ' Double-clicking the picture closes the window, and the closed form is
                         ' expected to be disposed.
                         Assert.True(s.IsDisposed)
                     End Sub)
    End Sub
End Class
