Imports CuniCriav1
Imports CuniCriav1.AviCDatosDataSetTableAdapters

' The bird register (Form1), worked from the program's start as a user does: its menus, buttons and boxes are
' clicked and typed, and the result read back from the database, the grid, the pages printed or the file written.
Public Class Form1Tests

    ''' <summary>The Pajaros table as the database holds it now.</summary>
    Private Shared Function Birds() As AviCDatosDataSet.PajarosDataTable
        ' Fills a new table through a new adapter on every call, so the rows come from the
        ' database itself and not from the form's own data set. A check made after a step
        ' therefore passes only if the form really wrote its change.
        Dim t As New AviCDatosDataSet.PajarosDataTable()
        Call New PajarosTableAdapter().Fill(t)
        Return t
    End Function

    ''' <summary>Writes birds "name/sex" into the database before the program starts.</summary>
    Private Shared Sub Seed(ParamArray birds() As String)
        Dim t As New AviCDatosDataSet.PajarosDataTable()
        For Each b In birds
            Dim r = t.NewPajarosRow()
            ' Each entry is split at "/" into name and sex, so an entry without "/" throws. The
            ' cage is taken from the row count before the row is added: the first bird gets "1",
            ' the second "2". Later tests rely on these values when they read Jaula back.
            r.Pajaro = b.Split("/"c)(0) : r.Sexo = b.Split("/"c)(1) : r.Jaula = CStr(t.Count + 1)
            t.AddPajarosRow(r)
        Next
        ' The rows exist only in this local table until this Update inserts them into the
        ' database.
        Call New PajarosTableAdapter().Update(t)
    End Sub

    <Fact>
    Public Sub J1_AddABird()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Support.OnUi(Sub()
                         ' ToolStripButton38 adds a record. The binding source is expected to grow
                         ' from the one seeded row to two, and the name box to be blank for the
                         ' new bird.
                         main.ToolStripButton38.PerformClick()
                         Assert.Equal(2, main.PajarosBindingSource.Count)
                         Assert.Equal("", main.PajaroTextBox.Text)
                     End Sub)
        ' The database is read rather than the form, which shows that the new row was stored
        ' without pressing save. No message box may appear along the way.
        Assert.Equal(2, Birds().Count)
        Assert.Empty(Support.Messages)
    End Sub

    <Fact>
    Public Sub TheSixthBirdIsRefusedInTrialMode()
        ' Five birds are seeded, so the add below is the sixth.
        Dim main = Support.Start(Sub() Seed("A/M", "B/H", "C/M", "D/H", "E/X"))
        ' The No answer is queued before the click because the question it answers opens during
        ' that click.
        Support.Answer(DialogResult.No)
        Support.OnUi(Sub() main.ToolStripButton38.PerformClick())
        ' Single also checks that exactly one message was shown.
        Assert.StartsWith("El programa esta funcionando en modo de prueba", Support.Messages.Single())
        ' Still five rows, so the refused add stored nothing.
        Assert.Equal(5, Birds().Count)
        ' The licence window is expected to be open after the No answer. My.Forms gives its
        ' default instance.
        Support.OnUi(Sub() Assert.True(CuniCriav1.My.MyProject.Forms.Licencia.Visible))
    End Sub

    ''' <summary>Types into a detail box as a user does: the box gets the focus, a key is pressed, the text changes.</summary>
    Private Shared Sub TypeInto(main As Form1, box As TextBox, text As String)
        ' Focus goes to the box first, as it would for a real user, so any key handling in the
        ' form sees this box as the active control.
        main.ActiveControl = box
        ' The key press is raised before the text changes, the order a real keystroke has. J2
        ' expects the form to report unsaved changes after this pair of steps.
        Support.Raise(box, "KeyPress", New KeyPressEventArgs(" "c))
        box.Text = text
    End Sub

    ''' <summary>Selects the given cells of one column (a ctrl+click on each), the first one current.</summary>
    Private Shared Sub SelectCells(grid As DataGridView, col As Integer, ParamArray rows() As Integer)
        ' The current cell is set first because setting it also selects that cell. ClearSelection
        ' then removes that selection, so only the listed cells end up selected. rows needs at
        ' least one entry, or rows(0) throws.
        grid.CurrentCell = grid.Rows(rows(0)).Cells(col)
        grid.ClearSelection()
        ' The first listed row is selected again here, so it ends up both current and selected.
        For Each r In rows : grid.Rows(r).Cells(col).Selected = True : Next
    End Sub

    <Fact>
    Public Sub J2_EditABirdThenSaveOrUndo()
        Dim main = Support.Start(Sub()
                                     Seed("A/M")
                                     ' The ring is seeded non-empty so that the last check can
                                     ' show Button9 emptying it in the database.
                                     SetField("A", "Anilla", "724-001")
                                 End Sub)
        Support.OnUi(Sub()
                         TypeInto(main, main.PajaroTextBox, "Copo")
                         ' Typing alone flags the record as changed in the status bar, before
                         ' anything is saved.
                         Assert.Equal("Hay cambios sin guardar", main.ToolStripStatusLabel5.Text)
                         ' ToolStripButton2 saves the record, and the status returns to its
                         ' unchanged text.
                         main.ToolStripButton2.PerformClick()
                         Assert.Equal("Sin cambios", main.ToolStripStatusLabel5.Text)
                         TypeInto(main, main.JaulaTextBox, "99")
                         ' ToolStripButton21 undoes the unsaved cage edit. The box goes back to
                         ' the seeded cage 1 and the status to unchanged, and the final check
                         ' confirms that 99 never reached the database.
                         main.ToolStripButton21.PerformClick()
                         Assert.Equal("1", main.JaulaTextBox.Text)
                         Assert.Equal("Sin cambios", main.ToolStripStatusLabel5.Text)
                         ' Afterwards the database holds the saved name, the original cage and an
                         ' empty ring. This click is therefore expected to clear the ring and
                         ' store it.
                         main.Button9.PerformClick()
                     End Sub)
        ' Single fails unless the edits left exactly one stored bird.
        Dim row = Birds().Single()
        Assert.Equal("Copo", row.Pajaro)
        Assert.Equal("1", row.Jaula)
        Assert.Equal("", row.Anilla)
    End Sub

    <Fact>
    Public Sub J3_DeleteOneBirdThenSeveral()
        Dim main = Support.Start(Sub() Seed("A/M", "B/H", "C/M"))
        Support.OnUi(Sub()
                         ' With row 0 (A) current, ToolStripButton15 is expected to ask for
                         ' confirmation through the eliminar form, whose title names a single
                         ' deletion.
                         main.PajarosDataGridView.CurrentCell = main.PajarosDataGridView.Rows(0).Cells(0)
                         main.ToolStripButton15.PerformClick()
                         Dim confirm = CuniCriav1.My.MyProject.Forms.eliminar
                         Assert.Equal("Eliminar un conejo", confirm.Text)
                         ' OK on the confirm form carries the delete through. The database then
                         ' lacks A and keeps the other two birds in order.
                         confirm.OK_Button.PerformClick()
                     End Sub)
        Assert.Empty(Support.Messages)
        Assert.Equal({"B", "C"}, Birds().Select(Function(r) r.Pajaro))
        Support.OnUi(Sub()
                         Dim grid = main.PajarosDataGridView
                         grid.CurrentCell = grid.Rows(0).Cells(0)
                         ' With two whole rows selected, the same confirm form shows its
                         ' several-items title, this time opened from the menu item.
                         grid.Rows(0).Selected = True : grid.Rows(1).Selected = True
                         main.EliminarToolStripMenuItem1.PerformClick()
                         Dim confirm = CuniCriav1.My.MyProject.Forms.eliminar
                         Assert.Equal("Eliminar varios ejemplares", confirm.Text)
                         confirm.OK_Button.PerformClick()
                     End Sub)
        ' Both remaining rows are gone, so the multi-row delete acted on every selected row and
        ' not only on the current one.
        Assert.Empty(Birds())
    End Sub

    ''' <summary>Clicks a cell of the register with the given button (the right one opens a menu).</summary>
    Private Shared Sub ClickCell(grid As DataGridView, col As Integer, row As Integer, button As MouseButtons)
        ' The cell's on-screen rectangle gives the click point. It is empty when the cell is not
        ' displayed, so the cell must be visible for the click to land on it.
        Dim cell = grid.GetCellDisplayRectangle(col, row, False)
        ' Five pixels in from the top-left corner keeps the point off the cell border. The
        ' arguments give one click and no wheel movement.
        Dim args As New MouseEventArgs(button, 1, cell.X + 5, cell.Y + 5, 0)
        ' Mouse down and then up with the same arguments make a full click on the grid. J4 and J5
        ' expect this click to set the context menu that matches the clicked column.
        Support.Raise(grid, "MouseDown", args)
        Support.Raise(grid, "MouseUp", args)
    End Sub

    <Fact>
    Public Sub J4_SetTheSexOfTheSelectedBirds()
        Dim main = Support.Start(Sub() Seed("A/M", "B/H", "C/M"))
        Support.OnUi(Sub()
                         ' Rows 0 and 2 are selected in column 5, the sex column, which leaves B
                         ' untouched.
                         SelectCells(main.PajarosDataGridView, 5, 0, 2)
                         ClickCell(main.PajarosDataGridView, 5, 2, MouseButtons.Right)
                         ' A right click on the sex column makes SexarContext the grid's context
                         ' menu.
                         Assert.Same(main.SexarContext, main.PajarosDataGridView.ContextMenuStrip)
                         ' ToolStripMenuItem13 writes X into both selected cells.
                         main.ToolStripMenuItem13.PerformClick()
                         main.PajarosBindingSource.Position = 1
                         main.ActiveControl = main.SexoTextBox
                         ' With B current and the sex box focused, ToolStripMenuItem15 acts on
                         ' that box and empties B's sex.
                         main.ToolStripMenuItem15.PerformClick()
                     End Sub)
        ' Null is mapped to Nothing, so the expected empty string for B matches only a stored
        ' empty value, not a null.
        Assert.Equal({"X", "", "X"}, Birds().Select(Function(r) If(r.IsSexoNull, Nothing, r.Sexo)))
    End Sub

    <Fact>
    Public Sub J5_SetTheOriginOfTheSelectedBirds()
        Dim main = Support.Start(Sub() Seed("A/M", "B/H"))
        Support.OnUi(Sub()
                         ' Column 7 holds the origin. Right-clicking it brings up the estado menu
                         ' instead of the sex menu.
                         SelectCells(main.PajarosDataGridView, 7, 0)
                         ClickCell(main.PajarosDataGridView, 7, 0, MouseButtons.Right)
                         Assert.Same(main.estado, main.PajarosDataGridView.ContextMenuStrip)
                         ' The fixed Comprado entry writes its own text into row 0.
                         main.CompradoToolStripMenuItem.PerformClick()
                         SelectCells(main.PajarosDataGridView, 7, 1)
                         ' The custom text is typed into the menu's text box before
                         ' ToolStripMenuItem6 applies it to the newly selected row 1.
                         main.ToolStripTextBox6.Text = "Nacido en casa"
                         main.ToolStripMenuItem6.PerformClick()
                         main.PersonalizadoToolStripMenuItem.PerformClick()
                     End Sub)
        Assert.Equal({"Comprado", "Nacido en casa"}, Birds().Select(Function(r) r.Estado))
        ' The custom text is also expected among the per-user settings that VB's GetSetting reads,
        ' under application MyApp and section FormSettings, so it outlives the run.
        Assert.Equal("Nacido en casa", GetSetting("MyApp", "FormSettings", "eventopersonalpajarosx"))
    End Sub

    ''' <summary>Clicks a tool strip button that works on mouse down and up, as the register's step buttons do.</summary>
    Private Shared Sub Press(item As ToolStripItem)
        ' The point (2, 2) lies inside any item, and the left button with a click count of one
        ' matches a plain click.
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
        Support.Raise(item, "MouseDown", args)
        Support.Raise(item, "MouseUp", args)
        ' PerformClick runs after the mouse events, so code on either path of the button is
        ' reached.
        item.PerformClick()
    End Sub

    <Fact>
    Public Sub J6_FindFilterAndBrowseTheBirds()
        Dim main = Support.Start(Sub() Seed("Ana/H", "Beto/M", "Bruno/M"))
        Support.OnUi(Sub()
                         Dim grid = main.PajarosDataGridView
                         ' Typing B is expected to filter the grid down to the two names that hold
                         ' a B.
                         main.ToolStripTextBox5.Text = "B"
                         Assert.Equal(2, grid.RowCount)
                         ' After ToolStripButton7, only Ana's row is left and her name fills the
                         ' box.
                         main.ToolStripButton7.PerformClick()
                         Assert.Equal("Ana", main.PajaroTextBox.Text)
                         Assert.Equal(1, grid.RowCount)
                         ' ToolStripButton5 brings back all three rows.
                         main.ToolStripButton5.PerformClick()
                         Assert.Equal(3, grid.RowCount)
                         ' Typing Br is expected to relabel ToolStripMenuItem34 with the number of
                         ' matches, one (Bruno), followed by the text searched.
                         main.ToolStripTextBox9.Text = "Br"
                         Assert.Equal("1 Registros por: Br", main.ToolStripMenuItem34.Text)
                         main.ActualizarToolStripMenuItem.PerformClick()
                         ' ToolStripButton13 is one of the step buttons, so it needs Press. Bruno
                         ' becomes current.
                         Press(main.ToolStripButton13)
                         Assert.Equal("Bruno", main.PajaroTextBox.Text)
                         ' Row 2, column 5 holds M, which Beto and Bruno share. After
                         ' ToolStripButton16 the grid is expected to keep those two rows, the ones
                         ' matching the current cell's value.
                         grid.CurrentCell = grid.Rows(2).Cells(5)
                         main.ToolStripButton16.PerformClick()
                         Assert.Equal(2, grid.RowCount)
                         ' Stepping back with ToolStripButton10 from Bruno lands on Beto.
                         Press(main.ToolStripButton10)
                         Assert.Equal("Beto", main.PajaroTextBox.Text)
                         ' Entering 1 in ToolStripTextBox3 moves to the first record, Ana, so
                         ' records are counted from 1.
                         main.ToolStripTextBox3.Text = "1"
                         Assert.Equal("Ana", main.PajaroTextBox.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub J7_ArrangeTheColumnsAndGridStyleKeptAcrossStarts()
        Dim main = Support.Start(Sub() Seed("A/M"))
        Support.OnUi(Sub()
                         ' ConserPosición is clicked before the width change. The reset later
                         ' expects it unchecked, so this click checks it. Guardposi then stores
                         ' the width of 123.
                         main.ConserPosición.PerformClick()
                         main.PajarosDataGridView.Columns(2).Width = 123
                         main.Guardposi.PerformClick()
                         ' SinLíneas removes the cell borders, and this setting too must survive a
                         ' restart.
                         main.SinLíneasToolStripMenuItem.PerformClick()
                     End Sub)
        ' A second Start builds a new form, so what follows can read only what the first run
        ' stored.
        main = Support.Start(Sub() Seed("A/M"))
        Support.OnUi(Sub()
                         Dim grid = main.PajarosDataGridView
                         Assert.Equal(123, grid.Columns(2).Width)
                         Assert.Equal(DataGridViewCellBorderStyle.None, grid.CellBorderStyle)
                         ' ToolStripMenuItem1 and RestablecerT reset the layout. Column 2 gets a
                         ' twentieth of the form's width: for a form 1010 wide, 1010 / 20 = 50.5,
                         ' which CInt rounds to the even number 50. The keep-position option ends
                         ' unchecked.
                         main.ToolStripMenuItem1.PerformClick()
                         main.RestablecerT.PerformClick()
                         Assert.Equal(CInt(main.Width / 20), grid.Columns(2).Width)
                         Assert.False(main.ConserPosición.Checked)
                     End Sub)
        ' The third start seeds nothing. Its single border style shows that the reset also cleared
        ' the stored no-lines choice.
        main = Support.Start()
        Support.OnUi(Sub() Assert.Equal(DataGridViewCellBorderStyle.Single, main.PajarosDataGridView.CellBorderStyle))
    End Sub

    <Fact>
    Public Sub J8_CopyAndPasteRegisterData()
        Dim main = Support.Start(Sub() Seed("Ana/H", "Beto/M", "Bruno/M"))
        Dim copied As String = Nothing
        Support.OnUi(Sub()
                         Dim grid = main.PajarosDataGridView
                         ' Row 0's cage cell (column 1, holding "1") is copied with
                         ' ToolStripMenuItem18.
                         grid.CurrentCell = grid.Rows(0).Cells(1)
                         main.ToolStripMenuItem18.PerformClick()
                         SelectCells(grid, 1, 1, 2)
                         ' Pasting over the selected cells of rows 1 and 2 writes the copied "1"
                         ' into each, replacing their seeded cages 2 and 3.
                         main.PegarEnLaSelecciónToolStripMenuItem.PerformClick()
                         grid.CurrentCell = grid.Rows(2).Cells(2)
                         ' ToolStripMenuItem3 copies the current cell, Bruno's name in column 2.
                         ' The clipboard is read at once because ToolStripMenuItem25 replaces its
                         ' text next.
                         main.ToolStripMenuItem3.PerformClick()
                         ' Windows Forms clipboard calls need an STA thread. Both reads here run
                         ' inside the same OnUi block as the copies.
                         copied = Clipboard.GetText()
                         main.ToolStripMenuItem25.PerformClick()
                         copied &= "|" & Clipboard.GetText()
                     End Sub)
        Assert.Equal({"1", "1", "1"}, Birds().Select(Function(r) r.Jaula))
        ' The joined text starts with the single copied cell and the bar. The second copy is
        ' expected to include Ana, a row other than the current one.
        Assert.StartsWith("Bruno|", copied)
        Assert.Contains("Ana", copied)
    End Sub

    <Fact>
    Public Sub CopyIsRefusedForSexCostAndMarkColumns()
        Dim main = Support.Start(Sub() Seed("Ana/H"))
        Support.OnUi(Sub()
                         ' Column 5 is the sex column, one of the three columns the refusal
                         ' message names.
                         main.PajarosDataGridView.CurrentCell = main.PajarosDataGridView.Rows(0).Cells(5)
                         main.ToolStripMenuItem18.PerformClick()
                     End Sub)
        Assert.Equal("Esta función no es valida para las columnas (Sexo, Costo y Estado)", Support.Messages.Single())
        ' The refused copy leaves the paste item disabled, so there is nothing to paste.
        Support.OnUi(Sub() Assert.False(main.PegarEnLaSelecciónToolStripMenuItem.Enabled))
    End Sub

    ''' <summary>Works a print preview dialog: takes the pages it shows, then closes it.</summary>
    Private Shared Function Preview(pages As List(Of Image)) As Action(Of Form)
        ' The returned action receives each form that opens. Pages are appended, so one list can
        ' gather the pages of several previews.
        Return Sub(f As Form)
                   If TypeOf f Is PrintPreviewDialog Then pages.AddRange(Support.PreviewPages(CType(f, PrintPreviewDialog)))
                   ' Every form it receives is closed, whether it is a preview or not, so the
                   ' click that opened it can return and the test can go on.
                   f.Close()
               End Sub
    End Function

    <Fact>
    Public Sub J9_PrintTheBirdListWithTheChosenColumns()
        Dim main = Support.Start(Sub() Seed("Ana/H", "Beto/M"))
        Dim pages As New List(Of Image)
        Dim cageShown As Boolean = True
        Support.OnUi(Sub()
                         ' JaulaToolStripMenuItem takes the cage column out of the printed list.
                         ' The title typed next is stored through ToolStripMenuItem44.
                         main.JaulaToolStripMenuItem.PerformClick()
                         main.ToolStripTextBox16.Text = "Mis conejos"
                         main.ToolStripMenuItem44.PerformClick()
                         ' This answer records whether the cage column is visible while the
                         ' preview is open, then hands the form to Preview. cageShown starts as
                         ' True, so if the preview never opens the later check fails.
                         Support.Answer(DialogResult.OK, CType(Sub(f As Form)
                                                                   cageShown = main.PajarosDataGridView.Columns(1).Visible
                                                                   Preview(pages)(f)
                                                               End Sub, Action(Of Form)))
                         main.ToolStripButton31.PerformClick()
                         ' After printing, the column is visible again, so it is hidden only while
                         ' printing.
                         Assert.True(main.PajarosDataGridView.Columns(1).Visible)
                         Support.Answer(DialogResult.OK, Preview(pages))
                         main.ImprimirTodoElRegistroDAvesToolStripMenuItem.PerformClick()
                         main.TodolStripMenuItem.PerformClick()
                     End Sub)
        Assert.False(cageShown)
        ' The two answered previews together are expected to give two pages.
        Assert.Equal(2, pages.Count)
        Assert.Equal("Mis conejos", GetSetting("MyApp", "FormSettings", "tituloimprimex"))
        ' Both the title and the cage option are kept in the per-user settings, and the option
        ' reads back as the text True.
        Assert.Equal("True", GetSetting("MyApp", "FormSettings", "opcionjaulax"))
    End Sub

    ''' <summary>A 200 x 100 picture file to insert as a bird's photo.</summary>
    Private Shared Function PhotoFile() As String
        ' The file name in the temp folder is fixed, so each call overwrites the same file.
        Dim file = Path.Combine(Path.GetTempPath(), "form1tests-foto.png")
        Using bmp As New Bitmap(200, 100)
            ' The Graphics object is disposed before Save, so the fill is complete when the file
            ' is written.
            Using g = Graphics.FromImage(bmp) : g.Clear(Color.SaddleBrown) : End Using
            bmp.Save(file, Imaging.ImageFormat.Png)
        End Using
        ' The 200 x 100 size is what the photo tests compare against, either as it is or halved.
        Return file
    End Function

    ''' <summary>Lets the window work until the photo box shows a picture of the given size (it loads in the background).</summary>
    Private Shared Sub WaitForPhoto(main As Form1, size As Size)
        ' The loop waits up to 200 rounds of 25 ms, about 5 seconds. On timeout it simply returns,
        ' and the caller's size check then fails.
        For k = 1 To 200
            If main.fotoAve.Image IsNot Nothing AndAlso main.fotoAve.Image.Size = size Then Return
            ' DoEvents pumps the window's messages, so work posted back to this thread by the
            ' background load can run while the test waits.
            Application.DoEvents()
            Threading.Thread.Sleep(25)
        Next
    End Sub

    <Fact>
    Public Sub J10_InsertAndRemoveABirdsPhotoKeptInAFolder()
        Dim main = Support.Start(Sub() Seed("Ana/H"))
        Dim file = PhotoFile()
        Support.OnUi(Sub()
                         ' The photo buttons are on TabPage16, which is selected first.
                         main.TabControl2.SelectedTab = main.TabPage16
                         ' The file chooser's answer is queued before Button20 opens the chooser.
                         Support.Answer(Support.PickFile(file))
                         main.Button20.PerformClick()
                         WaitForPhoto(main, New Size(200, 100))
                         Assert.Equal(New Size(200, 100), main.fotoAve.Image.Size)
                         ' PictureBox16 shows once a photo is loaded. Clicking it is the step
                         ' after which the path is expected in the database.
                         Assert.True(main.PictureBox16.Visible)
                         Support.Raise(main.PictureBox16, "Click")
                     End Sub)
        ' In this mode the photo stays in its folder, and the bird's Canto field holds the file's
        ' full path.
        Assert.Equal(file, Birds().Single().Canto)
        Support.OnUi(Sub()
                         ' Button14 clears the photo from the box. The second click on
                         ' PictureBox16 then stores an empty path.
                         main.Button14.PerformClick()
                         Assert.Null(main.fotoAve.Image)
                         Support.Raise(main.PictureBox16, "Click")
                     End Sub)
        Assert.Equal("", Birds().Single().Canto)
    End Sub

    <Fact>
    Public Sub J10_InsertACompressedHalfSizePhotoIntoTheDatabase()
        Dim main = Support.Start(Sub() Seed("Ana/H", "Bea/H"))
        Dim file = PhotoFile()
        Support.OnUi(Sub()
                         ' Laágenesdatos switches photos to being kept inside the database, in the
                         ' Foto field, instead of as a path.
                         main.Laágenesdatos.PerformClick()
                         main.TabControl2.SelectedTab = main.TabPage16
                         ' Bea clicked in the grid: the photo is bound again as after a navigation.
                         ClickCell(main.PajarosDataGridView, 2, 1, MouseButtons.Left)
                         Support.Answer(Support.PickFile(file))
                         main.Button20.PerformClick()
                         ' In this mode the loaded picture is expected at half its size on each
                         ' side: 200 x 100 becomes 100 x 50.
                         WaitForPhoto(main, New Size(100, 50))
                         Support.Raise(main.PictureBox16, "Click")
                     End Sub)
        ' The stored bytes are decoded again to check the size that was kept. Looking the row up
        ' by Bea shows the photo went to the clicked bird and not to the first row.
        Using stored = Image.FromStream(New MemoryStream(Birds().Single(Function(r) r.Pajaro = "Bea").Foto))
            Assert.Equal(New Size(100, 50), stored.Size)
        End Using
    End Sub

    <Fact>
    Public Sub J11_RecordTheParents()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Support.OnUi(Sub()
                         ' Index 1 of TabControl1 holds the parents' boxes.
                         main.TabControl1.SelectedIndex = 1
                         TypeInto(main, main.FPadreTextBox, "Rayo")
                         TypeInto(main, main.FPadreAnillaTextBox, "111")
                         TypeInto(main, main.FMadreTextBox, "Luna")
                         TypeInto(main, main.FMadreVariedadTextBox, "Rex")
                         ' One press of ToolStripButton2 saves all four typed fields.
                         main.ToolStripButton2.PerformClick()
                     End Sub)
        Dim bird = Birds().Single()
        Assert.Equal({"Rayo", "111", "Luna", "Rex"}, {bird.FPadre, bird.FPadreAnilla, bird.FMadre, bird.FMadreVariedad})
    End Sub

    ''' <summary>Writes a value into a field of a stored bird.</summary>
    Private Shared Sub SetField(bird As String, field As String, value As Object)
        Dim t = Birds()
        ' Single throws unless exactly one stored bird has this name. The field is set by its
        ' column name, so a wrong field name throws as well.
        t.Single(Function(r) r.Pajaro = bird)(field) = value
        ' Each call loads, changes and writes the whole table, so successive calls each see the
        ' value the previous call wrote.
        Call New PajarosTableAdapter().Update(t)
    End Sub

    <Fact>
    Public Sub J12_EditThePedigreeAndGoToAnAncestor()
        Dim main = Support.Start(Sub()
                                     Seed("Rayo/M", "Copo/M")
                                     ' Copo's father is given the name of the seeded Rayo, so the
                                     ' jump to the ancestor has a bird to land on.
                                     SetField("Copo", "FPadre", "Rayo")
                                     SetField("Copo", "FPadreAnilla", "111")
                                     SetField("Copo", "FPadreVariedad", "Belier")
                                 End Sub)
        Support.OnUi(Sub()
                         main.PajarosBindingSource.Position = 1
                         main.TabControl1.SelectedIndex = 2
                         ' Position 1 is Copo. The pedigree box on tab index 2 is expected to show
                         ' the father's name, ring and variety, one per line.
                         Assert.Equal("Rayo" & vbCrLf & "111" & vbCrLf & "Belier", main.Texmpadre.Text)
                         ' Double-clicking the father's box opens GroupBox5 to edit him, with his
                         ' ring already filled in.
                         Support.Raise(main.Texmpadre, "DoubleClick")
                         Assert.True(main.GroupBox5.Visible)
                         Assert.Equal("111", main.TextBox29.Text)
                         TypeInto(main, main.TextBox29, "112")
                         ' Button28 closes the edit box and, as the final check shows, stores the
                         ' new ring on Copo.
                         main.Button28.PerformClick()
                         Assert.False(main.GroupBox5.Visible)
                         ' VerDesendencia moves to the bird named in the pedigree, Rayo.
                         main.VerDesendenciaToolStripMenuItem.PerformClick()
                         Assert.Equal("Rayo", main.PajaroTextBox.Text)
                     End Sub)
        Assert.Equal("112", Birds().Single(Function(r) r.Pajaro = "Copo").FPadreAnilla)
    End Sub

    <Fact>
    Public Sub J13_PrintThePedigreeOfThreeAndFiveGenerations()
        Dim main = Support.Start(Sub()
                                     Seed("Copo/M")
                                     SetField("Copo", "FPadre", "Rayo")
                                     SetField("Copo", "FMadre", "Luna")
                                 End Sub)
        Dim three As New List(Of Image), five As New List(Of Image)
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage4
                         Support.Answer(Preview(three))
                         ' Button21 prints three generations and Button1 prints five, each
                         ' answered into its own list.
                         main.Button21.PerformClick()
                         Support.Answer(Preview(five))
                         main.Button1.PerformClick()
                     End Sub)
        Assert.Empty(Support.Messages)
        Assert.Single(three)
        ' Five generations are expected on one page that is wider than it is tall.
        Assert.True(five.Single().Width > five.Single().Height)
    End Sub

    <Fact>
    Public Sub J14_PrintTheBirdsCardWithItsSavedSetup()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Dim pages As New List(Of Image)
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage20
                         ' The title and option are set, and Button26 stores them. A fresh start
                         ' must read them back.
                         main.TextBox33.Text = "Ficha de cría"
                         main.CheckBox4.Checked = True
                         Support.Raise(main.TabPage20, "Enter") ' the page entered again reloads its options
                         main.Button26.PerformClick()
                         Support.Answer(Preview(pages))
                         main.Button29.PerformClick()
                     End Sub)
        Assert.Empty(Support.Messages)
        Assert.Single(pages)
        ' The new start is expected to show the saved title and option on the same tab.
        main = Support.Start(Sub() Seed("Copo/M"))
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage20
                         Assert.Equal("Ficha de cría", main.TextBox33.Text)
                         Assert.True(main.CheckBox4.Checked)
                     End Sub)
    End Sub

    <Fact>
    Public Sub J15_SetTheGenotypeThroughGenotipos()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Dim chosen As String = Nothing
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage17
                         ' TabPage14 is not shown while another page is selected, and this is
                         ' checked before it is chosen.
                         Assert.False(main.TabPage14.Visible)
                         main.TabControl2.SelectedTab = main.TabPage14
                         ' Button41 opens the genotipos picker, whose list needs at least two
                         ' entries for index 1 to exist.
                         main.Button41.PerformClick()
                         Dim picker = CuniCriav1.My.MyProject.Forms.genotipos
                         picker.ListBox1.SelectedIndex = 1
                         chosen = picker.ListBox1.Text
                         ' Button1 copies the chosen text into the plumage box, and the save
                         ' stores it in Plumaje.
                         picker.Button1.PerformClick()
                         Assert.Equal(chosen, main.PlumajeTextBox.Text)
                         main.ToolStripButton2.PerformClick()
                     End Sub)
        ' The chosen entry must not be blank, or the equality checks would prove nothing.
        Assert.NotEmpty(chosen)
        Assert.Equal(chosen, Birds().Single().Plumaje)
    End Sub

    ''' <summary>Selects whole rows of the register (a ctrl+click on each row header).</summary>
    Private Shared Sub SelectRows(grid As DataGridView, ParamArray rows() As Integer)
        ' Unlike SelectCells, this leaves the current cell where it is.
        grid.ClearSelection()
        For Each r In rows : grid.Rows(r).Selected = True : Next
    End Sub

    <Fact>
    Public Sub J16_SellTheSelectedBirds()
        Dim main = Support.Start(Sub() Seed("Ana/H", "Beto/M", "Bruno/M"))
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage19
                         SelectRows(main.PajarosDataGridView, 0)
                         main.TextBox26.Text = "Granja Sol"
                         main.TextBox27.Text = "Gazapos"
                         ' The amount checked for each sale below, 12.1, equals 10 x (1 + 21 /
                         ' 100).
                         main.TextBox24.Text = "10"
                         main.TextBox23.Text = "21"
                         ' With one row selected, TextBox9 reads 1. After the selection is cleared
                         ' it reads 0 once TextBox23 changes, so the count refreshes when that box
                         ' changes.
                         Assert.Equal("1", main.TextBox9.Text)
                         main.PajarosDataGridView.ClearSelection()
                         main.TextBox23.Text = "20"
                         Assert.Equal("0", main.TextBox9.Text)
                         main.TextBox23.Text = "21"
                         ' Button3 stores the client and concept. Emptying TextBox27, then leaving
                         ' the tab and entering it again, shows that both come back from storage.
                         main.Button3.PerformClick()
                         main.TextBox27.Text = ""
                         main.TabControl2.SelectedTab = main.TabPage20
                         main.TabControl2.SelectedTab = main.TabPage19
                         Assert.Equal({"Granja Sol", "Gazapos"}, {main.TextBox26.Text, main.TextBox27.Text})
                         SelectRows(main.PajarosDataGridView, 0, 2)
                         ' CheckBox2 is set before the sale, and the Yes answer goes to the
                         ' warning that Button22 shows.
                         main.CheckBox2.Checked = True
                         Support.Answer(DialogResult.Yes)
                         main.Button22.PerformClick()
                         ' The sales are expected in the gastos form's data set, two rows for the
                         ' two selected birds.
                         Assert.Equal(2, CuniCriav1.My.MyProject.Forms.gastos.AviCDatosDataSet.Ventas.Count)
                     End Sub)
        ' The warning text begins with a space, and StartsWith has to include it.
        Assert.StartsWith(" PRECAUCIÓN, Se van a registrar como vendidos", Support.Messages.Single())
        Dim sales As New AviCDatosDataSet.VentasDataTable()
        Call New VentasTableAdapter().Fill(sales)
        Assert.Equal({"Ana", "Bruno"}, sales.Select(Function(r) r("nombre")).Cast(Of String)())
        Assert.All(sales, Sub(r)
                              Assert.Equal("Granja Sol", r("Cliente"))
                              Assert.Equal(12.1D, CDec(r("Importe")))
                          End Sub)
        ' Sold birds leave the register, so only Beto, who was not selected, stays.
        Assert.Equal({"Beto"}, Birds().Select(Function(r) r.Pajaro))
    End Sub

    <Fact>
    Public Sub J17_PrintASaleReceipt()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Dim pages As New List(Of Image)
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage19
                         SelectRows(main.PajarosDataGridView, 0)
                         main.TextBox26.Text = "Granja Sol"
                         main.TextBox24.Text = "10"
                         main.TextBox23.Text = "21"
                         main.CheckBox6.Checked = True
                         Support.Answer(Preview(pages))
                         main.Button15.PerformClick()
                     End Sub)
        Assert.Empty(Support.Messages)
        Assert.Single(pages)
    End Sub

    <Fact>
    Public Sub J18_ClientDataForDocumentsFromClientesSavedAndLoaded()
        Dim main = Support.Start(Sub()
                                     Seed("Copo/M")
                                     Dim ds As New AviCDatosDataSet()
                                     ' The table is named Cientes in the data set. One client row
                                     ' is written before the start so the picker has an entry to
                                     ' offer.
                                     Dim r = ds.Cientes.NewCientesRow()
                                     r("Cliente") = "Granja Sol" : r("Direccion") = "Camino 2" : r("Localidad") = "Soria" : r("Telefono") = "975111222"
                                     ds.Cientes.AddCientesRow(r)
                                     Call New CientesTableAdapter().Update(ds.Cientes)
                                 End Sub)
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage17
                         ' ToolStripButton18 opens the Clientes picker. ToolStripButton9 there
                         ' hands back the current client and closes the picker, which leaves it
                         ' disposed.
                         main.ToolStripButton18.PerformClick()
                         Dim picker = CuniCriav1.My.MyProject.Forms.Clientes
                         picker.ToolStripButton9.PerformClick()
                         Assert.True(picker.IsDisposed)
                         Assert.Equal({"Granja Sol", "Camino 2", "Soria", "975111222"}, {main.TextBox31.Text, main.TextBox32.Text, main.TextBox35.Text, main.TextBox37.Text})
                         ' ToolStripButton19 saves the four boxes, ToolStripButton20 empties them,
                         ' and ToolStripButton22 loads them back. Only three of the boxes are
                         ' checked after loading.
                         main.ToolStripButton19.PerformClick()
                         main.ToolStripButton20.PerformClick()
                         Assert.Equal("", main.TextBox31.Text)
                         main.ToolStripButton22.PerformClick()
                         Assert.Equal({"Granja Sol", "Camino 2", "Soria"}, {main.TextBox31.Text, main.TextBox32.Text, main.TextBox35.Text})
                     End Sub)
    End Sub

    <Fact>
    Public Sub J19_PrintTheCardForAClient()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Dim pages As New List(Of Image)
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage17
                         ' Only the client name is typed, yet the card is expected to print one
                         ' page with no message.
                         main.TextBox31.Text = "Granja Sol"
                         Support.Answer(Preview(pages))
                         main.Button16.PerformClick()
                     End Sub)
        Assert.Empty(Support.Messages)
        Assert.Single(pages)
    End Sub

    <Fact>
    Public Sub J20_DeRegisterTheSelectedBirds()
        Dim main = Support.Start(Sub() Seed("Ana/H", "Beto/M", "Bruno/M"))
        Support.OnUi(Sub()
                         main.TabControl2.SelectedTab = main.TabPage5
                         SelectRows(main.PajarosDataGridView, 0, 1)
                         ' MueteToolStripMenuItem picks the cause that is stored as Muerte on each
                         ' row.
                         main.MueteToolStripMenuItem.PerformClick()
                         main.TextBox44.Text = "2"
                         main.CheckBox13.Checked = True
                         Support.Answer(DialogResult.Yes)
                         ' After the Yes to the warning, the two de-registered birds are expected
                         ' in the Bajas form's Nodrizas table.
                         main.Button18.PerformClick()
                         Assert.Equal(2, CuniCriav1.My.MyProject.Forms.Bajas.AviCDatosDataSet.Nodrizas.Count)
                     End Sub)
        Assert.StartsWith(" PRECAUCIÓN, Se van a dar de baja", Support.Messages.Single())
        Dim bajas As New AviCDatosDataSet.NodrizasDataTable()
        Call New NodrizasTableAdapter().Fill(bajas)
        Assert.Equal({"Ana", "Beto"}, bajas.Select(Function(r) r("nombre300")).Cast(Of String)())
        Assert.All(bajas, Sub(r)
                              Assert.Equal("Muerte", r("datos3100"))
                              ' Each row is expected to carry today's date, and the names are read
                              ' from the column nombre300.
                              Assert.Equal(Today, r("fecha1"))
                          End Sub)
        ' Bruno was not selected and is the only bird left.
        Assert.Equal({"Bruno"}, Birds().Select(Function(r) r.Pajaro))
    End Sub

    ''' <summary>Presses Ctrl+Shift+P in the menu box "CuniCria", which shows or hides the certificate tab.</summary>
    Private Shared Sub ToggleCertificateTab(main As Form1)
        ' The key and its modifiers are combined with Or into one value, the form KeyEventArgs
        ' takes.
        Support.Raise(main.CuniCriaToolStripMenuItem, "KeyDown", New KeyEventArgs(Keys.P Or Keys.Control Or Keys.Shift))
    End Sub

    <Fact>
    Public Sub J21_PrintTheBreedSocietyCertificateFromTheHiddenTab()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Dim front As New List(Of Image), identification As New List(Of Image)
        Support.OnUi(Sub()
                         ' A tab that is not in its control has no parent, so Parent tells whether
                         ' the certificate tab is shown.
                         Assert.Null(main.TabPage6.Parent)
                         ' The first press adds the tab and selects it. The second press, after
                         ' printing, takes it away again.
                         ToggleCertificateTab(main)
                         Assert.Same(main.TabPage6, main.TabControl1.SelectedTab)
                         Support.Answer(Preview(front))
                         main.Button5.PerformClick()
                         Support.Answer(Preview(identification))
                         main.Button25.PerformClick()
                         ToggleCertificateTab(main)
                         Assert.Null(main.TabPage6.Parent)
                     End Sub)
        Assert.Empty(Support.Messages)
        ' Both certificate pages are expected to be wider than they are tall.
        Assert.True(front.Single().Width > front.Single().Height)
        Assert.True(identification.Single().Width > identification.Single().Height)
    End Sub

    <Fact>
    Public Sub J22_PrintATransferDocument()
        Dim main = Support.Start(Sub()
                                     Seed("Copo/M")
                                     SetField("Copo", "Variedad", "Rex")
                                 End Sub)
        Dim pages As New List(Of Image)
        Support.OnUi(Sub()
                         main.TabControl1.SelectedTab = main.TabPage7
                         ' Button46 copies the current bird's name, sex and variety into the
                         ' transfer boxes.
                         main.Button46.PerformClick()
                         Assert.Equal({"Copo", "M", "Rex"}, {main.TextBox56.Text, main.TextBox59.Text, main.TextBox57.Text})
                         main.TextBox45.Text = "Ana López"
                         ' Button44 and Button42 each store one of the two names. After both boxes
                         ' are emptied, Button45 and Button47 bring the names back.
                         main.Button44.PerformClick()
                         main.TextBox55.Text = "Luis Gil"
                         main.Button42.PerformClick()
                         main.TextBox45.Text = "" : main.TextBox55.Text = ""
                         main.Button45.PerformClick()
                         main.Button47.PerformClick()
                         Assert.Equal({"Ana López", "Luis Gil"}, {main.TextBox45.Text, main.TextBox55.Text})
                         Support.Answer(Preview(pages))
                         ' Button40 prints the transfer, which is expected to fill one page.
                         main.Button40.PerformClick()
                     End Sub)
        Assert.Empty(Support.Messages)
        Assert.Single(pages)
    End Sub

    <Fact>
    Public Sub J23_TheOptionsKeptAcrossStartsAndTheirReset()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Support.OnUi(Sub()
                         ' Unchecking ToolStripMenuItem2 disables the photo button, and
                         ' ToolStripMenuItem60 hides the purchase price box. Both of these, and
                         ' the sound option, must hold after a restart.
                         main.ToolStripMenuItem2.PerformClick()
                         Assert.False(main.Button20.Enabled)
                         main.ToolStripMenuItem60.PerformClick()
                         Assert.False(main.PrecioCompraTextBox.Visible)
                         main.ActivaSonido.PerformClick()
                     End Sub)
        main = Support.Start(Sub() Seed("Copo/M"))
        Support.OnUi(Sub()
                         Assert.False(main.ToolStripMenuItem2.Checked)
                         Assert.False(main.Button20.Enabled)
                         Assert.False(main.PrecioCompraTextBox.Visible)
                         Assert.True(main.ActivaSonido.Checked)
                         ' A bird is added here too, and the count of 2 after this run confirms it
                         ' was stored.
                         main.ToolStripButton38.PerformClick()
                         ' RestablecerValores brings back the photo button and the price box. As
                         ' the next start shows, it leaves the sound option checked.
                         main.RestablecerValoresToolStripMenuItem.PerformClick()
                         Assert.True(main.Button20.Enabled)
                         Assert.True(main.PrecioCompraTextBox.Visible)
                     End Sub)
        Assert.Empty(Support.Messages)
        Assert.Equal(2, Birds().Count)
        main = Support.Start(Sub() Seed("Copo/M"))
        Support.OnUi(Sub()
                         Assert.True(main.ToolStripMenuItem2.Checked)
                         Assert.True(main.PrecioCompraTextBox.Visible)
                         Assert.True(main.ActivaSonido.Checked)
                         ' Turning sound off is expected to be stored at once, as the text False.
                         main.ActivaSonido.PerformClick()
                     End Sub)
        Assert.Equal("False", GetSetting("MyApp", "FormSettings", "activarsonidox"))
    End Sub

    <Fact>
    Public Sub J27_OpenTheOtherModulesAndUtilities()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        ' Each pair holds the item to click and a function that fetches the form expected to open.
        ' The function is called after the click, so it returns the instance the click used.
        Dim routes As New List(Of Tuple(Of Object, Func(Of Form))) From {
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripMenuItem48, Function() CuniCriav1.My.MyProject.Forms.parejas),
            Tuple.Create(Of Object, Func(Of Form))(main.ParejasToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.parejas),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripMenuItem49, Function() CuniCriav1.My.MyProject.Forms.gastos),
            Tuple.Create(Of Object, Func(Of Form))(main.GastosToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.gastos),
            Tuple.Create(Of Object, Func(Of Form))(main.Button43, Function() CuniCriav1.My.MyProject.Forms.gastos),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripMenuItem51, Function() CuniCriav1.My.MyProject.Forms.Informes),
            Tuple.Create(Of Object, Func(Of Form))(main.InformesDelAviarioToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.Informes),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripButton33, Function() CuniCriav1.My.MyProject.Forms.Ampliar),
            Tuple.Create(Of Object, Func(Of Form))(main.AmpliarRegistroAvesToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.Ampliar),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripMenuItem16, Function() CuniCriav1.My.MyProject.Forms.Ampliar),
            Tuple.Create(Of Object, Func(Of Form))(main.CriadoresToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.Criadores),
            Tuple.Create(Of Object, Func(Of Form))(main.ClientesToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.Clientes),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripButton23, Function() CuniCriav1.My.MyProject.Forms.Clientes),
            Tuple.Create(Of Object, Func(Of Form))(main.CategoríasToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.Categorias),
            Tuple.Create(Of Object, Func(Of Form))(main.VariedadesToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.Variedades),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripButton17, Function() CuniCriav1.My.MyProject.Forms.facturas),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripMenuItem17, Function() CuniCriav1.My.MyProject.Forms.facturas),
            Tuple.Create(Of Object, Func(Of Form))(main.BajasToolStripMenuItem1, Function() CuniCriav1.My.MyProject.Forms.Bajas),
            Tuple.Create(Of Object, Func(Of Form))(main.Button17, Function() CuniCriav1.My.MyProject.Forms.Bajas),
            Tuple.Create(Of Object, Func(Of Form))(main.VisorDeImagenesToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.Visor),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripStatusLabel1, Function() CuniCriav1.My.MyProject.Forms.Calendario),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripButton32, Function() CuniCriav1.My.MyProject.Forms.Licencia),
            Tuple.Create(Of Object, Func(Of Form))(main.AbrirWebToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.Licencia),
            Tuple.Create(Of Object, Func(Of Form))(main.CopiaDeSeguridadToolStripMenuItem, Function() CuniCriav1.My.MyProject.Forms.frmCopy),
            Tuple.Create(Of Object, Func(Of Form))(main.ToolStripButton30, Function() CuniCriav1.My.MyProject.Forms.frmCopy)}
        Dim closed As New List(Of String)
        Support.OnUi(Sub()
                         For Each route In routes
                             ' Tool strip items are clicked directly. The rest are buttons on a
                             ' TabControl2 page, so their page is selected first; the cast needs
                             ' each button's direct parent to be a TabPage.
                             If TypeOf route.Item1 Is ToolStripItem Then
                                 CType(route.Item1, ToolStripItem).PerformClick()
                             Else
                                 main.TabControl2.SelectedTab = CType(CType(route.Item1, Button).Parent, TabPage)
                                 CType(route.Item1, Button).PerformClick()
                             End If
                             ' My.Forms returns its default instance and creates a new one when
                             ' that instance is missing or disposed. A form that did not open
                             ' therefore comes back hidden and is recorded by name.
                             Dim opened As Form = route.Item2.Invoke()
                             If Not opened.Visible Then closed.Add(opened.Name)
                             ' Each form is closed before the next route, so a route that opens
                             ' nothing cannot pass by finding a window an earlier route left open.
                             opened.Close()
                         Next
                     End Sub)
        Assert.Empty(closed)
        Assert.Empty(Support.Messages)
    End Sub

    <Fact>
    Public Sub AnEmptyRegisterRefusesTheActionsWithTheirMessages()
        ' Start without seeding gives an empty register, so each action below is expected to
        ' refuse with its own message.
        Dim main = Support.Start()
        Support.OnUi(Sub()
                         main.ToolStripButton15.PerformClick()
                         main.ToolStripButton31.PerformClick()
                         main.TabControl2.SelectedTab = main.TabPage16
                         main.Button20.PerformClick()
                         main.TabControl2.SelectedTab = main.TabPage4
                         main.Button21.PerformClick()
                         main.TabControl2.SelectedTab = main.TabPage19
                         main.Button22.PerformClick()
                         main.TabControl2.SelectedTab = main.TabPage5
                         main.Button18.PerformClick()
                     End Sub)
        Dim expected = {"Imposible, no hay registros seleccionados", "Imposible visualizar imprimir, no hay registros para ello",
                        "Imposible, no hay registros de conejos para <Insertar imagen>", "No hay registros para ello . . . CuniCria",
                        "No hay registros para ejecutar el comando", "No hay registros para ejecutar el comando"}
        ' Only the start of each message is compared. Left cuts each message to the length of the
        ' expected text, and the index from Select pairs each message with its expectation in
        ' order.
        Assert.Equal(expected, Support.Messages.Take(expected.Length).Select(Function(m, i) Left(m, expected(i).Length)))
        ' The count check adds that no further message was shown.
        Assert.Equal(expected.Length, Support.Messages.Count)
    End Sub

    <Fact>
    Public Sub SaleAndBajaWaitForUnsavedEditsAndForTheirConfirmation()
        Dim main = Support.Start(Sub() Seed("Ana/H", "Beto/M"))
        Support.OnUi(Sub()
                         SelectRows(main.PajarosDataGridView, 0)
                         main.TabControl2.SelectedTab = main.TabPage19
                         main.TextBox24.Text = "10" : main.TextBox23.Text = "21"
                         ' An unsaved cage edit must block the sale, so Button22 shows only the
                         ' save-or-cancel message.
                         TypeInto(main, main.JaulaTextBox, "9")
                         main.Button22.PerformClick()
                         ' Undo drops the edit, and the row is selected again before the next sale
                         ' attempt.
                         main.ToolStripButton21.PerformClick()
                         SelectRows(main.PajarosDataGridView, 0)
                         ' The answer is No to the sale warning and, on the other tab, No to the
                         ' de-registration warning, so neither action writes anything.
                         Support.Answer(DialogResult.No)
                         main.Button22.PerformClick()
                         main.TabControl2.SelectedTab = main.TabPage5
                         main.TextBox44.Text = "1"
                         Support.Answer(DialogResult.No)
                         main.Button18.PerformClick()
                     End Sub)
        Assert.Equal("Guardar o cancelar los cambios realizados antes de ejecutar este comando", Support.Messages(0))
        Assert.StartsWith(" PRECAUCIÓN, Se van a registrar como vendidos", Support.Messages(1))
        Assert.StartsWith(" PRECAUCIÓN, Se van a dar de baja", Support.Messages(2))
        Assert.Equal(3, Support.Messages.Count)
        ' Fill returns the number of rows loaded, so 0 means both tables stayed empty.
        Assert.Equal(0, New VentasTableAdapter().Fill(New AviCDatosDataSet.VentasDataTable()))
        Assert.Equal(0, New NodrizasTableAdapter().Fill(New AviCDatosDataSet.NodrizasDataTable()))
        ' The cages are still the seeded 1 and 2, so the undo kept 9 out of the database.
        Assert.Equal({"1", "2"}, Birds().Select(Function(r) r.Jaula))
    End Sub

    <Fact>
    Public Sub TooLongNotesAndPhotoPathsAreRefused()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        ' Two folder names of 120 characters each make the photo's full path longer than the
        ' program accepts.
        Dim folder = Path.Combine(Path.GetTempPath(), New String("d"c, 120), New String("e"c, 120))
        Directory.CreateDirectory(folder)
        Dim file = Path.Combine(folder, "foto.png")
        IO.File.Copy(PhotoFile(), file, True)
        Support.OnUi(Sub()
                         ' 491 characters is one more than the 490 the message names. The key
                         ' press is what makes the form check the length.
                         main.NotaTextBox.Text = New String("x"c, 491)
                         Support.Raise(main.NotaTextBox, "KeyPress", New KeyPressEventArgs("x"c))
                         main.TabControl2.SelectedTab = main.TabPage16
                         Support.Answer(Support.PickFile(file))
                         main.Button20.PerformClick()
                         ' The refused path leaves the photo path box empty.
                         Assert.Equal("", main.CantoTextBox.Text)
                     End Sub)
        Assert.Equal("La nota es solo para 490 caracteres", Support.Messages(0))
        Assert.StartsWith("La dirección de la imagen supera el máximo de caracteres permitidos", Support.Messages(1))
    End Sub

    <Fact>
    Public Sub PedigreeJumpWithoutAnIdAndCertificateWithoutClientDataAreRefused()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Support.OnUi(Sub()
                         main.TabControl1.SelectedIndex = 2
                         ' Copo has no mother recorded, so neither the double-click nor the jump
                         ' has an identifier to go by. Together they are expected to show only the
                         ' first message.
                         Support.Raise(main.Texmadre, "DoubleClick")
                         main.VerDesendenciaToolStripMenuItem.PerformClick()
                         ToggleCertificateTab(main)
                         main.CheckBox14.Checked = True
                         main.TabControl2.SelectedTab = main.TabPage16
                         ' With CheckBox14 on and a tab other than the client tab selected,
                         ' Button5 is expected to refuse with the second message.
                         main.Button5.PerformClick()
                         ToggleCertificateTab(main)
                     End Sub)
        ' Comparing the whole list checks both the order and that no other message appeared.
        Assert.Equal({"No puedo encontrar el Ide.conejo, esta función debe tener un identificador para poder localizarle",
                      "Selecciona la pestaña <Cliente> para obtener los datos del cliente o desactiva la opcion <Utilizar datos de criador y cliente>"},
                     Support.Messages)
    End Sub

    <Fact>
    Public Sub ClosingWithUnsavedChangesAsksFirst()
        Dim main = Support.Start(Sub() Seed("Copo/M"))
        Support.OnUi(Sub()
                         ' The typed name is left unsaved.
                         TypeInto(main, main.PajaroTextBox, "Nube")
                         Support.Answer(DialogResult.No)
                         ' Answering No keeps the window open.
                         main.SalirToolStripMenuItem1.PerformClick()
                         Assert.False(main.IsDisposed)
                         Support.Answer(DialogResult.Yes)
                         main.SalirToolStripMenuItem1.PerformClick()
                     End Sub)
        ' Two exits produce three identical questions, and that count is part of what is checked.
        Assert.Equal(Enumerable.Repeat("Hay cambios sin guardar deseas salir de todas formas?", 3), Support.Messages)
        ' The unsaved name never reached the database.
        Assert.Equal("Copo", Birds().Single().Pajaro)
    End Sub
End Class
