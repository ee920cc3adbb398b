Imports System.Drawing.Printing
Imports CuniCriav1.AviCDatosDataSetTableAdapters

' Form1's options, currency, skins, breeder data and logo, treatment note and genetics menu, worked through Form1 as
' the program starts it. The settings a test saves are removed at its end, so later tests start from the defaults.
Public Class Form1HandlersTests

    ''' <summary>Starts the program with one rabbit per purchase price given.</summary>
    Private Function ConConejos(ParamArray precios() As Decimal) As CuniCriav1.Form1
        ' Each rabbit is named "Conejo " plus its index and is male, with the purchase price
        ' given. Later tests rely on the second one being "Conejo 1".
        Return Support.Start(Sub()
                                 Dim tabla As New CuniCriav1.AviCDatosDataSet.PajarosDataTable()
                                 For i = 0 To precios.Length - 1
                                     Dim fila = tabla.NewPajarosRow()
                                     fila.Pajaro = "Conejo " & i : fila.Sexo = "M" : fila.PrecioCompra = precios(i)
                                     tabla.AddPajarosRow(fila)
                                 Next
                                 Call New PajarosTableAdapter().Update(tabla)
                             End Sub)
    End Function

    ''' <summary>
    ''' DeleteSetting throws ArgumentException when the key is not there. Catching it lets cleanup
    ''' list keys a failed test never wrote.
    ''' </summary>
    Private Sub Olvidar(ParamArray claves() As String)
        For Each clave In claves
            Try
                DeleteSetting("MyApp", "FormSettings", clave)
            Catch ex As ArgumentException
            End Try
        Next
    End Sub

    Private Function Ajuste(clave As String) As String
        ' A missing key reads as "", so an assertion on an unsaved setting fails clearly.
        Return GetSetting("MyApp", "FormSettings", clave, "")
    End Function

    '''<summary>A double click on a day of a month view (the stand-in raises DateDblClick from its calendar).</summary>
    Private Sub DobleClicEnElDia(vista As AxMSComCtl2.AxMonthView, dia As Date)
        ' Value is set to the day, then the private DateDblClickEvent delegate of AxMonthView is
        ' fetched by reflection and invoked with event args carrying the day. This calls whatever
        ' handler the form attached, exactly as the event would.
        vista.Value = dia
        Dim evento = CType(GetType(AxMSComCtl2.AxMonthView).GetField("DateDblClickEvent", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(vista), [Delegate])
        evento.DynamicInvoke(vista, New AxMSComCtl2.DMonthViewEvents_DateDblClickEvent(dia))
    End Sub

    <Fact>
    Public Sub J24_ElSimboloDeMonedaDaFormatoAlPrecioYSeLeeAlIniciar()
        Try
            Dim main = ConConejos(12.5D)
            Support.OnUi(Sub()
                             main.EuroToolStripMenuItem.PerformClick()
                             ' Cell 8 is the purchase-price column. Each menu choice changes its
                             ' format at once, and the expected text is built with the same format
                             ' string in the current culture.
                             Assert.Equal(12.5D.ToString("#,#0.00 €"), main.PajarosDataGridView.Rows(0).Cells(8).FormattedValue)
                             main.DolarToolStripMenuItem.PerformClick()
                             Assert.Equal(12.5D.ToString("#,#0.00 $"), main.PajarosDataGridView.Rows(0).Cells(8).FormattedValue)
                             Assert.Equal(FormatNumber(12.5D, 2) & " $", main.PrecioCompraTextBox.Text)
                         End Sub)
            ' Only the last choice is kept: the dollar sign.
            Assert.Equal("$", Ajuste("SimboloMoneda2x"))

            ' The second start reads the saved symbol, so "$" appears in TextBox12 and in the grid
            ' without any click.
            main = ConConejos(12.5D)
            Support.OnUi(Sub()
                             Assert.Equal("$", main.TextBox12.Text)
                             Assert.Equal(12.5D.ToString("#,#0.00 $"), main.PajarosDataGridView.Rows(0).Cells(8).FormattedValue)
                             ' UsuarFmoneda starts checked and one click turns it off. Prices then
                             ' show with no symbol, and "False" is stored.
                             main.UsuarFmoneda.PerformClick()
                             Assert.False(main.UsuarFmoneda.Checked)
                             Assert.Equal(12.5D.ToString("#,#0.00"), main.PajarosDataGridView.Rows(0).Cells(8).FormattedValue)
                             Assert.Equal(FormatNumber(12.5D, 2), main.PrecioCompraTextBox.Text)
                         End Sub)
            Assert.Equal("False", Ajuste("useformmoney2x"))
        Finally
            ' Finally removes the keys even when an assertion fails, so later tests start from the
            ' defaults.
            Olvidar("SimboloMoneda2x", "useformmoney2x")
        End Try
    End Sub

    <Fact>
    Public Sub J25_LosDatosYElLogoDelCriadorSalenEnLaFichaImpresa()
        ' A unique temporary file avoids clashes with other runs. The 40 × 30 image is solid red
        ' so its printed copy can be recognised by colour alone.
        Dim logo = Path.Combine(Path.GetTempPath(), "logo" & Guid.NewGuid().ToString("N") & ".png")
        Using imagen As New Bitmap(40, 30)
            Using lapiz = Graphics.FromImage(imagen)
                lapiz.Clear(Color.Red)
            End Using
            imagen.Save(logo, Imaging.ImageFormat.Png)
        End Using
        Try
            Dim main = ConConejos(0D)
            Dim doc As PrintDocument = Nothing
            Dim pagina As Bitmap = Nothing
            Support.OnUi(Sub()
                             main.TabControl2.SelectedIndex = 1
                             main.TextBox13.Text = "Granja Ana"
                             main.TextBox22.Text = "ES-77"
                             ' Saving writes the name and number to avinombrex and avinumerocrix,
                             ' which are checked once back off the UI thread.
                             main.GuardarToolStripMenuItem.PerformClick()
                             ' The queued file answer is given to the open-file dialog of
                             ' InsertarLogo, which loads the image into the picture box.
                             Support.Answer(Support.PickFile(logo))
                             main.InsertarLogoToolStripMenuItem.PerformClick()
                             Assert.NotNull(main.ImageLogoPictureBox.Image)

                             main.TabControl2.SelectedIndex = 8
                             main.Button48.PerformClick()
                             main.CheckBox9.Checked = True
                             main.CheckBox12.Checked = True
                             Support.Answer(New Action(Of Form)(Sub(w)
                                                                    doc = CType(w, PrintPreviewDialog).Document
                                                                    w.Close()
                                                                End Sub))
                             ' The preview is produced with CheckBox9 and CheckBox12 checked, and
                             ' the pixel checks below are made against that state.
                             main.Button21.PerformClick()
                             pagina = CType(Support.PrintPages(doc).Single(), Bitmap)
                         End Sub)
            Assert.Equal("Granja Ana", Ajuste("avinombrex"))
            Assert.Equal("ES-77", Ajuste("avinumerocrix"))
            Dim guardado As New CuniCriav1.AviCDatosDataSet.logotipoDataTable()
            Call New logotipoTableAdapter().Fill(guardado)
            ' The stored bytes must equal the file's bytes exactly, so the logo is kept as the
            ' file was.
            Assert.Equal(File.ReadAllBytes(logo), guardado.Single().ImageLogo)

            ' The 40 × 30 logo is drawn right-aligned at x 760, y 80; the breeder's name in the box at 110,120 (280 × 20).
            Dim escala = pagina.Width / doc.DefaultPageSettings.PaperSize.Width
            ' Right-aligned at x 760, the 40 × 30 logo spans x 720..760 and y 80..110. The point
            ' 740,95 sits in its middle, where red means R above 200 and G below 80.
            Dim punto = pagina.GetPixel(CInt(740 * escala), CInt(95 * escala))
            Assert.True(punto.R > 200 AndAlso punto.G < 80, "sin logo: " & punto.ToString())
            Dim tinta = 0
            ' The area 113..385 × 123..137 lies just inside the name box 110..390 × 120..140, so
            ' the box border is not counted as ink.
            For x = 113 To 385
                For y = 123 To 137
                    If pagina.GetPixel(CInt(x * escala), CInt(y * escala)).GetBrightness() < 0.5 Then tinta += 1
                Next
            Next
            Assert.True(tinta > 10, "sin nombre del criador")

            Support.OnUi(Sub()
                             ' Clearing the logo empties the picture box and also deletes the row
                             ' from logotipo.
                             main.BorrarLogoToolStripMenuItem.PerformClick()
                             Assert.Null(main.ImageLogoPictureBox.Image)
                         End Sub)
            Call New logotipoTableAdapter().Fill(guardado)
            Assert.Equal(0, guardado.Count)
        Finally
            File.Delete(logo)
            ' The list covers every breeder field and pestañapartesx, so nothing this test may
            ' have saved carries into other tests.
            Olvidar("avinombrex", "avinumerocrix", "avidireccionx", "avilocalidadx", "aviprovinciax", "avipaisx", "avicodpostalx", "avinifx", "avitelefonox", "avifaxx", "pestañapartesx")
        End Try
    End Sub

    <Fact>
    Public Sub LosDatosDelCriadorSeBorranSeRecuperanYElNombreSePideAlUsuario()
        Try
            Dim main = Support.Start()
            Support.OnUi(Sub()
                             main.TabControl2.SelectedIndex = 1
                             main.TextBox14.Text = "Calle Mayor 1"
                             main.GuardarToolStripMenuItem.PerformClick()
                             ' Erasing clears only the boxes; the saved value stays. Deshacer then
                             ' brings the address back from it.
                             main.BorrarDatosDelCriadorToolStripMenuItem.PerformClick()
                             Assert.Equal("", main.TextBox14.Text)
                             Assert.Equal("Calle Mayor 1", Ajuste("avidireccionx"))
                             main.DeshacerToolStripMenuItem.PerformClick()
                             Assert.Equal("Calle Mayor 1", main.TextBox14.Text)

                             ' The text answer goes to the name prompt. The Cancel answer goes to
                             ' the prompt the Label33 click opens, and cancelling leaves the name
                             ' as it was.
                             Support.Answer("Criadero Sol")
                             main.NombreDelAviarioToolStripMenuItem.PerformClick()
                             Support.Answer(DialogResult.Cancel)
                             Support.Raise(main.Label33, "Click")
                             Assert.Equal("Criadero Sol", main.Label33.Text)
                         End Sub)
            Assert.Equal("Criadero Sol", Ajuste("NombreAviariox"))
        Finally
            Olvidar("avinombrex", "avinumerocrix", "avidireccionx", "avilocalidadx", "aviprovinciax", "avipaisx", "avicodpostalx", "avinifx", "avitelefonox", "avifaxx", "NombreAviariox", "pestañapartesx")
        End Try
    End Sub

    <Fact>
    Public Sub J26_ElTratamientoSeGuardaYVuelveAlIniciar()
        Try
            Dim main = Support.Start()
            Support.OnUi(Sub()
                             main.TabControl2.SelectedIndex = 2
                             main.TextBox6.Text = "Vacuna"
                             ' Setting Text raises no KeyPress, so the key is raised by hand, as
                             ' typing would, to enable the save button.
                             Support.Raise(main.TextBox6, "KeyPress", New KeyPressEventArgs("a"c))
                             Assert.True(main.Button56.Enabled)
                             ' Worked example: 7 days starting today ends on today + 6, because
                             ' the first day counts. The end is not past, so the state is
                             ' "Vigente".
                             main.TextBox5.Text = "7"
                             Assert.Equal(Today, CDate(main.TextBox4.Text))
                             Assert.Equal(Today.AddDays(6), CDate(main.TextBox3.Text))
                             Assert.Equal("Vigente", main.Label40.Text)
                             main.Button56.PerformClick()
                             ' After saving, the button stays disabled until the next change.
                             Assert.False(main.Button56.Enabled)
                         End Sub)
            Assert.Equal("Vacuna", Ajuste("tratamientonota2x"))

            main = Support.Start()
            Support.OnUi(Sub()
                             ' Another tab is chosen first so that tab 2 is reached by a real
                             ' change of tab, as a user would reach it.
                             main.TabControl2.SelectedIndex = 0
                             main.TabControl2.SelectedIndex = 2
                             Assert.Equal("Vacuna", main.TextBox6.Text)
                             Assert.Equal("7", main.TextBox5.Text)
                             Assert.Equal(Today.AddDays(6), CDate(main.TextBox3.Text))
                         End Sub)
        Finally
            Olvidar("tratamientonota2x", "tratamientodias2x", "tratamientoinicio2x", "tratamientofina2lx", "pestañapartesx")
        End Try
    End Sub

    <Fact>
    Public Sub ElTratamientoTomaFechasDelCalendarioSoloDiasYSeDeshaceOBorra()
        Try
            Dim main = Support.Start()
            Support.OnUi(Sub()
                             main.TabControl2.SelectedIndex = 2
                             Dim letra As New KeyPressEventArgs("x"c)
                             Support.Raise(main.TextBox5, "KeyPress", letra)
                             ' A letter typed in the days box is marked Handled, so it never
                             ' reaches the box.
                             Assert.True(letra.Handled)

                             main.TextBox5.Text = "3"
                             main.Button56.PerformClick()
                             Support.Raise(main.TextBox4, "Click")
                             ' Worked example: 3 days saved from today end on today + 2. Moving
                             ' the start to today − 3 gives (today + 2) − (today − 3) + 1 = 6
                             ' days, still "Vigente".
                             DobleClicEnElDia(main.AxMonthView1, Today.AddDays(-3))
                             Assert.Equal(Today.AddDays(-3), CDate(main.TextBox4.Text))
                             Assert.Equal("6", main.TextBox5.Text)
                             Assert.Equal("Vigente", main.Label40.Text)
                             Support.Raise(main.TextBox3, "Click")
                             ' An end of today − 1 gives (today − 1) − (today − 3) + 1 = 3 days,
                             ' and since that end has passed the state is "Finalizado".
                             DobleClicEnElDia(main.AxMonthView1, Today.AddDays(-1))
                             Assert.Equal("3", main.TextBox5.Text)
                             Assert.Equal("Finalizado", main.Label40.Text)

                             ' Button58 brings the start back to today. Button57 then empties all
                             ' four boxes, shows "Sin Fecha" and enables saving again.
                             main.Button58.PerformClick()
                             Assert.Equal(Today, CDate(main.TextBox4.Text))
                             main.Button57.PerformClick()
                             Assert.Equal("", main.TextBox3.Text & main.TextBox4.Text & main.TextBox5.Text & main.TextBox6.Text)
                             Assert.Equal("Sin Fecha", main.Label40.Text)
                             Assert.True(main.Button56.Enabled)
                         End Sub)
        Finally
            Olvidar("tratamientonota2x", "tratamientodias2x", "tratamientoinicio2x", "tratamientofina2lx", "pestañapartesx")
        End Try
    End Sub

    <Fact>
    Public Sub UnSkinSeAplicaSeGuardaYSeLeeAlIniciar()
        Try
            Dim main = Support.Start()
            Support.OnUi(Sub()
                             main.VistaNegroToolStripMenuItem.PerformClick()
                             Assert.Equal(8, CInt(main.OsSkin1.Style))
                             Assert.Equal(3, CInt(main.OsSkin1.TargetControls))
                             ' Only one skin item may be checked after a choice, so the checked
                             ' names must be exactly this one.
                             Assert.Equal({"VistaNegroToolStripMenuItem"}, main.SkinToolStripMenuItem.DropDownItems.OfType(Of ToolStripMenuItem)().Where(Function(i) i.Checked).Select(Function(i) i.Name))
                         End Sub)
            Assert.Equal("9", Ajuste("sinskingx"))

            ' The second start reads sinskingx and applies the skin again without any click.
            ' SinSkin then clears TargetControls and the check, and stores "0".
            main = Support.Start()
            Support.OnUi(Sub()
                             Assert.Equal(8, CInt(main.OsSkin1.Style))
                             Assert.True(main.VistaNegroToolStripMenuItem.Checked)
                             main.SinSkinToolStripMenuItem.PerformClick()
                             Assert.Equal(0, CInt(main.OsSkin1.TargetControls))
                             Assert.False(main.VistaNegroToolStripMenuItem.Checked)
                         End Sub)
            Assert.Equal("0", Ajuste("sinskingx"))
        Finally
            Olvidar("sinskingx")
        End Try
    End Sub

    <Fact>
    Public Sub LasOpcionesMarcadasSeGuardanYSeLeenAlIniciar()
        Dim claves = {"activarsonidox", "aliniciarultimox", "informecentradox", "gereraimprimex", "ponerfecha2x", "numerpage2x", "orientasionx", "pestañpajarosx", "totalcompradasx", "imagenactivadax"}
        Try
            Dim main = Support.Start()
            Dim antes As Boolean() = Nothing
            ' opciones is a function rather than an array because each start creates a new Form1,
            ' and its items must be read from that instance.
            Dim opciones = Function(f As CuniCriav1.Form1) {f.ActivaSonido, f.AlIniciar, f.InformeCentrado, f.geraimpriclolr, f.ToolStripMenuItem40, f.ToolStripMenuItem41, f.OrientaciónVerticalToolStripMenuItem, f.ToolStripestaña, f.MostAvesC, f.ToolStripMenuItem2}
            Support.OnUi(Sub()
                             ' The initial states are recorded, then each option is clicked once
                             ' to invert it. Two of them must also show or enable their control at
                             ' the same time.
                             antes = opciones(main).Select(Function(o) o.Checked).ToArray()
                             For Each o In opciones(main)
                                 o.PerformClick()
                             Next
                             Assert.Equal(main.MostAvesC.Checked, main.ToolStripTextBox1.Visible)
                             Assert.Equal(main.ToolStripMenuItem2.Checked, main.Button20.Enabled)
                         End Sub)
            main = Support.Start()
            ' After a restart every option must be the opposite of its initial state, which shows
            ' that each one was saved and read back.
            Support.OnUi(Sub() Assert.Equal(antes.Select(Function(c) Not c), opciones(main).Select(Function(o) o.Checked)))
        Finally
            Olvidar(claves)
        End Try
    End Sub

    <Fact>
    Public Sub ElMenuDeGeneticaCopiaPegaYBorraLaEtiquetaPulsada()
        Dim main = ConConejos(0D)
        Support.OnUi(Sub()
                         main.FisicoTextBox.Text = "Negro"
                         ' The right-button press tells the menu which box it was opened on. Copy
                         ' takes from FisicoTextBox and Paste writes into HabitoTextBox, marking
                         ' unsaved changes.
                         Support.Raise(main.FisicoTextBox, "MouseDown", New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0))
                         ' Mono's own edit menu (kept in Control.context_menu) would open ahead of MenuGenetica.
                         Assert.Null(GetType(Control).GetField("context_menu", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main.FisicoTextBox))
                         main.CopiarToolStripMenuItem.PerformClick()
                         Support.Raise(main.HabitoTextBox, "MouseDown", New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0))
                         main.PegarToolStripMenuItem.PerformClick()
                         Assert.Equal("Negro", main.HabitoTextBox.Text)
                         Assert.Equal("Hay cambios sin guardar", main.ToolStripStatusLabel5.Text)
                         ' "Borrar la etiqueta" clears only the box the menu was last opened on,
                         ' so FisicoTextBox keeps its text until "Borrar todas" clears the rest.
                         main.BorrarLaEtiquetaToolStripMenuItem.PerformClick()
                         Assert.Equal("", main.HabitoTextBox.Text)
                         Assert.Equal("Negro", main.FisicoTextBox.Text)
                         main.BorrarTodasLasEtiquetasToolStripMenuItem.PerformClick()
                         Assert.Equal("", main.FisicoTextBox.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub LaRuedaDelRatonPasaAlConejoSiguiente()
        Dim main = ConConejos(1D, 2D)
        Support.OnUi(Sub()
                         main.PajarosDataGridView.CurrentCell = main.PajarosDataGridView.Rows(0).Cells(2)
                         ' A delta of −120 is one notch down and moves from the first rabbit to
                         ' the second, whose name then fills PajaroTextBox.
                         Support.Raise(main.PajarosDataGridView, "MouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, -120))
                         Assert.Equal(1, main.PajarosDataGridView.CurrentCell.RowIndex)
                         Assert.Equal("Conejo 1", main.PajaroTextBox.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub LaVentaRecalculaAlCambiarElPrecioYSuFechaSeEligeEnElCalendario()
        Dim main = ConConejos(1D)
        Support.OnUi(Sub()
                         main.PajarosDataGridView.Rows(0).Cells(1).Selected = True
                         main.TextBox23.Text = "10"
                         main.TextBox24.Text = "20"
                         ' TextBox8 holds the figure followed by a space and more text, so only
                         ' the part before the first space is compared.
                         Assert.Equal(FormatNumber(22, 2), main.TextBox8.Text.Split(" "c)(0))
                         ' A click on TextBox25 opens Calendario, and its controlfechacalendario
                         ' shows "20", the value typed in TextBox24.
                         Support.Raise(main.TextBox25, "Click")
                         Assert.True(CuniCriav1.My.MyProject.Forms.Calendario.Visible)
                         Assert.Equal("20", CuniCriav1.My.MyProject.Forms.Calendario.controlfechacalendario.Text)
                     End Sub)
    End Sub
End Class
