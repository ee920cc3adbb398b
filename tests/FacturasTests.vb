Imports System.Drawing.Printing
Imports CuniCriav1
Imports CuniCriav1.AviCDatosDataSetTableAdapters

' Invoices (facturas), opened from the main window: make one (header, client, lines, tax, totals), review them by
' period with their totals, the invoice options, and the print preview of the invoice.
Public Class FacturasTests

    ''' <summary>Starts the program with the invoice options as they come (and the invoices given, if any in the
    ''' database), and opens the invoices window from the main window's button.</summary>
    Private Function Abrir(Optional ds As AviCDatosDataSet = Nothing) As facturas
        ' Abrir writes these four options as "True" before starting. Reabrir keeps settings
        ' between starts, so an option switched off by an earlier test, as
        ' LasOpcionesDeFacturaSeGuardanYValenAlVolver does, would otherwise carry into this one.
        For Each opcion In {"ponefechafactura", "ponenuevoconcep", "calcuoaut2", "muestrtodosconceptos"}
            SaveSetting("MyApp", "FormSettings", opcion, "True")
        Next
        ' These two values are rewritten for the same reason: both are changed and saved by tests
        ' in this class, and each test must begin from the same values.
        SaveSetting("MyApp", "FormSettings", "impuesfacturasdf", "0")
        SaveSetting("MyApp", "FormSettings", "copiasimprime", "1")
        ' Abrir only resets the settings and then starts. A test that must see settings it saved
        ' itself calls Reabrir directly instead.
        Return Reabrir(ds)
    End Function

    ''' <summary>Starts the program again (a fresh database, the settings kept) and opens the invoices window.</summary>
    Private Function Reabrir(Optional ds As AviCDatosDataSet = Nothing) As facturas
        Dim main = Support.Start()
        ' The invoices given are written after Support.Start, so they land in the database the
        ' program is now using and are there when the invoices window loads. Call is needed
        ' because a Visual Basic statement cannot begin with New.
        If ds IsNot Nothing Then Call New ConcursosTableAdapter().Update(ds.Concursos)
        Dim f As facturas = Nothing
        ' The click and the read of the form run on the UI thread inside OnUi. The form is handed
        ' out through the captured variable f, and DoEvents lets the window's pending messages run
        ' before any test touches it.
        OnUi(Sub()
                 main.ToolStripButton17.PerformClick()
                 ' This is the My.Forms default instance, which is the window the button has just
                 ' opened. The tests therefore drive the window a user would see, not a new copy.
                 f = CuniCriav1.My.MyProject.Forms.facturas
                 Application.DoEvents()
             End Sub)
        Return f
    End Function

    ''' <summary>Types into a text box as a user does: into it, type, and on to the next field (Tab).</summary>
    Private Sub Teclear(caja As TextBox, texto As String)
        ' Focusing first and then moving on with SelectNextControl (forward, wrapping) makes the
        ' box lose focus as a Tab press would. Whatever the form does when a field is left then
        ' runs; setting Text alone would not do that.
        caja.Focus()
        caja.Text = texto
        caja.FindForm().SelectNextControl(caja, True, True, True, True)
    End Sub

    ''' <summary>Types text into a cell of a grid as a user does (edit, then leave the cell).</summary>
    Private Sub Escribir(grid As DataGridView, fila As Integer, columna As Integer, texto As String)
        grid.Focus()
        ' Setting CurrentCell, then BeginEdit, the editing control's Text and EndEdit goes through
        ' the grid's edit path, so the form's cell-edit handling runs. Writing Cells(...).Value
        ' directly would skip it.
        grid.CurrentCell = grid.Rows(fila).Cells(columna)
        grid.BeginEdit(True)
        grid.EditingControl.Text = texto
        grid.EndEdit()
    End Sub

    ''' <summary>A new invoice for a client, with one line (units and price), totalled and saved.</summary>
    Private Sub NuevaFactura(f As facturas, cliente As String, unidades As String, precio As String)
        f.ToolStripButton1.PerformClick()
        Teclear(f.ClienteTextBox, cliente)
        ' Column 1 (the concept) is filled before units (column 0) and price (column 2), the same
        ' order the first test uses. Button3 then totals and saves.
        Escribir(f.ConcursoAvesDataGridView, 0, 1, "Conejo")
        Escribir(f.ConcursoAvesDataGridView, 0, 0, unidades)
        Escribir(f.ConcursoAvesDataGridView, 0, 2, precio)
        f.Button3.PerformClick()
    End Sub

    ''' <summary>
    ''' Guardado reads the tables back into a new dataset through their own adapters, so assertions
    ''' check what was stored in the database rather than what the form is showing.
    ''' </summary>
    Private Function Guardado() As AviCDatosDataSet
        Dim ds As New AviCDatosDataSet()
        Call New ConcursosTableAdapter().Fill(ds.Concursos)
        Call New ConcursoAvesTableAdapter().Fill(ds.ConcursoAves)
        Return ds
    End Function

    <Fact>
    Public Sub UnaFacturaNuevaGuardaClienteConceptoImpuestoYTotales()
        Dim f = Abrir()
        OnUi(Sub()
                 ' The tax is typed before the new invoice is created, so the invoice takes 21 as
                 ' its rate.
                 f.ToolStripTextBox1.Text = "21"
                 f.ToolStripButton1.PerformClick()
                 Teclear(f.ClienteTextBox, "Ana Pérez")
                 Teclear(f.NifTextBox, "12345678Z")
                 Escribir(f.ConcursoAvesDataGridView, 0, 1, "Conejo")
                 Escribir(f.ConcursoAvesDataGridView, 0, 0, "2")
                 Escribir(f.ConcursoAvesDataGridView, 0, 2, "10")
                 f.Button3.PerformClick()
                 Assert.Equal("Sin cambios", f.ToolStripStatusLabel5.Text)
             End Sub)

        Dim ds = Guardado()
        Dim factura = ds.Concursos.Single()
        Assert.Equal("Ana Pérez", factura("Cliente"))
        Assert.Equal("12345678Z", factura("Nif"))
        ' The date is today because Abrir switched on ponefechafactura.
        Assert.Equal(Today, factura("Fecha"))
        ' Worked example: 2 units × 10 = 20, stored as the formatted subtotal in
        ' otrodatocliente100. 21% of 20 is 4.2, so TotalFactura is 24.2, and otrototal keeps the
        ' rate, 21.
        Assert.Equal(21D, factura("otrototal"))
        Assert.Equal(Format(20, "#,#0.00"), factura("otrodatocliente100"))
        Assert.Equal(24.2D, factura("TotalFactura"))
        ' Only the line that has a concept is taken. Single fails if there is not exactly one such
        ' line, and the line must point back to the invoice through enlaceclientes2.
        Dim linea = ds.ConcursoAves.Single(Function(r) r("concepto") IsNot DBNull.Value)
        Assert.Equal(factura("IDconcurso"), linea("enlaceclientes2"))
        Assert.Equal(2D, linea("unidad"))
        Assert.Equal(10D, linea("preciounidad"))
        Assert.Equal(20D, linea("importe"))
    End Sub

    <Fact>
    Public Sub SinLicenciaLaSextaFacturaSeRechaza()
        Dim f = Abrir()
        ' The No answer is queued before the clicks, for the question the program asks when it
        ' refuses an invoice.
        Support.Answer(DialogResult.No)
        OnUi(Sub()
                 ' Six new invoices are attempted, but only five are stored. The sixth brings up
                 ' the trial-mode message and leaves a visible Licencia window.
                 For i = 1 To 6
                     f.ToolStripButton1.PerformClick()
                 Next
                 Application.DoEvents()
             End Sub)

        Assert.Equal(5, Guardado().Concursos.Count)
        Assert.Contains(Support.Messages, Function(m) m.StartsWith("El programa esta funcionando en modo de prueba"))
        OnUi(Sub() Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(w) TypeOf w Is Licencia AndAlso w.Visible))
    End Sub

    <Fact>
    Public Sub LosConceptosPidenUnaFacturaYSeRevisanSusErrores()
        Dim f = Abrir()
        ' With no invoice yet, Button18 only shows the "no hay registros" message.
        OnUi(Sub() f.Button18.PerformClick())
        Assert.Contains(Support.Messages, Function(m) m.StartsWith("Imposible, no hay registros para crear la factura"))

        OnUi(Sub()
                 NuevaFactura(f, "Luis", "3", "5")
                 f.Button2.PerformClick()
                 Assert.False(f.PictureBox2.Visible)

                 ' An amount typed by hand that is not units × price is flagged, and so are the totals.
                 Escribir(f.ConcursoAvesDataGridView, 0, 3, "20")
                 f.Button2.PerformClick()
                 Assert.True(f.PictureBox2.Visible)
                 Assert.Equal(Color.Red, f.ConcursoAvesDataGridView.Rows(0).Cells(3).Style.ForeColor)
                 Assert.Equal(Color.Red, f.TotalFacturaTextBox.ForeColor)

                 f.Button1.PerformClick()
                 Assert.False(f.PictureBox2.Visible)
                 Assert.Equal(Color.Black, f.TotalFacturaTextBox.ForeColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub LasFacturasSeVenPorPeriodoConSusTotales()
        Dim ds As New AviCDatosDataSet()
        ' There are three invoices: one today, one last year on 15 June, and one three years back.
        ' The totals 100, 50 and 30 let each filter be checked by its sum.
        For Each d In {New With {.Cliente = "Luisa", .Fecha = Today, .Total = 100D},
                       New With {.Cliente = "Marta", .Fecha = DateSerial(Year(Today) - 1, 6, 15), .Total = 50D},
                       New With {.Cliente = "Luis", .Fecha = DateSerial(Year(Today) - 3, 6, 15), .Total = 30D}}
            Dim r = ds.Concursos.NewConcursosRow()
            r("Cliente") = d.Cliente : r("Fecha") = d.Fecha : r("TotalFactura") = d.Total
            ds.Concursos.AddConcursosRow(r)
        Next
        Dim f = Abrir(ds)

        OnUi(Sub()
                 Dim grid = f.ConcursosDataGridView
                 ' "Lo que va de año" leaves only this year's invoice, Luisa's, so the total is
                 ' 100.
                 f.ComboBox2.SelectedItem = "Lo que va de año"
                 Assert.Equal(1, grid.RowCount)
                 Assert.Equal(Format(100, "#,#0.00"), f.Label2.Text)

                 ' A year typed in TextBox5 shows only that year's invoice (Marta, 50). Label3
                 ' gives the days in that year: 366 when it is a leap year, otherwise 365.
                 f.TextBox5.Text = CStr(Year(Today) - 1)
                 Assert.Equal("Marta", grid.Rows(0).Cells(2).Value)
                 Assert.Equal(Format(50, "#,#0.00"), f.ToolStripTextBox2.Text)
                 Assert.Equal(CStr(If(Date.IsLeapYear(Year(Today) - 1), 366, 365)), f.Label3.Text)

                 ' With last year still in TextBox5, a 7 in TextBox4 leaves no invoice.
                 f.TextBox4.Text = "7"
                 Assert.Equal(0, grid.RowCount)

                 ' The box "Ver por año, mes o día" shows its calendar; a day there shows that day's invoices.
                 f.TabControl1.SelectedTab = f.TabPage2
                 ' The click at 100,450 is relative to ShapeContainer1, so the test depends on
                 ' where the box is drawn on that tab.
                 Support.Raise(f.ShapeContainer1, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 100, 450, 0))
                 Assert.True(f.AxMonthView2.Visible)
                 ClicEnElDia(f.AxMonthView2, Today)
                 Assert.Equal("Luisa", grid.Rows(0).Cells(2).Value)

                 f.ComboBox2.SelectedItem = "Todo"
                 Assert.Equal(3, grid.RowCount)
                 f.Button13.PerformClick()
                 Assert.Equal(Format(180, "#,#0.00") & " €", f.ToolStripTextBox3.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub LaBusquedaFiltraPorClienteNumeroYMarcadas()
        Dim ds As New AviCDatosDataSet()
        For Each c In {"Luisa", "Marta", "Luis"}
            Dim r = ds.Concursos.NewConcursosRow()
            ' Only Marta's invoice is marked, so the marked-only view must show exactly her.
            r("Cliente") = c : r("Fecha") = Today : r("TotalFactura") = 10D : r("marcar") = (c = "Marta")
            ds.Concursos.AddConcursosRow(r)
        Next
        Dim f = Abrir(ds)

        OnUi(Sub()
                 Dim grid = f.ConcursosDataGridView
                 ' "Lu" matches Luisa and Luis but not Marta, giving 2 rows and 10 + 10 = 20.
                 f.ToolStripTextBox8.Text = "Lu"
                 Assert.Equal(2, grid.RowCount)
                 Assert.Equal(Format(20, "#,#0.00"), f.ToolStripTextBox2.Text)

                 ' The number is read from the first row shown, so the test does not depend on
                 ' which ID the database gave each invoice.
                 f.ToolStripTextBox6.Text = CStr(grid.Rows(0).Cells(0).Value)
                 Assert.Equal(1, grid.RowCount)

                 f.SeleccionadosToolStripMenuItem.PerformClick()
                 Assert.Equal("Marta", grid.Rows.Cast(Of DataGridViewRow)().Single().Cells(2).Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub LasOpcionesDeFacturaSeGuardanYValenAlVolver()
        Dim f = Abrir()
        OnUi(Sub()
                 ' Each option that Abrir stored as "True" is clicked once, which switches it off.
                 ' The tax 10 is applied and the copies 3 saved, each with its own confirmation
                 ' message.
                 f.PonerLaFech2.PerformClick()
                 f.AlCrearNu3.PerformClick()
                 f.CalcularToolStripMenuItem.PerformClick()
                 f.ToolStripTextBox1.Text = "10"
                 f.AplicarCambioToolStripMenuItem.PerformClick()
                 f.ToolStripTextBox5.Text = "3"
                 f.GuardarToolStripMenuItem2.PerformClick()
             End Sub)
        Assert.Contains(Support.Messages, Function(m) m.StartsWith("Se ha guardado la configuración, las nuevas facturas llevarán un impuesto del 10 %"))
        Assert.Contains(Support.Messages, Function(m) m.StartsWith("Se ha guardado la configuración, la próxima ves que se imprima una factura se hará 3 copia"))

        ' Reabrir, not Abrir, is used so the settings just saved are what the new start reads.
        f = Reabrir()
        OnUi(Sub()
                 Assert.False(f.PonerLaFech2.Checked)
                 Assert.False(f.CalcularToolStripMenuItem.Checked)
                 Assert.Equal("3", f.TextBox11.Text)
                 f.ToolStripButton1.PerformClick()
                 ' With the options off, a new invoice gets no line in the grid and no date. The
                 ' stored row shows this as a DBNull date, with the saved rate of 10.
                 Assert.Equal(0, f.ConcursoAvesDataGridView.RowCount)
             End Sub)
        Dim factura = Guardado().Concursos.Single()
        Assert.Equal(10D, factura("otrototal"))
        Assert.Equal(DBNull.Value, factura("Fecha"))
    End Sub

    <Fact>
    Public Sub LaVistaPreviaMuestraLaFacturaConSusTotalesYCopias()
        Dim f = Abrir()
        Dim doc As PrintDocument = Nothing
        Dim pagina As Bitmap = Nothing
        OnUi(Sub()
                 ' The copies are saved before the preview, so the document's PrinterSettings
                 ' carries 2 copies (a Short, hence 2S).
                 f.ToolStripTextBox5.Text = "2"
                 f.GuardarToolStripMenuItem2.PerformClick()
                 NuevaFactura(f, "Ana", "2", "10")
                 ' The queued action receives the preview window, keeps its document and closes it
                 ' so the test is not blocked. Support.PrintPages then renders that document's
                 ' pages.
                 Support.Answer(New Action(Of Form)(Sub(w)
                                                        doc = CType(w, PrintPreviewDialog).Document
                                                        w.Close()
                                                    End Sub))
                 f.ToolStripButton5.PerformClick()
                 Assert.NotNull(doc)
                 Assert.Equal(2S, doc.PrinterSettings.Copies)
                 pagina = CType(Support.PrintPages(doc).Single(), Bitmap)
             End Sub)
        ' Ink in the boxes of the subtotal and the total (drawn at 665,780 and 665,820, 100 × 20).
        Dim escala = pagina.Width / doc.DefaultPageSettings.PaperSize.Width
        For Each y In {780, 820}
            Dim tinta = 0
            ' The sampled area is inset from the 665..765 × 20 box so its border is not counted.
            ' More than 10 dark pixels (brightness below 0.5) means text was drawn in it.
            For x = 667 To 763
                For dy = 3 To 17
                    If pagina.GetPixel(CInt(x * escala), CInt((y + dy) * escala)).GetBrightness() < 0.5 Then tinta += 1
                Next
            Next
            Assert.True(tinta > 10, "sin texto en el recuadro de " & y)
        Next
    End Sub

    <Fact>
    Public Sub ElClienteYLaFechaElegidosEnOtrasVentanasSeGuardanEnLaFactura()
        Dim f = Abrir()
        Dim clientes As New AviCDatosDataSet.CientesDataTable()
        Dim c = clientes.NewCientesRow()
        c("Cliente") = "Granja Sol" : c("Direccion") = "Camino 2" : c("municipio") = "Golmayo" : c("localidad") = "Soria"
        c("criadero") = "C-7" : c("Telefono") = "975 123 456" : c("nif") = "12345678Z"
        clientes.AddCientesRow(c)
        ' The client is stored in the database before the invoices window looks for it, and it is
        ' the only client there.
        Call New CientesTableAdapter().Update(clientes)
        Dim dia = Today.AddDays(-3)
        OnUi(Sub()
                 f.ToolStripButton1.PerformClick()
                 ' Button4 opens the clients window and its ToolStripButton9 passes the current
                 ' client to the invoice. ToolStripButton6 then saves, after which all seven
                 ' fields are found in the stored row.
                 f.Button4.PerformClick()
                 CuniCriav1.My.MyProject.Forms.Clientes.ToolStripButton9.PerformClick()
                 f.ToolStripButton6.PerformClick()
             End Sub)
        Dim factura = Guardado().Concursos.Single()
        ' The column name "Telefono " includes a trailing space and has to be written that way.
        Assert.Equal({"Granja Sol", "Camino 2", "Golmayo", "Soria", "C-7", "975 123 456", "12345678Z"},
                     {factura("Cliente"), factura("Direccion"), factura("Municipio"), factura("Localidad"), factura("NumCriador"),
                      factura("Telefono "), factura("Nif")})

        ' A double click on the date opens the calendar; a day double-clicked there is the invoice's date, saved.
        OnUi(Sub()
                 ' A click count of 2 in the MouseEventArgs makes this a double click. The day
                 ' double-clicked in Calendario is then stored without a further save, and the
                 ' calendar closes.
                 Support.Raise(f.FechaTextBox, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
                 ClicEnElDia(CuniCriav1.My.MyProject.Forms.Calendario.AxMonthView1, dia, 2)
                 Assert.False(CuniCriav1.My.MyProject.Forms.Calendario.Visible)
             End Sub)
        Assert.Equal(dia, Guardado().Concursos.Single()("Fecha"))
    End Sub

    ''' <summary>Clicks a day of a month view (the stand-in of the MonthView control) as a user does; twice is a
    ''' double click.</summary>
    Private Sub ClicEnElDia(vista As AxMSComCtl2.AxMonthView, dia As Date, Optional veces As Integer = 1)
        ' Setting Value first brings the month containing the day into view. The MonthCalendar
        ' inside is then scanned every 3 pixels until HitTest lands on that day's cell, and
        ' MouseUp is raised there once per click wanted.
        Dim cal = CType(vista.Controls(0), MonthCalendar)
        vista.Value = dia
        For y = 0 To cal.Height - 1 Step 3
            For x = 0 To cal.Width - 1 Step 3
                Dim hit = cal.HitTest(x, y)
                If hit.HitArea = MonthCalendar.HitArea.Date AndAlso hit.Time.Date = dia Then
                    For i = 1 To veces
                        Support.Raise(cal, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
                    Next
                    Return
                End If
            Next
        Next
        ' If no point of the calendar falls on the day, the test fails rather than clicking
        ' somewhere else.
        Assert.Fail("no se ve el día " & dia)
    End Sub
End Class
