Imports CuniCriav1
Imports CuniCriav1.AviCDatosDataSetTableAdapters

' The registers and pickers: the large register window (Ampliar), the de-registration register (Bajas), the delete
' confirmation (eliminar), breeders (Criadores) and breeds (Variedades), worked from the program's start as a user
' does: Form1's menus and buttons, or the caller forms' buttons, open them in the mode their callers set.
Public Class RegistersTests

    ''' <summary>
    ''' The program's default form instances, the same ones its own menus and buttons open, so a
    ''' form read here after a click is the one that click showed. Under VB's My.Forms rules, an
    ''' instance that was closed and disposed is created anew on the next read.
    ''' </summary>
    Private Shared ReadOnly Property Forms As CuniCriav1.My.MyProject.MyForms
        Get
            Return CuniCriav1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Adds rabbits (criador, jaula, conejo, microchip, sexo, raza) to the register.</summary>
    Private Shared Sub Birds(ParamArray rows()() As String)
        ' Each inner array is positional and needs at least six entries, in the order of the
        ' summary. The rows are built in a detached table whose only use is to carry them to the
        ' adapter.
        Dim t As New AviCDatosDataSet.PajarosDataTable()
        For Each r In rows
            Dim row = t.NewPajarosRow()
            row.Criador = r(0) : row.Jaula = r(1) : row.Pajaro = r(2) : row.Anilla = r(3) : row.Sexo = r(4) : row.Variedad = r(5)
            t.AddPajarosRow(row)
        Next
        ' The rows are still in the Added state, so Update writes every one of them as an insert.
        ' Nothing keeps the table afterwards.
        Call New PajarosTableAdapter().Update(t)
    End Sub

    ''' <summary>Adds de-registrations (fecha, microchip, tatoo, raza, causa, sexo, genotipo, marcado).</summary>
    Private Shared Sub AddBajas(ParamArray rows()() As Object)
        ' The arrays hold Object because the first entry is a date and the last a Boolean. CDate,
        ' CStr and CBool throw on entries that do not convert, which fails the calling test. Entry
        ' 1 lands in datos2100 and entry 3 in datos1100, the columns the breed test later reads
        ' back as microchip and breed.
        Dim t As New AviCDatosDataSet.NodrizasDataTable()
        For Each r In rows
            Dim row = t.NewNodrizasRow()
            row.fecha1 = CDate(r(0)) : row.datos2100 = CStr(r(1)) : row.tatoo = CStr(r(2)) : row.datos1100 = CStr(r(3))
            row.datos3100 = CStr(r(4)) : row.sexo = CStr(r(5)) : row.nuevo300 = CStr(r(6)) : row.marcar1 = CBool(r(7))
            t.AddNodrizasRow(row)
        Next
        Call New NodrizasTableAdapter().Update(t)
    End Sub

    ''' <summary>Adds one season with one pair, one litter of that pair and one kit of that litter.</summary>
    Private Shared Sub Season()
        ' Each level is stored and then read back before the next is built, because a child's link
        ' column takes the parent's key from what the database returned. Row 0 is used, so this
        ' relies on the stored table holding just the row added here.
        Dim ds As New AviCDatosDataSet()
        Dim s = ds.temporada.NewtemporadaRow() : s("año") = "2024" : ds.temporada.AddtemporadaRow(s)
        Call New temporadaTableAdapter().Update(ds.temporada)
        Call New temporadaTableAdapter().Fill(ds.temporada)
        ' The link columns of the pair, litter and kit are set through the string indexer by
        ' column name, each from row 0 of the parent table just filled.
        Dim p = ds.Parejas.NewParejasRow() : p.Pareja = "P1" : p.Jaula = "J1" : p("EnlaceParejas") = ds.temporada(0)("IDtemporada") : ds.Parejas.AddParejasRow(p)
        Call New ParejasTableAdapter().Update(ds.Parejas)
        Call New ParejasTableAdapter().Fill(ds.Parejas)
        ' The litter carries only its link to the pair, and every other column keeps its default.
        Dim l = ds.Puestas.NewPuestasRow() : l("EnlacePuesta") = ds.Parejas(0).IDparejas : ds.Puestas.AddPuestasRow(l)
        Call New PuestasTableAdapter().Update(ds.Puestas)
        Call New PuestasTableAdapter().Fill(ds.Puestas)
        Dim k = ds.Crias.NewCriasRow() : k.Anilla = "K1" : k("EnlaceCrias") = ds.Puestas(0)("IDpuestas") : ds.Crias.AddCriasRow(k)
        ' The kit is the last level, so it is stored without being read back.
        Call New CriasTableAdapter().Update(ds.Crias)
    End Sub

    ''' <summary>
    ''' Reads everything back through fresh adapters into a new dataset, so assertions see what
    ''' actually reached the database and not the open forms' in-memory rows. Each call runs ten
    ''' fills, and the tests call it again after each step they check.
    ''' </summary>
    Private Shared Function Stored() As AviCDatosDataSet
        Dim ds As New AviCDatosDataSet()
        Call New PajarosTableAdapter().Fill(ds.Pajaros)
        Call New NodrizasTableAdapter().Fill(ds.Nodrizas)
        Call New CriadoresTableAdapter().Fill(ds.Criadores)
        Call New EspeciesTableAdapter().Fill(ds.Especies)
        Call New temporadaTableAdapter().Fill(ds.temporada)
        Call New ParejasTableAdapter().Fill(ds.Parejas)
        Call New PuestasTableAdapter().Fill(ds.Puestas)
        Call New CriasTableAdapter().Fill(ds.Crias)
        Call New ConcursosTableAdapter().Fill(ds.Concursos)
        Call New ConcursoAvesTableAdapter().Fill(ds.ConcursoAves)
        Return ds
    End Function

    ''' <summary>Clicks the button with that text in a modal dialog (the print dialog's "OK").</summary>
    Private Shared Function ClickIn(text As String) As Action(Of Form)
        ' The handler picks, among the controls Support.AllControls returns for the dialog, the
        ' first button whose text matches exactly. When none matches, First throws and the test
        ' fails.
        Return Sub(f) Support.AllControls(f).OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Function

    ''' <summary>Types a key into a text box as the keyboard does (KeyPress, then the character).</summary>
    Private Shared Sub Key(box As TextBox, c As Char)
        ' A KeyPress handler may set Handled to reject the key or replace KeyChar. The character
        ' is written only if not handled, and through SelectedText, so it replaces any selection
        ' at the caret. With "Luna" and the caret at 4, typing x gives "Lunax".
        Dim e As New KeyPressEventArgs(c)
        Support.Raise(box, "KeyPress", e)
        If Not e.Handled Then box.SelectedText = e.KeyChar
    End Sub

    ' ---------------------------------------------------------------- Ampliar

    <Fact>
    Public Sub J28_BrowseAndSearchTheRegisterInTheLargeWindow()
        ' Three rabbits: cages A1 and A3 start with A, chips ES-1 and ES-2 start with ES, and only
        ' Sol belongs to a breeder starting "Afijo N". The searches below rely on these counts.
        Dim main = Support.Start(Sub() Birds({"Afijo Sur", "A1", "Luna", "ES-1", "H", "Rex"}, {"Afijo Norte", "B2", "Sol", "ES-2", "M", "Belier"}, {"Afijo Sur", "A3", "Nube", "FR-3", "M", "Rex"}))
        Support.OnUi(Sub()
                         ' The main window's toolbar button opens the large window with every
                         ' stored rabbit, here three.
                         main.ToolStripButton33.PerformClick()
                         Dim a = Forms.Ampliar
                         Dim grid = a.PajarosDataGridView
                         Assert.Equal(3, grid.RowCount)
                         main.Laágenesdatos.PerformClick()
                         ' ToolStripButton6 toggles GroupBox1: this first press shows it, and the
                         ' press further down hides it again.
                         a.ToolStripButton6.PerformClick()
                         Assert.True(a.GroupBox1.Visible)
                         Support.Raise(a.PictureBox1, "DoubleClick")
                         ' Typing in the cage box filters at once: cages A1 and A3 begin with A,
                         ' giving two rows. The box's width of 60 is checked as well.
                         a.ToolStripTextBox1.Text = "A"
                         Assert.Equal(2, grid.RowCount)
                         Assert.Equal(60, a.ToolStripTextBox1.Width)
                         a.ToolStripButton8.PerformClick()
                         Assert.Equal(2, grid.RowCount)
                         ' The count in the label shows the chip search is not combined with the
                         ' cage search: ES-1 and ES-2 give two, whereas cage A together with ES
                         ' would leave only ES-1.
                         a.ToolStripTextBox5.Text = "ES"
                         Assert.Equal("2 Registros por: ES", a.ToolStripMenuItem4.Text)
                         ' The breeder search leaves only Sol, whose name sits in column 2.
                         a.ToolStripTextBox3.Text = "Afijo N"
                         Assert.Equal("Sol", grid.Rows(0).Cells(2).Value)
                         ' ToolStripButton11 drops the search and brings back all three rows.
                         a.ToolStripButton11.PerformClick()
                         Assert.Equal(3, grid.RowCount)
                         a.ToolStripButton6.PerformClick()
                         Assert.False(a.GroupBox1.Visible)
                         main.Lgenecarpeta.PerformClick()
                     End Sub)
        ' Across every click in this run, exactly one message box appears, with this text.
        Assert.Equal({"No existe imagen"}, Support.Messages)
    End Sub

    <Fact>
    Public Sub J29_PrintTheRegisterFromTheLargeWindow()
        Dim main = Support.Start(Sub() Birds({"Afijo Sur", "A1", "Luna", "ES-1", "H", "Rex"}, {"Afijo Norte", "B2", "Sol", "ES-2", "M", "Belier"}))
        ' The preview handler collects each preview's page images here and records whether the
        ' cost column was visible while the preview was open. costShown starts True, so the final
        ' assert can only pass if the preview saw the column hidden.
        Dim pages As New List(Of Image)
        Dim costShown As Boolean = True
        Support.OnUi(Sub()
                         main.ToolStripButton33.PerformClick()
                         Dim a = Forms.Ampliar
                         ' Unchecking the cost item on the main window is what asks the print to
                         ' leave column 8, the cost, out.
                         main.CostoToolStripMenuItem1.Checked = False
                         Dim preview = CType(Sub(f As Form)
                                                 costShown = a.PajarosDataGridView.Columns(8).Visible
                                                 pages.AddRange(Support.PreviewPages(CType(f, PrintPreviewDialog)))
                                                 f.Close()
                                             End Sub, Action(Of Form))
                         ' Two print runs, each answered in order by the print dialog's OK and
                         ' then the preview handler, which closes the preview once its pages are
                         ' taken.
                         Support.Answer(ClickIn("OK"), preview, ClickIn("OK"), preview)
                         ' Two presses, so the two runs together must yield the two pages counted
                         ' at the end.
                         a.ToolStripButton4.PerformClick()
                         a.ToolStripButton4.PerformClick()
                         ' After printing, column 8 is shown again, so hiding it lasts only for
                         ' the print.
                         Assert.True(a.PajarosDataGridView.Columns(8).Visible)
                     End Sub)
        Assert.False(costShown)
        Assert.Equal(2, pages.Count)
    End Sub

    <Fact>
    Public Sub J30_PutTheSelectedRabbitIntoAPedigreeLabel()
        Dim main = Support.Start(Sub() Birds({"Afijo Sur", "A1", "Luna", "ES-1", "H", "Rex"}, {"Afijo Norte", "B2", "Sol", "ES-2", "M", "Belier"}))
        Dim child As String = Nothing
        Support.OnUi(Sub()
                         ' The main window's current rabbit is the one whose father fields receive
                         ' the choice. Its name is kept to find its row in the database
                         ' afterwards.
                         child = CStr(CType(main.PajarosBindingSource.Current, DataRowView)("Pajaro"))
                         ' A left press on the father label marks it as the label the next pick
                         ' goes to. AgregarAve then opens the large window for choosing.
                         Support.Raise(main.Texmpadre, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                         main.AgregarAveToolStripMenuItem.PerformClick()
                         Dim a = Forms.Ampliar
                         ' Row 1 is Sol. ToolStripButton7 writes its name, chip and breed into the
                         ' label as three lines and closes the large window.
                         a.PajarosDataGridView.CurrentCell = a.PajarosDataGridView.Rows(1).Cells(2)
                         a.ToolStripButton7.PerformClick()
                         Assert.True(a.IsDisposed)
                         Assert.Equal("Sol" & vbNewLine & "ES-2" & vbNewLine & "Belier", main.Texmpadre.Text)
                     End Sub)
        ' The father fields are already in the database though no save was clicked here, so
        ' applying the choice stores it.
        Dim saved = Stored().Pajaros.Select("Pajaro = '" & child & "'")(0)
        Assert.Equal({"Sol", "ES-2", "Belier"}, {saved("FPadre"), saved("FPadreAnilla"), saved("FPadreVariedad")})
    End Sub

    <Fact>
    Public Sub J30_ValuesLongerThan100AreCutAndTheMotherLabelTakesThem()
        ' A chip of 105 sevens, five more than the 100 that the label and the stored FMadreAnilla
        ' keep.
        Dim chip = New String("7"c, 105)
        Dim main = Support.Start(Sub() Birds({"Afijo Sur", "A1", "Luna", chip, "H", "Rex"}))
        Support.OnUi(Sub()
                         ' Pressing on the mother label routes the pick there, and
                         ' ToolStripMenuItem12 then transfers the current row, the only one
                         ' stored.
                         Support.Raise(main.Texmadre, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                         main.AgregarAveToolStripMenuItem.PerformClick()
                         Forms.Ampliar.ToolStripMenuItem12.PerformClick()
                         ' The 105 characters are cut to their first 100: the 5 extra sevens are
                         ' dropped both in the box and in the stored row.
                         Assert.Equal(New String("7"c, 100), main.FMadreAnillaTextBox.Text)
                     End Sub)
        Assert.Equal(New String("7"c, 100), Stored().Pajaros(0)("FMadreAnilla"))
    End Sub

    ' ---------------------------------------------------------------- Bajas

    ''' <summary>Right-clicks a box: the mouse button down, then the context-menu message that its release sends.</summary>
    Private Shared Sub RightClick(box As Control)
        ' The press is with the right button at (2,2), so handlers that check the button on
        ' MouseDown see a right click.
        Support.Raise(box, "MouseDown", New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0))
        ' &H7B is the Windows context-menu message. Its wParam is the box's own handle, and an
        ' lParam of -1 carries no screen point, as when the keyboard's menu key sends it. Reading
        ' Handle creates the window handle if the box has none yet.
        Dim m = Message.Create(box.Handle, &H7B, box.Handle, New IntPtr(-1))
        ' WndProc is protected, so it is reached by reflection. The control's own handling then
        ' shows its context menu, which the Visible checks below confirm.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {m})
    End Sub

    <Fact>
    Public Sub J33_MaintainTheDeRegistrationRegister()
        ' Starts with an empty database.
        Dim main = Support.Start()
        Support.OnUi(Sub()
                         main.BajasToolStripMenuItem1.PerformClick()
                         Dim b = Forms.Bajas
                         ' ToolStripButton1 adds a new de-registration; with the register empty,
                         ' the grid then shows only that row.
                         b.ToolStripButton1.PerformClick()
                         Assert.Equal(1, b.NodrizasDataGridView.RowCount)
                         ' The digit is typed rather than assigned, so the box's KeyPress handling
                         ' runs as it does for the user.
                         Key(b.Datos2100TextBox, "9"c)
                         b.Nombre300TextBox.Text = "Luna"
                         ' Each right click opens the menu tied to that box, and the chosen item
                         ' fills the box. The stored row later shows "Muerte", "H" and "?" from
                         ' these three menus.
                         RightClick(b.Datos3100TextBox)
                         Assert.True(b.Contcausas.Visible)
                         b.MueteToolStripMenuItem.PerformClick()
                         RightClick(b.SexoTextBox1)
                         Assert.True(b.Sexo.Visible)
                         b.ToolStripMenuItem9.PerformClick()
                         RightClick(b.EdadTextBox)
                         Assert.True(b.edaddelconejo.Visible)
                         b.CalcularToolStripMenuItem.PerformClick()
                         ' After a save nothing is pending, so ToolStripButton21, the undo used in
                         ' the next test, is disabled.
                         b.GastosBindingNavigatorSaveItem.PerformClick()
                         Assert.False(b.ToolStripButton21.Enabled)
                         Dim grid = b.NodrizasDataGridView
                         ' The date is picked through the calendar: editing the date cell, then a
                         ' double click on the grid, opens Calendario, whose month view gets the
                         ' double click on the chosen day.
                         grid.CurrentCell = grid.Rows(0).Cells(1)
                         grid.Focus()
                         grid.BeginEdit(True) ' Mono's double click on a cell opens its editor
                         Support.Raise(grid, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
                         ParejasTests.DobleClic(Forms.Calendario.AxMonthView1, #12/11/2026#)
                         ' The caret sits at 4, after "Luna", so the typed x makes "Lunax". The
                         ' second save stores both the date and the name.
                         b.Nombre300TextBox.Focus() : b.Nombre300TextBox.Select(4, 0)
                         Key(b.Nombre300TextBox, "x"c)
                         b.GastosBindingNavigatorSaveItem.PerformClick()
                         Assert.Equal(#12/11/2026#, grid.Rows(0).Cells(1).Value)
                     End Sub)
        Dim row = Stored().Nodrizas.Single()
        Assert.Equal({"9", "Lunax", "Muerte", "H", "?", #12/11/2026#}, {row("datos2100"), row("nombre300"), row("datos3100"), row("sexo"), row("edad"), row("fecha1")})
        Support.OnUi(Sub()
                         Dim b = Forms.Bajas
                         ' Deleting only marks the row; the database still has it until the save
                         ' that follows.
                         b.ToolStripButton3.PerformClick()
                         Assert.Equal(1, Stored().Nodrizas.Count)
                         b.GastosBindingNavigatorSaveItem.PerformClick()
                     End Sub)
        Assert.Empty(Stored().Nodrizas)
        ' The main window's own dataset holds no de-registrations either.
        Support.OnUi(Sub() Assert.Equal(0, main.AviCDatosDataSet.Nodrizas.Count))
    End Sub

    <Fact>
    Public Sub J33_UnsavedChangesBlockANewBajaAskOnCloseAndCanBeUndone()
        Dim main = Support.Start(Sub() AddBajas({#1/5/2024#, "ES-1", "T1", "Rex", "Muerte", "M", "AaBb", False}))
        Support.OnUi(Sub()
                         main.BajasToolStripMenuItem1.PerformClick()
                         Dim b = Forms.Bajas
                         ' A typed key leaves the form with unsaved changes, so the add that
                         ' follows is refused with the first message and the grid keeps its single
                         ' row.
                         Key(b.TatooTextBox, "7"c)
                         b.ToolStripButton1.PerformClick()
                         Assert.Equal(1, b.NodrizasDataGridView.RowCount)
                         ' Answering No to the close question keeps the form open instead of
                         ' disposing it.
                         Support.Answer(DialogResult.No)
                         b.Close()
                         Assert.False(b.IsDisposed)
                         ' ToolStripButton21 undoes the pending change, so the tattoo box shows
                         ' the stored "T1" again.
                         b.ToolStripButton21.PerformClick()
                         Assert.Equal("T1", b.TatooTextBox.Text)
                         ' With nothing pending the add goes through, and the database already
                         ' holds two rows, so a new de-registration is stored as soon as it is
                         ' added. Closing then asks nothing and disposes the form.
                         b.ToolStripButton1.PerformClick()
                         Assert.Equal(2, Stored().Nodrizas.Count)
                         b.Close()
                         Assert.True(b.IsDisposed)
                     End Sub)
        ' Only the refused add and the close question produced messages.
        Assert.Equal({"Guardar o cancelar los cambios realizados antes de ejecutar este comando",
                      "Hay cambios sin guardar deseas salir de todas formas?"}, Support.Messages)
        Support.OnUi(Sub()
                         ' Reopening from the menu gives a new instance, since the previous one
                         ' was disposed.
                         main.BajasToolStripMenuItem1.PerformClick()
                         Dim b = Forms.Bajas
                         ' Two deletes, then a save that removes both stored rows, then a delete
                         ' on the empty register that only reports there is nothing to delete.
                         b.ToolStripButton3.PerformClick()
                         b.ToolStripButton3.PerformClick()
                         b.GastosBindingNavigatorSaveItem.PerformClick()
                         b.ToolStripButton3.PerformClick()
                     End Sub)
        Assert.Equal("No hay registros para eliminar", Support.Messages.Last())
    End Sub

    <Fact>
    Public Sub J34_SearchTheDeRegistrationRegister()
        ' Seed: chips ES-1, ES-2, FR-3; tattoos T1, T2, X3; breeds Rex, Belier, Rex; causes
        ' Muerte, Donación, Adopción; genotypes AaBb, Ccdd, AaBb; only the second row is marked.
        ' Each count below follows from this table.
        Dim main = Support.Start(Sub() AddBajas({#1/5/2024#, "ES-1", "T1", "Rex", "Muerte", "M", "AaBb", False},
                                             {#2/6/2024#, "ES-2", "T2", "Belier", "Donación", "H", "Ccdd", True},
                                             {#3/7/2024#, "FR-3", "X3", "Rex", "Adopción", "H", "AaBb", False}))
        Support.OnUi(Sub()
                         main.BajasToolStripMenuItem1.PerformClick()
                         Dim b = Forms.Bajas
                         Dim grid = b.NodrizasDataGridView
                         Assert.Equal(3, grid.RowCount)
                         ' All five search boxes are 70 wide.
                         Assert.All({b.ToolStripTextBox6, b.ToolStripTextBox7, b.ToolStripTextBox8, b.ToolStripTextBox9, b.ToolStripTextBox1}, Sub(t) Assert.Equal(70, t.Width))
                         grid.CurrentCell = grid.Rows(2).Cells(2)
                         ' Each box replaces the previous search rather than narrowing it: ES
                         ' gives ES-1 and ES-2, then X alone gives X3, and Rex gives ES-1 and
                         ' FR-3.
                         b.ToolStripTextBox7.Text = "ES"
                         Assert.Equal(2, grid.RowCount)
                         b.ToolStripTextBox8.Text = "X"
                         Assert.Equal(1, grid.RowCount)
                         b.ToolStripTextBox9.Text = "Rex"
                         Assert.Equal(2, grid.RowCount)
                         ' The cause search "Don" finds only Donación, the ES-2 row. "AaB" in the
                         ' genotype box then matches ES-1 and FR-3.
                         b.ToolStripTextBox2.Text = "Don"
                         Assert.Equal("ES-2", grid.Rows(0).Cells(2).Value)
                         b.ToolStripTextBox1.Text = "AaB"
                         Assert.Equal(2, grid.RowCount)
                         ' ToolStripButton10 leaves two rows and ToolStripButton14 one, matching
                         ' the seed's two unmarked rows and one marked row.
                         b.ToolStripButton10.PerformClick()
                         Assert.Equal(2, grid.RowCount)
                         b.ToolStripButton14.PerformClick()
                         Assert.Equal(1, grid.RowCount)
                         ' The date is typed in the current culture's short format, and it finds
                         ' the ES-1 row.
                         b.ToolStripTextBox6.Text = #1/5/2024#.ToShortDateString()
                         Assert.Equal("ES-1", grid.Rows(0).Cells(2).Value)
                         ' ToolStripButton2 clears the search. ZZ then matches nothing, and a
                         ' press on the empty grid must still raise no exception.
                         b.ToolStripButton2.PerformClick()
                         Assert.Equal(3, grid.RowCount)
                         b.ToolStripTextBox7.Text = "ZZ"
                         Assert.Equal(0, grid.RowCount)
                         Support.Raise(grid, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                     End Sub)
    End Sub

    ' ---------------------------------------------------------------- eliminar

    <Fact>
    Public Sub J40_ConfirmTheDeletionOfOneOrSeveralRabbits()
        ' Four rabbits with empty chips and breeds; only names and cages matter for the deletions.
        Dim main = Support.Start(Sub() Birds({"A", "1", "Luna", "", "H", ""}, {"A", "2", "Sol", "", "M", ""}, {"A", "3", "Nube", "", "M", ""}, {"A", "4", "Copo", "", "M", ""}))
        Support.OnUi(Sub()
                         Dim grid = main.PajarosDataGridView
                         ' Row 1 is Sol. With one rabbit picked, the confirmation is titled for a
                         ' single rabbit, and Cancel deletes nothing.
                         grid.CurrentCell = grid.Rows(1).Cells(2)
                         main.ToolStripButton15.PerformClick()
                         Dim d = Forms.eliminar
                         Assert.Equal("Eliminar un conejo", d.Text)
                         d.Cancel_Button.PerformClick()
                         Assert.Equal(4, Stored().Pajaros.Count)
                         ' The delete is asked while a grid cell is being edited, and OK then
                         ' removes Sol from the database at once.
                         grid.BeginEdit(True)
                         main.ToolStripButton15.PerformClick()
                         Forms.eliminar.OK_Button.PerformClick()
                         Assert.Equal({"Luna", "Nube", "Copo"}, Stored().Pajaros.Select(Function(r) r.Pajaro))
                         ' Row 0 is current and rows 1 and 2 are selected, which makes the title
                         ' plural. Afterwards only Luna is left, so Nube and Copo were deleted and
                         ' the current row was kept.
                         grid.CurrentCell = grid.Rows(0).Cells(2)
                         grid.Rows(1).Selected = True
                         grid.Rows(2).Selected = True
                         main.ToolStripButton15.PerformClick()
                         Assert.Equal("Eliminar varios ejemplares", Forms.eliminar.Text)
                         Forms.eliminar.OK_Button.PerformClick()
                     End Sub)
        Assert.Equal("Luna", Stored().Pajaros.Single().Pajaro)
    End Sub

    <Fact>
    Public Sub J40_ConfirmTheDeletionOfAPairALitterAndASeason()
        ' One season, with one pair, one litter and one kit.
        Dim main = Support.Start(AddressOf Season)
        Support.OnUi(Sub()
                         main.ToolStripMenuItem48.PerformClick()
                         Dim p = Forms.parejas
                         ' The parejas buttons are raised through their Click event. Each one
                         ' opens the confirmation with its own title, and OK deletes that level.
                         Support.Raise(p.Button29, "Click")
                         Assert.Equal("Eliminar camada", Forms.eliminar.Text)
                         Forms.eliminar.OK_Button.PerformClick()
                     End Sub)
        Dim ds = Stored()
        ' Only the litter went; the season and the pair remain.
        Assert.Equal({1, 1, 0}, {ds.temporada.Count, ds.Parejas.Count, ds.Puestas.Count})
        Support.OnUi(Sub()
                         Support.Raise(Forms.parejas.Button26, "Click")
                         Assert.Equal("Eliminar parejas", Forms.eliminar.Text)
                         Forms.eliminar.OK_Button.PerformClick()
                     End Sub)
        Assert.Empty(Stored().Parejas)
        Support.OnUi(Sub()
                         Support.Raise(Forms.parejas.Button44, "Click")
                         Assert.Equal("Eliminar Temporada de cría", Forms.eliminar.Text)
                         Forms.eliminar.OK_Button.PerformClick()
                     End Sub)
        Assert.Empty(Stored().temporada)
    End Sub

    <Fact>
    Public Sub J40_ConfirmTheDeletionOfAnInvoice()
        ' One invoice row with only the client set.
        Dim main = Support.Start(Sub()
                                     Dim ds As New AviCDatosDataSet()
                                     Dim c = ds.Concursos.NewConcursosRow() : c("Cliente") = "Ana" : ds.Concursos.AddConcursosRow(c)
                                     Call New ConcursosTableAdapter().Update(ds.Concursos)
                                 End Sub)
        Support.OnUi(Sub()
                         ' ToolStripButton17 opens the invoices. Their ToolStripButton2 asks for
                         ' the confirmation, and OK removes the one invoice.
                         main.ToolStripButton17.PerformClick()
                         Forms.facturas.ToolStripButton2.PerformClick()
                         Assert.Equal("Eliminar factura", Forms.eliminar.Text)
                         Forms.eliminar.OK_Button.PerformClick()
                     End Sub)
        Assert.Empty(Stored().Concursos)
    End Sub

    ' ---------------------------------------------------------------- Criadores

    ''' <summary>Lays one breeder in the register.</summary>
    Private Shared Sub Breeder(name As String, phone As String)
        Dim t As New AviCDatosDataSet.CriadoresDataTable()
        Dim r = t.NewCriadoresRow() : r.Criadores = name : r.Telefono = phone : t.AddCriadoresRow(r)
        Call New CriadoresTableAdapter().Update(t)
    End Sub

    <Fact>
    Public Sub J38_MaintainBreeders()
        ' One stored breeder, whose phone 900 is what the search for 90 later finds.
        Dim main = Support.Start(Sub() Breeder("Granja Vieja", "900"))
        Support.OnUi(Sub()
                         main.CriadoresToolStripMenuItem.PerformClick()
                         Dim c = Forms.Criadores
                         ' Button7, which in a later test hands the chosen breeder to the pair
                         ' window, is disabled when the window is opened from the main menu.
                         Assert.False(c.Button7.Enabled)
                         ' The navigator's add, edit and save store a second breeder. Its delete
                         ' leaves a pending change that keeps save enabled until the next save.
                         c.BindingNavigatorAddNewItem.PerformClick()
                         c.CriadoresTextBox.Text = "Conejar del Sur"
                         Key(c.TelefonoTextBox, "5"c)
                         c.CriadoresBindingNavigatorSaveItem.PerformClick()
                         c.BindingNavigatorDeleteItem.PerformClick()
                         Assert.True(c.CriadoresBindingNavigatorSaveItem.Enabled)
                         c.CriadoresBindingNavigatorSaveItem.PerformClick()
                         ' The menu's own new and save items store Granja Norte with 600 and then
                         ' Granja Este; EliminarToolStripMenuItem is the menu's delete.
                         c.NuevoCriadorToolStripMenuItem.PerformClick()
                         c.CriadoresTextBox.Text = "Granja Norte"
                         c.TelefonoTextBox.Text = "600"
                         c.GuardarToolStripMenuItem.PerformClick()
                         c.NuevoCriadorToolStripMenuItem.PerformClick()
                         c.CriadoresTextBox.Text = "Granja Este"
                         c.GuardarToolStripMenuItem.PerformClick()
                         c.EliminarToolStripMenuItem.PerformClick()
                         c.CriadoresDataGridView.CurrentCell = c.CriadoresDataGridView.Rows(1).Cells(0)
                         Assert.Equal(180, c.buscarcriadores.Width)
                         ' The search looks at name and phone: "Granja N" finds Granja Norte, and
                         ' "90" finds the breeder with phone 900. ToolStripLabel3 shows the count.
                         c.buscarcriadores.Text = "Granja N"
                         Assert.Equal(1, c.CriadoresDataGridView.RowCount)
                         c.buscarcriadores.Text = "90"
                         Assert.Equal(1, c.CriadoresDataGridView.RowCount)
                         Assert.Equal("1", c.ToolStripLabel3.Text)
                         ' Two deletes on the filtered grid.
                         c.EliminarToolStripMenuItem.PerformClick()
                         c.EliminarToolStripMenuItem.PerformClick()
                     End Sub)
        ' One message box appears over the whole run.
        Assert.Single(Support.Messages)
        ' Only Granja Norte with 600 is left, so the other three breeders were all removed.
        Assert.Equal({"Granja Norte/600"}, Stored().Criadores.Select(Function(r) r.Criadores & "/" & r.Telefono))
    End Sub

    <Fact>
    Public Sub J38_LongTextsAndAMissingWebSiteAreReported()
        ' A 191-character name with no website. One more typed character is enough for the length
        ' message, and ToolStripButton2 reports the missing website.
        Dim main = Support.Start(Sub() Breeder(New String("c"c, 191), ""))
        Support.OnUi(Sub()
                         main.CriadoresToolStripMenuItem.PerformClick()
                         Dim c = Forms.Criadores
                         Key(c.CriadoresTextBox, "x"c)
                         c.ToolStripButton2.PerformClick()
                     End Sub)
        Assert.Equal({"Muchos caracteres para la etiqueta criadores", "No se puede, no hay sitio Web para conectar ..."}, Support.Messages)
    End Sub

    <Fact>
    Public Sub J38_ApplyABreederToAPairToSalesAndToTheSalesFilter()
        Dim main = Support.Start(Sub()
                                     Season()
                                     Breeder("Granja Norte", "600")
                                 End Sub)
        Support.OnUi(Sub()
                         main.ToolStripMenuItem48.PerformClick()
                         Dim p = Forms.parejas
                         ' Button14 opens the breeders from the pair window. Button7 there applies
                         ' the only breeder to the pair and enables the pair's ToolStripButton2.
                         p.Button14.PerformClick()
                         Forms.Criadores.Button7.PerformClick()
                         Assert.Equal("Granja Norte", p.CriadorTextBox.Text)
                         Assert.True(p.ToolStripButton2.Enabled)
                         main.ToolStripMenuItem49.PerformClick()
                         Dim g = Forms.gastos
                         ' Tab 1 holds sales. ToolStripButton3 adds a sale, and a double click on
                         ' its column 1 opens the breeders, whose ToolStripMenuItem1 writes the
                         ' breeder into that cell.
                         g.TabControl1.SelectedIndex = 1
                         g.ToolStripButton3.PerformClick()
                         DoubleClickCell(g.VentasDataGridView, 0, 1)
                         Forms.Criadores.ToolStripMenuItem1.PerformClick()
                         Assert.Equal("Granja Norte", g.VentasDataGridView.Rows(0).Cells(1).Value)
                         ' The sales filter opens the breeders too, and here a double click on
                         ' their grid applies the choice. DoEvents runs pending window messages
                         ' before the combo box is read.
                         g.ClientesToolStripMenuItem1asd.PerformClick()
                         Support.Raise(Forms.Criadores.CriadoresDataGridView, "DoubleClick")
                         Application.DoEvents()
                         Assert.Equal("Granja Norte", g.ToolStripComboBox1asd.Text)
                     End Sub)
    End Sub

    ' ---------------------------------------------------------------- Variedades

    <Fact>
    Public Sub J74_MaintainBreeds()
        Dim main = Support.Start()
        Support.OnUi(Sub()
                         ' Button12 on the main window opens the breeds window.
                         Support.Raise(main.Button12, "Click")
                         Dim v = Forms.Variedades
                         ' A new breed saved with an empty name gives the only message of the run.
                         ' Rex and Belier are then saved.
                         v.Button7.PerformClick()
                         v.Button1.PerformClick()
                         v.TextBox2.Text = "Rex"
                         v.Button1.PerformClick()
                         v.Button7.PerformClick()
                         v.TextBox2.Text = "Belier"
                         v.Button1.PerformClick()
                         Assert.Equal(2, v.EspeciesDataGridView.RowCount)
                         ' Row 1 is Belier; the filter "Be" leaves it alone, and the box is 80
                         ' wide.
                         v.EspeciesDataGridView.CurrentCell = v.EspeciesDataGridView.Rows(1).Cells(1)
                         Assert.Equal(80, v.ToolStripTextBox1.Width)
                         v.ToolStripTextBox1.Text = "Be"
                         Assert.Equal(1, v.EspeciesDataGridView.RowCount)
                         ' Two presses leave Apliiedad as it started. ToolStripButton6 then
                         ' deletes the current breed, Belier, so only Rex is stored.
                         v.Apliiedad.PerformClick()
                         v.Apliiedad.PerformClick()
                         v.ToolStripButton6.PerformClick()
                         v.Close()
                         ' The closed window was disposed, so this click shows a new one, whose
                         ' Apliiedad is unchecked.
                         Support.Raise(main.Button12, "Click")
                         Assert.False(Forms.Variedades.Apliiedad.Checked)
                     End Sub)
        Assert.Equal("Rex", Stored().Especies.Single()("Especies"))
        Assert.Equal({"La etiqueta razas esta vacía"}, Support.Messages)
    End Sub

    ''' <summary>Lays the breeds Rex and Belier for the pickers.</summary>
    Private Shared Sub Breeds()
        ' Rex is added before Belier, and the sales filter step relies on Belier being row 1.
        Dim t As New AviCDatosDataSet.EspeciesDataTable()
        For Each n In {"Rex", "Belier"}
            Dim r = t.NewEspeciesRow() : r.Especies = n : t.AddEspeciesRow(r)
        Next
        Call New EspeciesTableAdapter().Update(t)
    End Sub

    ''' <summary>Picks the breed Belier in the open breeds window and applies it.</summary>
    Private Shared Sub ApplyBelier()
        Dim v = Forms.Variedades
        ' Finds Belier by its text in column 1, so row order does not matter; First throws if the
        ' grid lacks it.
        Dim row = v.EspeciesDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Belier")
        v.EspeciesDataGridView.CurrentCell = row.Cells(1)
        ' Button2 applies the current breed to whatever the window was opened for, and it must
        ' also close the window.
        v.Button2.PerformClick()
        Assert.True(v.IsDisposed)
    End Sub

    <Fact>
    Public Sub J74_ApplyABreedToTheRabbitAndItsParents()
        Dim main = Support.Start(Sub()
                                     Breeds()
                                     Birds({"A", "1", "Luna", "", "H", "Rex"})
                                 End Sub)
        Support.OnUi(Sub()
                         ' Button6, Button12 and Button13 open the breeds for the rabbit, its
                         ' father and its mother. Each choice fills the matching box and leaves
                         ' the rabbit with unsaved changes.
                         Support.Raise(main.Button6, "Click") : ApplyBelier()
                         Support.Raise(main.Button12, "Click") : ApplyBelier()
                         Support.Raise(main.Button13, "Click") : ApplyBelier()
                         Assert.Equal({"Belier", "Belier", "Belier"}, {main.VariedadTextBox.Text, main.FPadreVariedadTextBox.Text, main.FMadreVariedadTextBox.Text})
                         Assert.Equal("Hay cambios sin guardar", main.ToolStripStatusLabel5.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub J74_ApplyABreedToAPairAndToItsKits()
        Dim main = Support.Start(Sub()
                                     Breeds()
                                     Season()
                                 End Sub)
        Support.OnUi(Sub()
                         main.ToolStripMenuItem48.PerformClick()
                         Dim p = Forms.parejas
                         ' Button11 and Button12 in the pair window open the breeds for the father
                         ' and mother boxes.
                         p.Button11.PerformClick() : ApplyBelier()
                         p.Button12.PerformClick() : ApplyBelier()
                         Assert.Equal({"Belier", "Belier"}, {p.PadreTextBox1.Text, p.MadreTextBox1.Text})
                         ' The kit's breed cell, column 6, is made current and selected before
                         ' DialogoVari opens the breeds. The choice is stored in the kit's Varidad
                         ' column without a save here.
                         p.CriasDataGridView.CurrentCell = p.CriasDataGridView.Rows(0).Cells(6)
                         p.CriasDataGridView.Rows(0).Cells(6).Selected = True
                         p.DialogoVari.PerformClick()
                         ApplyBelier()
                     End Sub)
        Assert.Equal("Belier", Stored().Crias.Single()("Varidad"))
    End Sub

    <Fact>
    Public Sub J74_ApplyABreedToSalesAndToTheSalesFilter()
        Dim main = Support.Start(AddressOf Breeds)
        Support.OnUi(Sub()
                         main.ToolStripMenuItem49.PerformClick()
                         Dim g = Forms.gastos
                         g.TabControl1.SelectedIndex = 1
                         g.ToolStripButton3.PerformClick()
                         ' A double click on the sale's column 4 opens the breeds, and the choice
                         ' lands in that cell.
                         DoubleClickCell(g.VentasDataGridView, 0, 4)
                         ApplyBelier()
                         Assert.Equal("Belier", g.VentasDataGridView.Rows(0).Cells(4).Value)
                         ' VariedadLabel is found by name among all the window's controls and its
                         ' Click is raised directly.
                         Support.Raise(Support.AllControls(g).First(Function(c) c.Name = "VariedadLabel"), "Click")
                         ApplyBelier()
                         Assert.Equal("Belier", g.VariedadTextBox.Text)
                         Assert.Equal("Hay cambios sin guardar", g.ToolStripStatusLabel5.Text)
                         ' For the sales filter, the choice is made by a double click on row 1,
                         ' Belier as laid by Breeds, which closes the window and fills
                         ' ToolStripTextBox3asd. DoEvents lets pending window messages run first.
                         g.VariedadToolStripMenuItemasd.PerformClick()
                         Dim v = Forms.Variedades
                         v.EspeciesDataGridView.CurrentCell = v.EspeciesDataGridView.Rows(1).Cells(1)
                         Support.Raise(v.EspeciesDataGridView, "DoubleClick")
                         Application.DoEvents()
                         Assert.True(v.IsDisposed)
                         Assert.Equal("Belier", g.ToolStripTextBox3asd.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub J74_ApplyABreedToADeRegistration()
        Dim main = Support.Start(Sub()
                                     Breeds()
                                     AddBajas({#1/5/2024#, "ES-1", "T1", "Rex", "Muerte", "M", "AaBb", False})
                                 End Sub)
        Support.OnUi(Sub()
                         main.BajasToolStripMenuItem1.PerformClick()
                         Dim b = Forms.Bajas
                         ' The de-registration's breed cell, column 4, is made current before the
                         ' breeds window opens.
                         b.NodrizasDataGridView.CurrentCell = b.NodrizasDataGridView.Rows(0).Cells(4)
                         ' A right click on the breed cell opens the breeds in mode 9 (Bajas.vb:209); the test cannot
                         ' press the mouse button that Control.MouseButtons reads, so it does what that click does.
                         Forms.Variedades.TextBox1.Text = "9"
                         Forms.Variedades.Show()
                         ApplyBelier()
                     End Sub)
        Dim row = Stored().Nodrizas.Single()
        ' The breed lands in datos1100, and the chip in datos2100 stays as seeded.
        Assert.Equal({"Belier", "ES-1"}, {row("datos1100"), row("datos2100")})
    End Sub
End Class
