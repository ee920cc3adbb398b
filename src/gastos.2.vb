' Maintains two tables on one form: tab 0 shows the Gastos table through GastosBindingSource and
' GastosTableAdapter, and tab 1 shows the Ventas table through VentasBindingSource and
' VentasTableAdapter. Almost every handler branches on TabControl1.SelectedIndex, so the visible
' tab decides which grid, binding source and adapter are used. ToolStripButton21 and
' ToolStripStatusLabel5 together flag unsaved edits: editing a cell or clicking a calendar date
' turns them on, while saving or discarding turns them off. Form1 is read for the sound switch and
' the row colour, and its own Ventas table is refreshed after a Ventas save.
Imports System.Drawing.Printing

Partial Public Class gastos
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns False only when the user cancels the print dialog. If the tab index is neither 0 nor
    ''' 1, no dialog is shown, MyDataGridViewPrinter keeps its previous value, and the result is
    ''' still True.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog()
        ' SelectedIndex is an Integer, so the string literal is converted to a number and this
        ' works as a plain index test.
        If TabControl1.SelectedIndex = "0" Then


            ' These options are switched off so the dialog offers no page ranges, selection or
            ' file output, and the whole grid is printed.
            MyPrintDialog.AllowCurrentPage = False
            MyPrintDialog.AllowPrintToFile = False
            MyPrintDialog.AllowSelection = False
            MyPrintDialog.AllowSomePages = False

            MyPrintDialog.PrintToFile = False


            MyPrintDialog.ShowHelp = False

            MyPrintDialog.ShowNetwork = False

            If MyPrintDialog.ShowDialog() <> DialogResult.OK Then
                Return False
            End If
            PrintDocument1.DocumentName = "Informe "
            ' The chosen printer's settings are applied first, and its default page settings are
            ' copied next. The margins are replaced last, as left 40, right 40, top 70 and bottom
            ' 40 in hundredths of an inch, so the extra top space is not lost to the copy.
            PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
            PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
            PrintDocument1.DefaultPageSettings.Margins = New Margins(40, 40, 70, 40)



            ' The two calls differ only in the third argument, which takes the value of
            ' Impremx.Checked. ToolTextBox3.Text is passed through unchanged.
            If Impremx.Checked = True Then

                MyDataGridViewPrinter = New DataGridViewPrinter(GastosDataGridView, PrintDocument1, True, True, ToolTextBox3.Text, New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)

            Else
                MyDataGridViewPrinter = New DataGridViewPrinter(GastosDataGridView, PrintDocument1, False, True, ToolTextBox3.Text, New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
            End If


        End If


        ' Mirrors the tab 0 branch, using VentasDataGridView, Impremx2 and ToolStripTextBox2xs in
        ' place of the Gastos controls.
        If TabControl1.SelectedIndex = "1" Then
            MyPrintDialog.AllowCurrentPage = False
            MyPrintDialog.AllowPrintToFile = False
            MyPrintDialog.AllowSelection = False
            MyPrintDialog.AllowSomePages = False

            MyPrintDialog.PrintToFile = False


            MyPrintDialog.ShowHelp = False

            MyPrintDialog.ShowNetwork = False

            If MyPrintDialog.ShowDialog() <> DialogResult.OK Then
                Return False
            End If
            PrintDocument1.DocumentName = "Informe "
            PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
            PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
            PrintDocument1.DefaultPageSettings.Margins = New Margins(40, 40, 70, 40)



            If Impremx2.Checked = True Then

                MyDataGridViewPrinter = New DataGridViewPrinter(VentasDataGridView, PrintDocument1, True, True, ToolStripTextBox2xs.Text, New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)

            Else
                MyDataGridViewPrinter = New DataGridViewPrinter(VentasDataGridView, PrintDocument1, False, True, ToolStripTextBox2xs.Text, New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
            End If

        End If

        Return True



    End Function

    'Boton Ok del imprimir
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting DialogResult before Close lets a caller that opened the form with ShowDialog
        ' read which button ended it.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    'Boton cancelar del imprimir
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    'boton guardar
    Private Sub GastosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GastosBindingNavigatorSaveItem.Click
        If TabControl1.SelectedIndex = "0" Then
            Dim posicionvolver As String
            ' The navigator shows a 1-based position, so subtracting 1 gives the grid row index:
            ' text "5" gives 4. The value is kept as a String and converted back to a number when
            ' it is used as an index.
            posicionvolver = BindingNavigatorPositionItem.Text - 1

            ' The order matters. Validate commits the focused editor, EndEdit pushes the pending
            ' row edit into the table, Update writes the changes to the database, and Fill reloads
            ' the table. Without EndEdit, the row being edited would be missing from Update.
            Me.Validate()
            Me.GastosBindingSource.EndEdit()
            Me.GastosTableAdapter.Update(Me.AviCDatosDataSet.Gastos)
            Me.GastosTableAdapter.Fill(Me.AviCDatosDataSet.Gastos)
            ' Clears the unsaved-changes indicator that CellBeginEdit and the date click turn on.
            ToolStripButton21.Enabled = False
            ToolStripStatusLabel5.Text = "Sin cambios"
            ToolStripStatusLabel5.Enabled = False
            ' From here to the end of the procedure every runtime error is skipped. That includes
            ' a row index past the end after the reload.
            On Error Resume Next
            ' Reselects the same row position after the reload, not necessarily the same record,
            ' and makes column 3 the current cell.
            GastosDataGridView.Rows(posicionvolver).Selected = True
            GastosDataGridView.CurrentCell = GastosDataGridView.Rows(posicionvolver).Cells(3)
        End If
        If TabControl1.SelectedIndex = "1" Then
            Dim posicionvolver As String
            posicionvolver = BindingNavigatorPositionItem.Text - 1

            ' The Ventas branch validates with ValidateChildren, whereas the Gastos branch uses
            ' Validate.
            Me.ValidateChildren()
            Me.VentasBindingSource.EndEdit()
            Me.VentasTableAdapter.Update(Me.AviCDatosDataSet.Ventas)
            Me.VentasTableAdapter.Fill(Me.AviCDatosDataSet.Ventas)
            ToolStripButton21.Enabled = False
            ToolStripStatusLabel5.Text = "Sin cambios"
            ToolStripStatusLabel5.Enabled = False
            On Error Resume Next
            VentasDataGridView.Rows(posicionvolver).Selected = True
            VentasDataGridView.CurrentCell = VentasDataGridView.Rows(posicionvolver).Cells(3)
            ' Error skipping is switched off again here, so failures while saving Form1's Ventas
            ' table raise normally.
            On Error GoTo 0
            Me.Validate()
            ' Form1's Ventas table is committed, written back and refilled, so Form1 shows the
            ' rows just saved from this form.
            Form1.VentasBindingSource.EndEdit()
            Form1.VentasTableAdapter.Update(Form1.AviCDatosDataSet.Ventas)
            Form1.VentasTableAdapter.Fill(Form1.AviCDatosDataSet.Ventas)
            'pestaña ventas color por sexo
            colorporsexo()
        End If

        ' The sound plays only when Form1's sound option is checked. Error skipping keeps a
        ' missing or unplayable wav file from raising.
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub gastos_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub gastos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled on load whatever tab is restored, so switching tabs never shows
        ' an empty grid.
        Me.VentasTableAdapter.Fill(Me.AviCDatosDataSet.Ventas)
        Me.GastosTableAdapter.Fill(Me.AviCDatosDataSet.Gastos)

        ' Copies the alternating row colour from Form1's grid so both forms look alike.
        GastosDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor
        VentasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        ' GetSetting reads the VB per-user settings store under "MyApp" and "FormSettings". The
        ' current value is passed as the default, so with nothing stored the designer value is
        ' kept. The returned string is converted implicitly to the property's type.
        TabControl1.SelectedIndex = GetSetting("MyApp", "FormSettings", "pestañagastoventax", TabControl1.SelectedIndex)
        Label10.Text = GetSetting("MyApp", "FormSettings", "imagengenoti2", Label10.Text)


        ' Both combo boxes receive the same fourteen period labels in the same order, one list for
        ' each tab.
        ToolStripComboBox2.Items.Add("Todas las fechas")
        ToolStripComboBox2.Items.Add("Lo que va de mes")
        ToolStripComboBox2.Items.Add("Mes pasado")
        ToolStripComboBox2.Items.Add("Ultimos 3 meses")
        ToolStripComboBox2.Items.Add("Ultimos 6 meses")
        ToolStripComboBox2.Items.Add("Ultimos 9 meses")
        ToolStripComboBox2.Items.Add("Una semana anterior")
        ToolStripComboBox2.Items.Add("Dos semanas anteriores")
        ToolStripComboBox2.Items.Add("Tres semanas anteriores")
        ToolStripComboBox2.Items.Add("Lo que va de año")
        ToolStripComboBox2.Items.Add("Año pasado")
        ToolStripComboBox2.Items.Add("Dos años anteriores")
        ToolStripComboBox2.Items.Add("Tres años anteriores")
        ToolStripComboBox2.Items.Add("Cuatro años anteriores")

        ComboBox1.Items.Add("Todas las fechas")
        ComboBox1.Items.Add("Lo que va de mes")
        ComboBox1.Items.Add("Mes pasado")
        ComboBox1.Items.Add("Ultimos 3 meses")
        ComboBox1.Items.Add("Ultimos 6 meses")
        ComboBox1.Items.Add("Ultimos 9 meses")
        ComboBox1.Items.Add("Una semana anterior")
        ComboBox1.Items.Add("Dos semanas anteriores")
        ComboBox1.Items.Add("Tres semanas anteriores")
        ComboBox1.Items.Add("Lo que va de año")
        ComboBox1.Items.Add("Año pasado")
        ComboBox1.Items.Add("Dos años anteriores")
        ComboBox1.Items.Add("Tres años anteriores")
        ComboBox1.Items.Add("Cuatro años anteriores")

        'grafico informativo texto3d
        TextBox2.Text = GetSetting("MyApp", "FormSettings", "tresDgraficox", TextBox2.Text)
        'grafico informativo grafico circular
        TextBox1.Text = GetSetting("MyApp", "FormSettings", "graficocirculox", TextBox1.Text)


        'grafico informativo las 2 fechas
        CheckBox1.Checked = GetSetting("MyApp", "FormSettings", "muestralamismafechax", CheckBox1.Checked)
        ' The stored dates are applied only when the saved check state is True; otherwise both
        ' pickers keep their defaults. Each stored string is converted implicitly to a Date.
        If CheckBox1.Checked = True Then

            Me.DateTimePicker3.Value = GetSetting("MyApp", "FormSettings", "primerafechax", DateTimePicker3.Value)
            Me.DateTimePicker4.Value = GetSetting("MyApp", "FormSettings", "segundafechax", DateTimePicker4.Value)

        End If

    End Sub

    ''' <summary>
    ''' Resets the visible tab's grid. It removes the filter and sort, sizes the columns as
    ''' fractions of the form width, restores the column order and cell colours, blanks the total,
    ''' and sorts by the ID column.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If TabControl1.SelectedIndex = "0" Then

            GastosBindingSource.RemoveFilter()
            GastosBindingSource.RemoveSort()
            ' Each width is the form width divided by a constant and rounded to an Integer. With a
            ' form 1200 wide, column 0 gets 1200/24 = 50 and column 3 gets 1200/5 = 240.
            GastosDataGridView.Columns(0).Width = Me.Width / 24
            GastosDataGridView.Columns(1).Width = Me.Width / 11
            GastosDataGridView.Columns(2).Width = Me.Width / 15
            GastosDataGridView.Columns(3).Width = Me.Width / 5
            GastosDataGridView.Columns(4).Width = Me.Width / 6
            GastosDataGridView.Columns(5).Width = Me.Width / 10

            ' Setting every DisplayIndex puts back the designer column order after any columns the
            ' user dragged.
            GastosDataGridView.Columns(0).DisplayIndex = 0
            GastosDataGridView.Columns(1).DisplayIndex = 1
            GastosDataGridView.Columns(2).DisplayIndex = 2
            GastosDataGridView.Columns(3).DisplayIndex = 3
            GastosDataGridView.Columns(4).DisplayIndex = 4
            GastosDataGridView.Columns(5).DisplayIndex = 5
            GastosDataGridView.Columns(6).DisplayIndex = 6

            GastosDataGridView.Columns(1).DefaultCellStyle.BackColor = Color.White
            GastosDataGridView.Columns(3).DefaultCellStyle.BackColor = Color.White
            GastosDataGridView.Columns(4).DefaultCellStyle.BackColor = Color.White
            GastosDataGridView.Columns(5).DefaultCellStyle.BackColor = Color.White

            ' The total is reset as text in comma-decimal form, matching the "Total seleccionado"
            ' label that is reset beside it.
            ToolStripTextBox1.Text = "0,00"
            ToolStripStatusLabel6.Text = "Total seleccionado: ?"

            ' RemoveSort runs first, so this leaves the single order of ascending IDgastos.
            GastosBindingSource.Sort = "IDgastos ASC"
        End If
        If TabControl1.SelectedIndex = "1" Then
            VentasBindingSource.RemoveFilter()
            VentasBindingSource.RemoveSort()

            VentasDataGridView.Columns(0).Width = Me.Width / 30
            VentasDataGridView.Columns(1).Width = Me.Width / 9
            VentasDataGridView.Columns(2).Width = Me.Width / 13
            VentasDataGridView.Columns(3).Width = Me.Width / 7
            VentasDataGridView.Columns(4).Width = Me.Width / 7
            VentasDataGridView.Columns(5).Width = Me.Width / 10
            VentasDataGridView.Columns(6).Width = Me.Width / 10
            VentasDataGridView.Columns(7).Width = Me.Width / 25
            VentasDataGridView.Columns(8).Width = Me.Width / 17

            VentasDataGridView.Columns(0).DisplayIndex = 0
            VentasDataGridView.Columns(1).DisplayIndex = 1
            VentasDataGridView.Columns(2).DisplayIndex = 2
            VentasDataGridView.Columns(3).DisplayIndex = 3
            VentasDataGridView.Columns(4).DisplayIndex = 4
            VentasDataGridView.Columns(5).DisplayIndex = 5
            VentasDataGridView.Columns(6).DisplayIndex = 6
            VentasDataGridView.Columns(7).DisplayIndex = 7
            VentasDataGridView.Columns(8).DisplayIndex = 8
            VentasDataGridView.Columns(9).DisplayIndex = 9
            ' Only column 2's background is reset on the Ventas grid.
            VentasDataGridView.Columns(2).DefaultCellStyle.BackColor = Color.White

            ToolStripTextBox1.Text = "0,00"
            ToolStripStatusLabel6.Text = "Total seleccionado: ?"

            VentasBindingSource.Sort = "IDventas ASC"


            'pestaña ventas color por sexo
            colorporsexo()
        End If

        ' Plays the same guardar.wav cue as saving, under the same sound option and error
        ' skipping.
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub GastosDataGridView_AllowUserToResizeRowsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GastosDataGridView.AllowUserToResizeRowsChanged

    End Sub


    ''' <summary>
    ''' Any edit to a Gastos cell enables the discard button and shows the unsaved-changes text
    ''' until a save or a discard clears them.
    ''' </summary>
    Private Sub GastosDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GastosDataGridView.CellBeginEdit
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
        ToolStripStatusLabel5.Enabled = True
    End Sub


    Private Sub GastosDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GastosDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Discards edits by refilling the visible tab's table from the database without calling
    ''' Update. It then restores the row position and plays borrar.wav.
    ''' </summary>
    Private Sub ToolStripButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton21.Click
        If TabControl1.SelectedIndex = "0" Then
            ToolStripStatusLabel5.Text = "Sin cambios"
            ToolStripStatusLabel5.Enabled = False
            Dim posicionvolver As String
            posicionvolver = BindingNavigatorPositionItem.Text - 1
            Me.GastosTableAdapter.Fill(Me.AviCDatosDataSet.Gastos)
            ' Error skipping stays on through the rest of the procedure, so the button is still
            ' disabled when the restored row index is out of range.
            On Error Resume Next
            GastosDataGridView.Rows(posicionvolver).Selected = True
            GastosDataGridView.CurrentCell = GastosDataGridView.Rows(posicionvolver).Cells(3)
            ToolStripButton21.Enabled = False

        End If
        If TabControl1.SelectedIndex = "1" Then
            ToolStripStatusLabel5.Text = "Sin cambios"
            ToolStripStatusLabel5.Enabled = False
            Dim posicionvolver As String
            posicionvolver = BindingNavigatorPositionItem.Text - 1
            Me.VentasTableAdapter.Fill(Me.AviCDatosDataSet.Ventas)
            On Error Resume Next
            VentasDataGridView.Rows(posicionvolver).Selected = True
            VentasDataGridView.CurrentCell = VentasDataGridView.Rows(posicionvolver).Cells(3)
            ToolStripButton21.Enabled = False
            'pestaña ventas color por sexo
            colorporsexo()
        End If

        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
        End If

    End Sub
    ''' <summary>
    ''' Writes the clicked calendar date into the current cell of the Gastos grid, whatever tab is
    ''' shown. With no current cell, or a value the cell rejects, the write is skipped, but the form
    ''' is still flagged as changed and Panel1 is hidden.
    ''' </summary>
    Private Sub AxMonthView1_DateClick(ByVal sender As Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateClickEvent) Handles AxMonthView1.DateClick
        On Error Resume Next
        GastosDataGridView.CurrentCell.Value = AxMonthView1.Value
        ToolStripButton21.Enabled = True

        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

        ToolStripStatusLabel5.Enabled = True

        Panel1.Visible = False
    End Sub


End Class
