Imports CuniCriav1
Imports CuniCriav1.AviCDatosDataSetTableAdapters

' Expenses and sales (gastos), expense categories (Categorias) and clients (Clientes), worked from the program's
' start as a user does: Form1's menus and buttons open them, cells are typed, pickers applied, buttons clicked.
Public Class GastosTests

    ''' <summary>Forgets the tab gastos saved when it was last used: reopened on the chart tab, it filters both
    ''' lists to this year.</summary>
    Private Shared Sub NoSavedTab()
        ' This is the settings key the form reads when it opens. Resetting it makes each test
        ' start from the same tab state, whatever earlier tests saved.
        SaveSetting("MyApp", "FormSettings", "pestañagastoventax", "0")
    End Sub

    ''' <summary>Opens gastos from Form1's menu "Ver > Gastos y ventas" on the given tab.</summary>
    Private Shared Function OpenGastos(main As Form1, tab As Integer) As gastos
        Dim g As gastos = Nothing
        ' The saved tab is cleared before opening, so the tab chosen here is the one the test
        ' works on.
        NoSavedTab()
        Support.OnUi(Sub()
                         main.ToolStripMenuItem49.PerformClick()
                         g = CuniCriav1.My.MyProject.Forms.gastos
                         ' The tab is chosen after the menu has opened the form. DoEvents then
                         ' lets the form's handling of the change run before the test continues.
                         g.TabControl1.SelectedIndex = tab
                         Application.DoEvents()
                     End Sub)
        Return g
    End Function

    ''' <summary>Types text into a cell as a user does and ends the edit (Enter).</summary>
    Private Shared Sub TypeCell(grid As DataGridView, row As Integer, col As Integer, text As String)
        ' Making the cell current first makes BeginEdit open the editor on that cell.
        ' BeginEdit(True) selects its contents, so the text replaces them.
        grid.CurrentCell = grid.Rows(row).Cells(col)
        grid.BeginEdit(True)
        ' Setting the editor's Text directly bypasses KeyPress, so per-key filtering is not
        ' exercised here. EndEdit commits the value and raises the grid's end-edit handling.
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    ''' <summary>Clicks a cell (CellMouseClick once it is current).</summary>
    Private Shared Sub ClickCell(grid As DataGridView, row As Integer, col As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(col)
        ' The event args take the column first, then the row, the reverse of Rows(row).Cells(col).
        ' The click point is (1,1) inside the cell.
        Support.Raise(grid, "CellMouseClick", New DataGridViewCellMouseEventArgs(col, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)))
    End Sub

    ''' <summary>Clicks a day in a month view, which must be shown: mouse down and up on that day of its calendar.</summary>
    Private Shared Sub ClickDay(view As AxMSComCtl2.AxMonthView, day As Date)
        Assert.True(view.Visible)
        ' Setting Value brings the day's month into view, so the hit test below can find that day.
        view.Value = day
        ' The month view hosts a MonthCalendar child. Single throws unless there is exactly one.
        Dim calendar = view.Controls.OfType(Of MonthCalendar)().Single()
        ' The loop scans the calendar on a 3-pixel grid and stops at the first point that hits the
        ' wanted day.
        For y = 0 To calendar.Height - 1 Step 3
            For x = 0 To calendar.Width - 1 Step 3
                Dim hit = calendar.HitTest(x, y)
                ' .Date drops the time part, so only the calendar day is compared.
                If hit.HitArea = MonthCalendar.HitArea.Date AndAlso hit.Time.Date = day Then
                    Dim args As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
                    ' Mouse down and mouse up are raised at the same point, as a real click would
                    ' produce.
                    Support.Raise(calendar, "MouseDown", args)
                    Support.Raise(calendar, "MouseUp", args)
                    Return
                End If
            Next
        Next
        ' This is reached only when no scanned point hit that day.
        Throw New InvalidOperationException("day not shown")
    End Sub

    ''' <summary>Presses a key in a control (KeyPress) and returns the character that gets through.</summary>
    Private Shared Function Press(control As Control, key As Char) As Char
        Dim e As New KeyPressEventArgs(key)
        Support.Raise(control, "KeyPress", e)
        ' A handler that sets Handled rejects the key, which is reported as ChrW(0). Otherwise the
        ' KeyChar is returned, which a handler may have replaced: "." comes back as ",".
        Return If(e.Handled, ChrW(0), e.KeyChar)
    End Function

    Private Shared Sub AddExpense(day As Date, category As String, subcategory As String, amount As Decimal)
        Dim ds As New AviCDatosDataSet()
        Dim r = ds.Gastos.NewGastosRow()
        ' Columns are set by name; each name must match the table's column as it is spelled there.
        r("Fecha") = day : r("Catergoria") = category : r("SubCategoria") = subcategory : r("Importe") = amount
        ds.Gastos.AddGastosRow(r)
        Call New GastosTableAdapter().Update(ds.Gastos)
    End Sub

    Private Shared Sub AddSale(day As Date, client As String, sex As String, amount As Decimal)
        Dim ds As New AviCDatosDataSet()
        Dim r = ds.Ventas.NewVentasRow()
        r("Fecha") = day : r("Cliente") = client : r("Sexo") = sex : r("Importe") = amount
        ds.Ventas.AddVentasRow(r)
        Call New VentasTableAdapter().Update(ds.Ventas)
    End Sub

    Private Shared Sub AddClient(name As String, address As String)
        Dim ds As New AviCDatosDataSet()
        Dim r = ds.Cientes.NewCientesRow()
        r("Cliente") = name : r("Direccion") = address
        ds.Cientes.AddCientesRow(r)
        Call New CientesTableAdapter().Update(ds.Cientes)
    End Sub

    <Fact>
    Public Sub J50_RecordAnExpenseWithACategoryPickedInCategorias()
        Dim main = Support.Start()
        ' With one stored expense, the row that ToolStripButton3 adds becomes grid row 1, so the
        ' grid shows two rows.
        AddExpense(#1/2/2024#, "Luz", "Factura", 30D)
        Dim g = OpenGastos(main, 0)
        Support.OnUi(Sub()
                         g.ToolStripButton3.PerformClick()
                         Dim grid = g.GastosDataGridView
                         Assert.Equal(2, grid.RowCount)
                         ' Clicking the date column shows Panel1 with the month view. Picking a
                         ' day writes that day into the cell and hides the panel.
                         ClickCell(grid, 1, 1)
                         Assert.True(g.Panel1.Visible)
                         ClickDay(g.AxMonthView1, #3/14/2024#)
                         Assert.False(g.Panel1.Visible)
                         TypeCell(grid, 1, 2, "3")
                         ' Double-clicking the category column opens Categorias. Button7 followed
                         ' by Button1 adds "Pienso", and Button2 closes the form and puts that
                         ' category in the cell, as the saved row below shows.
                         DoubleClickCell(grid, 1, 3)
                         Dim c = CuniCriav1.My.MyProject.Forms.Categorias
                         Assert.True(c.Visible)
                         c.Button7.PerformClick()
                         c.TextBox2.Text = "Pienso"
                         c.Button1.PerformClick()
                         c.Button2.PerformClick()
                         Assert.True(c.IsDisposed)
                         TypeCell(grid, 1, 4, "Saco 25 kg")
                         ' The amount is typed with a decimal comma and is saved as 12.5.
                         TypeCell(grid, 1, 5, "12,5")
                         TypeCell(grid, 1, 6, "Cooperativa")
                         ' The status label reports unsaved edits until the save item writes them
                         ' to the file.
                         Assert.Equal("Hay cambios sin guardar", g.ToolStripStatusLabel5.Text)
                         g.GastosBindingNavigatorSaveItem.PerformClick()
                         Assert.Equal("Sin cambios", g.ToolStripStatusLabel5.Text)
                     End Sub)
        Dim ds As New AviCDatosDataSet()
        ' The table holds exactly two rows: the seeded expense and the new one.
        Assert.Equal(2, New GastosTableAdapter().Fill(ds.Gastos))
        Dim row = ds.Gastos(1)
        Assert.Equal(#3/14/2024#, row("Fecha"))
        ' Cantidad is compared as the string "3", so the column stores text.
        Assert.Equal("3", row("Cantidad"))
        Assert.Equal("Pienso", row("Catergoria"))
        Assert.Equal("Saco 25 kg", row("SubCategoria"))
        Assert.Equal(12.5D, row("Importe"))
        Assert.Equal("Cooperativa", row("Nota"))
        ' The category added through Categorias was saved to its own table as well.
        Assert.Equal(1, New CategoriasTableAdapter().Fill(ds.Categorias))
    End Sub

    <Fact>
    Public Sub J51_RecordASaleWithItsClientSexAndAmount()
        Dim main = Support.Start()
        AddClient("Granja Sol", "Camino 2")
        AddSale(#1/2/2024#, "Ana", "H", 10D) ' the new sale is a second row
        NoSavedTab()
        Dim g As gastos = Nothing
        Support.OnUi(Sub()
                         ' Button43 opens gastos. With no saved tab, it opens on the sales tab,
                         ' index 1.
                         Support.Raise(main.Button43, "Click")
                         g = CuniCriav1.My.MyProject.Forms.gastos
                         Assert.Equal(1, g.TabControl1.SelectedIndex)
                         g.ToolStripButton3.PerformClick()
                         Dim grid = g.VentasDataGridView
                         Assert.Equal(2, grid.RowCount)
                         ' In the sales grid, clicking column 2 shows Panel2 with AxMonthView2,
                         ' and the day picked there becomes the sale's date.
                         ClickCell(grid, 1, 2)
                         Assert.True(g.Panel2.Visible)
                         ClickDay(g.AxMonthView2, #5/20/2024#)
                         DoubleClickCell(grid, 1, 3)
                         Dim c = CuniCriav1.My.MyProject.Forms.Clientes
                         ' Opened from the sales grid, Clientes shows "1" in Controlclientes.
                         ' Button2 then puts the stored client into the row and closes the form.
                         Assert.Equal("1", c.Controlclientes.Text)
                         c.Button2.PerformClick()
                         Assert.True(c.IsDisposed)
                         ' In the sales grid, column 6 is saved as Año ("123") and column 8 as
                         ' Importe (150).
                         TypeCell(grid, 1, 6, "123")
                         TypeCell(grid, 1, 8, "150")
                         ' After this menu item, the sale's Sexo is saved as "M". NombreTextBox's
                         ' text is saved as its nombre.
                         g.ToolStripMenuItem26.PerformClick()
                         g.NombreTextBox.Text = "Copo"
                         g.GastosBindingNavigatorSaveItem.PerformClick()
                     End Sub)
        Dim ds As New AviCDatosDataSet()
        Assert.Equal(2, New VentasTableAdapter().Fill(ds.Ventas))
        Dim row = ds.Ventas(1)
        Assert.Equal(#5/20/2024#, row("Fecha"))
        Assert.Equal("Granja Sol", row("Cliente"))
        Assert.Equal("123", row("Año"))
        Assert.Equal(150D, row("Importe"))
        Assert.Equal("M", row("Sexo"))
        Assert.Equal("Copo", row("nombre"))
        ' Form1's own dataset must also count both sales once gastos has saved.
        Support.OnUi(Sub() Assert.Equal(2, main.AviCDatosDataSet.Ventas.Count))
    End Sub

    <Fact>
    Public Sub J52_FilterAndTotalExpensesAndSales()
        Dim main = Support.Start()
        AddExpense(#3/14/2024#, "Pienso", "Saco", 12.5D)
        AddExpense(#5/2/2023#, "Pienso", "Heno", 7.5D)
        AddExpense(#6/1/2024#, "Luz", "Factura", 30D)
        AddSale(#6/3/2024#, "Ana", "M", 40D)
        AddSale(#6/4/2024#, "Luis", "H", 25D)
        Dim g = OpenGastos(main, 0)
        Support.OnUi(Sub()
                         ' Totals carry the currency symbol while Form1's "Usar formato de moneda" is checked.
                         Dim money = If(main.UsuarFmoneda.Checked, " " & main.TextBox12.Text, "")
                         Dim grid = g.GastosDataGridView
                         ' The category filter "Pienso" keeps both Pienso expenses, so the total
                         ' is 12.50 + 7.50 = 20,00.
                         g.ToolStripComboBox1.Text = "Pienso"
                         Assert.Equal(2, grid.RowCount)
                         Assert.Equal("20,00" & money, g.ToolStripTextBox1.Text)
                         ' The subcategory "Heno" narrows the list to the 2023 expense: 7,50.
                         g.ToolStripTextBox2.Text = "Heno"
                         Assert.Equal(1, grid.RowCount)
                         Assert.Equal("7,50" & money, g.ToolStripTextBox1.Text)
                         ' The year 2024 gives two rows and 12.50 + 30 = 42,50, so the year filter
                         ' replaces the category and subcategory filters rather than adding to
                         ' them.
                         g.ToolStripTextBox5.Text = "2024"
                         Assert.Equal(2, grid.RowCount)
                         Assert.Equal("42,50" & money, g.ToolStripTextBox1.Text)
                         ' With the range 1 May to 31 December 2024, Button1 keeps only the June
                         ' electricity bill of 30.
                         g.DateTimePicker1.Value = #5/1/2024#
                         g.DateTimePicker2.Value = #12/31/2024#
                         g.Button1.PerformClick()
                         Assert.Equal(1, grid.RowCount)
                         Assert.Equal("Total seleccionado: 30,00" & money, g.ToolStripStatusLabel6.Text)
                         ' ToolStripButton1 shows every expense again: 12.50 + 7.50 + 30 = 50,00.
                         g.ToolStripButton1.PerformClick()
                         Assert.Equal(3, grid.RowCount)
                         Assert.Equal("Importe total: 50,00" & money, g.ToolStripStatusLabel4.Text)
                         g.TabControl1.SelectedIndex = 1
                         ' On the sales tab, this item leaves one sale, the one of 40. Totals are
                         ' compared with a decimal comma, so the expected strings assume a culture
                         ' that uses one.
                         g.ToolStripMenuItem4asd.PerformClick()
                         Assert.Equal(1, g.VentasDataGridView.RowCount)
                         Assert.Equal("40,00" & money, g.ToolStripTextBox1.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub J53_PrintTheExpenseListWithTheChosenColumns()
        Dim main = Support.Start()
        AddExpense(#3/14/2024#, "Pienso", "Saco", 12.5D)
        Dim g = OpenGastos(main, 0)
        Dim noteShown As Boolean = True
        Dim pages As List(Of Image) = Nothing
        Support.OnUi(Sub()
                         g.Añohm1j.Checked = False
                         ' The callback runs while the print dialog is open. It records whether
                         ' column 6 is shown and renders the pages before closing the dialog.
                         Support.Answer(DialogResult.OK, CType(Sub(f As Form)
                                                                   noteShown = g.GastosDataGridView.Columns(6).Visible
                                                                   pages = Support.PrintPages(g.PrintDocument1)
                                                                   f.Close()
                                                               End Sub, Action(Of Form)))
                         g.ToolStripButton4.PerformClick()
                         ' After printing, column 6 is visible again, although it was hidden while
                         ' the dialog was open.
                         Assert.True(g.GastosDataGridView.Columns(6).Visible)
                     End Sub)
        Assert.False(noteShown)
        ' A single expense prints on one page.
        Assert.Equal(1, pages.Count)
    End Sub

    <Fact>
    Public Sub J54_CompareSalesAndExpensesOfAPeriodInTheChart()
        Dim main = Support.Start()
        AddExpense(#3/14/2024#, "Pienso", "Saco", 12.5D)
        AddExpense(#5/2/2023#, "Pienso", "Heno", 7.5D)
        ' A large sale checks the chart values. In 2024: Ventas 300040.01, Gastos 12.5 (the 2023
        ' expense is outside the range), Diferencia 300040.01 − 12.5 = 300027.51.
        AddSale(#6/3/2024#, "Ana", "M", 300040.01D)
        Dim g = OpenGastos(main, 2)
        Support.OnUi(Sub()
                         ' The totals carry the chosen currency symbol, which need not be the culture's.
                         main.DolarToolStripMenuItem.PerformClick()
                         g.DateTimePicker3.Value = #1/1/2024#
                         g.DateTimePicker4.Value = #12/31/2024#
                         g.Button8.PerformClick()
                         Dim points = g.Chart1.Series(0).Points
                         Assert.Equal({"Ventas", "Gastos", "Diferencia"}, points.Select(Function(p) p.AxisLabel))
                         Assert.Equal({300040.01, 12.5, 300027.51}, points.Select(Function(p) p.YValues(0)))
                         ' With a positive difference, Label7 is drawn in green.
                         Assert.Equal(Color.Green, g.Label7.ForeColor)
                         g.ComboBox1.Text = "Todas las fechas"
                         ' "Todas las fechas" includes the 2023 expense, so Gastos becomes 12.5 +
                         ' 7.5 = 20.
                         Assert.Equal(20.0, g.Chart1.Series(0).Points(1).YValues(0))
                         main.EuroToolStripMenuItem.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub J36_MaintainExpenseCategories()
        Dim main = Support.Start()
        Support.OnUi(Sub()
                         main.CategoríasToolStripMenuItem.PerformClick()
                         Dim c = CuniCriav1.My.MyProject.Forms.Categorias
                         ' Opened from Form1's menu, Categorias keeps Button2 disabled; from the
                         ' expenses grid, that button applied the category.
                         Assert.False(c.Button2.Enabled)
                         For Each name In {"Luz", "Agua", "Vacunas"}
                             c.Button7.PerformClick()
                             c.TextBox2.Text = name
                             c.Button1.PerformClick()
                         Next
                         ' Row 2 is the third name added. It is renamed in the grid, and
                         ' ToolStripButton5 saves the change.
                         TypeCell(c.CategoriasDataGridView, 2, 1, "Vacunas y análisis")
                         c.ToolStripButton5.PerformClick()
                         ' On Mono a search hiding the current row leaves the grid unfiltered: start from the top.
                         c.CategoriasDataGridView.CurrentCell = c.CategoriasDataGridView.Rows(0).Cells(1)
                         c.ToolStripTextBox1.Text = "Ag"
                         Assert.Equal(1, c.CategoriasDataGridView.RowCount)
                         c.Button3.PerformClick()
                     End Sub)
        Dim ds As New AviCDatosDataSet()
        Call New CategoriasTableAdapter().Fill(ds.Categorias)
        ' The names are sorted so the row order of the table does not matter.
        Assert.Equal({"Luz", "Vacunas y análisis"}, ds.Categorias.Select(Function(r) r.Categorias).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub J37_MaintainClientsAndApplyOneToEachCaller()
        Dim main = Support.Start()
        AddExpense(#3/14/2024#, "Pienso", "Saco", 1D)
        AddSale(#6/3/2024#, "Ana", "M", 40D)
        AddSale(#6/4/2024#, "Luis", "H", 25D)
        NoSavedTab()
        Support.OnUi(Sub()
                         main.ClientesToolStripMenuItem.PerformClick()
                         Dim c = CuniCriav1.My.MyProject.Forms.Clientes
                         Assert.False(c.Button2.Enabled)
                         For Each name In {"Luis", "Marta"}
                             ' ToolStripButton6 starts a new client and ToolStripButton5 stores it
                             ' with its address.
                             c.ToolStripButton6.PerformClick()
                             c.ClienteTextBox.Text = name
                             c.DireccionTextBox.Text = "Calle " & name
                             c.ToolStripButton5.PerformClick()
                         Next
                         c.ClienteDataGridView.CurrentCell = c.ClienteDataGridView.Rows(0).Cells(1)
                         c.ToolStripTextBox1.Text = "Ma*r"
                         ' A "*" in the middle of the search matches no client. "Mar" matches one,
                         ' which ToolStripButton8 then deletes.
                         Assert.Equal(0, c.ClienteDataGridView.RowCount)
                         c.ToolStripTextBox1.Text = "Mar"
                         Assert.Equal(1, c.ClienteDataGridView.RowCount)
                         c.ToolStripButton8.PerformClick()
                         c.ToolStripTextBox1.Text = ""
                         ' The search is cleared before ToolStripButton9 closes the form, leaving
                         ' only the first client stored.
                         c.ToolStripButton9.PerformClick()
                         Assert.True(c.IsDisposed)

                         ' Each caller opens Clientes anew. From Form1's ToolStripButton23,
                         ' Button2 fills TextBox26. From ToolStripButton18, ToolStripButton9 fills
                         ' both the name and the address.
                         Support.Raise(main.ToolStripButton23, "Click")
                         CuniCriav1.My.MyProject.Forms.Clientes.Button2.PerformClick()
                         Assert.Equal("Luis", main.TextBox26.Text)

                         Support.Raise(main.ToolStripButton18, "Click")
                         CuniCriav1.My.MyProject.Forms.Clientes.ToolStripButton9.PerformClick()
                         Assert.Equal("Luis", main.TextBox31.Text)
                         Assert.Equal("Calle Luis", main.TextBox32.Text)

                         Support.Raise(main.Button43, "Click")
                         Dim g = CuniCriav1.My.MyProject.Forms.gastos
                         ' From the gastos sales tab, the chosen client becomes the sales filter,
                         ' leaving only that client's sale of 25.
                         g.ToolStripMenuItem24.PerformClick()
                         CuniCriav1.My.MyProject.Forms.Clientes.Button2.PerformClick()
                         Assert.Equal("Luis", g.ToolStripComboBox2asd.Text)
                         Assert.Equal(1, g.VentasDataGridView.RowCount)
                         Assert.StartsWith("25,00", g.ToolStripTextBox1.Text)
                     End Sub)
        Dim ds As New AviCDatosDataSet()
        Call New CientesTableAdapter().Fill(ds.Cientes)
        ' The deleted client is gone; the remaining one keeps its address.
        Assert.Equal({"Luis"}, ds.Cientes.Select(Function(r) r.Cliente))
        Assert.Equal("Calle Luis", ds.Cientes(0)("Direccion"))
    End Sub

    <Fact>
    Public Sub GridCellsTakeDigitsOnlyAndAmountsADecimalComma()
        Dim main = Support.Start()
        AddExpense(#3/14/2024#, "Pienso", "Saco", 1D)
        AddSale(#6/3/2024#, "Ana", "M", 40D)
        Dim g = OpenGastos(main, 0)
        Support.OnUi(Sub()
                         ' Each entry pairs a grid with its digits-only column and its amount
                         ' column: 2 and 5 for expenses, 6 and 8 for sales.
                         For Each t In {New With {.Grid = g.GastosDataGridView, .Digits = 2, .Amount = 5, .Tab = 0},
                                        New With {.Grid = g.VentasDataGridView, .Digits = 6, .Amount = 8, .Tab = 1}}
                             g.TabControl1.SelectedIndex = t.Tab
                             t.Grid.CurrentCell = t.Grid.Rows(0).Cells(t.Digits)
                             t.Grid.BeginEdit(True)
                             ' In the digits column, digits pass, while letters and "." are
                             ' rejected.
                             Assert.Equal("7"c, Press(t.Grid.EditingControl, "7"c))
                             Assert.Equal(ChrW(0), Press(t.Grid.EditingControl, "a"c))
                             Assert.Equal(ChrW(0), Press(t.Grid.EditingControl, "."c))
                             t.Grid.EndEdit()
                             t.Grid.CurrentCell = t.Grid.Rows(0).Cells(t.Amount)
                             t.Grid.BeginEdit(True)
                             ' In the amount column, "." is turned into "," and "," passes as it
                             ' is.
                             Assert.Equal(","c, Press(t.Grid.EditingControl, "."c))
                             Assert.Equal(","c, Press(t.Grid.EditingControl, ","c))
                             Assert.Equal(ChrW(0), Press(t.Grid.EditingControl, "x"c))
                             t.Grid.EndEdit()
                         Next
                         g.TabControl1.SelectedIndex = 0
                         ' The year box of the filter bar takes digits and rejects letters.
                         Assert.True(Press(g.ToolStripTextBox5.TextBox, "2"c) <> ChrW(0))
                         Assert.Equal(ChrW(0), Press(g.ToolStripTextBox5.TextBox, "x"c))
                         ' A non-numeric amount is stored as 0 and shows the warning that is
                         ' checked last below.
                         TypeCell(g.GastosDataGridView, 0, 5, "abc")
                         Assert.Equal(0D, g.GastosDataGridView.Rows(0).Cells(5).Value)
                     End Sub)
        Assert.Equal("Parece que el valor no es correcto, comprueba este dato ó pulsa en la tecla escape <Esc> para dar formato de 0,00", Support.Messages.Last())
    End Sub

    <Fact>
    Public Sub AReversedDateRangeIsRefusedWithAMessage()
        Dim main = Support.Start()
        AddExpense(#3/14/2024#, "Pienso", "Saco", 12.5D)
        AddSale(#6/3/2024#, "Ana", "M", 40D)
        Dim g = OpenGastos(main, 1)
        ' The expected text is built with the same "Short Date" format, so it matches under any
        ' culture's date order.
        Dim text = "La primera fecha <" & Format(#6/1/2024#, "Short Date") & "> debe ser menor o igual a la segunda <" & Format(#1/1/2024#, "Short Date") & ">"
        Support.OnUi(Sub()
                         g.DateTimePicker1.Value = #6/1/2024#
                         g.DateTimePicker2.Value = #1/1/2024#
                         g.Button1.PerformClick()
                         ' The reversed range is refused, and the sales grid keeps its single row.
                         Assert.Equal({text}, Support.Messages)
                         Assert.Equal(1, g.VentasDataGridView.RowCount)
                         g.TabControl1.SelectedIndex = 0
                         g.ToolStripMenuItem1.PerformClick()
                         ' Messages are cleared so that only those raised by the category filter
                         ' are checked. With the pickers still reversed, that filter runs the same
                         ' date check.
                         Support.Messages.Clear()
                         g.ToolStripComboBox1.Text = "Luz"
                         ' The grid still has one row, although the one expense is not in "Luz".
                         Assert.Equal(1, g.GastosDataGridView.RowCount)
                     End Sub)
        ' Mono's combo box raises TextChanged twice for one change of text, so the check may run twice.
        Assert.NotEmpty(Support.Messages)
        Assert.All(Support.Messages, Sub(m) Assert.Equal(text, m))
    End Sub

    <Fact>
    Public Sub EmptyNamesAndEmptyListsAreRefusedWithAMessage()
        Dim main = Support.Start()
        Dim g = OpenGastos(main, 0)
        Support.OnUi(Sub()
                         ' Deleting on empty expenses, on empty sales, in an empty Categorias and
                         ' in an empty Clientes gives four delete messages. Adding an empty
                         ' category, and a 91-character client name plus one more key, give the
                         ' other two, in the order listed.
                         g.EliminnuIte.PerformClick()
                         g.TabControl1.SelectedIndex = 1
                         g.EliminnuIte.PerformClick()
                         main.CategoríasToolStripMenuItem.PerformClick()
                         Dim c = CuniCriav1.My.MyProject.Forms.Categorias
                         c.Button3.PerformClick()
                         c.Button7.PerformClick()
                         c.Button1.PerformClick()
                         main.ClientesToolStripMenuItem.PerformClick()
                         Dim k = CuniCriav1.My.MyProject.Forms.Clientes
                         k.ToolStripButton8.PerformClick()
                         k.ToolStripButton6.PerformClick()
                         k.ClienteTextBox.Text = New String("x"c, 91)
                         Press(k.ClienteTextBox, "x"c)
                     End Sub)
        Assert.Equal({"No hay registros para eliminar", "No hay registros para eliminar", "No hay registros para eliminar",
                      "La etiqueta variedades esta vacía", "No hay registros para eliminar",
                      "Muchos caracteres para la etiqueta clientes"}, Support.Messages)
        Dim ds As New AviCDatosDataSet()
        ' The refused empty category was not saved.
        Assert.Equal(0, New CategoriasTableAdapter().Fill(ds.Categorias))
    End Sub

    <Fact>
    Public Sub UnsavedChangesAreAskedAboutAndSavedOnSwitchingTabs()
        Dim main = Support.Start()
        AddExpense(#3/14/2024#, "Pienso", "Saco", 12.5D)
        Dim g = OpenGastos(main, 0)
        Support.OnUi(Sub()
                         ' Editing a cell marks unsaved changes. Answering No when closing keeps
                         ' the form open and not disposed.
                         TypeCell(g.GastosDataGridView, 0, 4, "Heno")
                         Support.Answer(DialogResult.No)
                         g.Close()
                         Assert.False(g.IsDisposed)
                         Support.Answer(DialogResult.No)
                         ' Answering No to switching tabs cancels the switch. Answering Yes saves
                         ' and moves to the sales tab.
                         g.TabControl1.SelectedIndex = 1
                         Assert.Equal(0, g.TabControl1.SelectedIndex)
                         Support.Answer(DialogResult.Yes)
                         g.TabControl1.SelectedIndex = 1
                         Assert.Equal(1, g.TabControl1.SelectedIndex)
                         Assert.Equal("Sin cambios", g.ToolStripStatusLabel5.Text)
                     End Sub)
        ' Three questions were asked: one on closing and two on switching tabs.
        Assert.Equal(3, Support.Messages.Count)
        Dim ds As New AviCDatosDataSet()
        Call New GastosTableAdapter().Fill(ds.Gastos)
        ' The edit that was saved on switching tabs is in the file.
        Assert.Equal("Heno", ds.Gastos(0)("SubCategoria"))
    End Sub
End Class
