' This form lists, adds, deletes, filters, sorts and prints the category rows of
' AviCDatosDataSet.Categorias through CategoriasBindingSource. Each add, delete or save is written
' to the database at once with TableAdapterManager.UpdateAll. TextBox1 sets the mode: "0" means
' browsing only, so the choose button starts disabled. "1" means a category is being picked for
' the current cell of gastos' grid, and Button2 or a double click writes it there before closing.
' Printing needs SetupThePrinting to succeed before PrintDocument1_PrintPage draws pages, and
' sounds play only while Form1.ActivaSonido is checked.
Imports System.Data.OleDb
Imports System.Math
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing


Public Class Categorias
    ''' <summary>
    ''' Sort direction toggle for ToolStripButton1. A Boolean starts False, so the first click sorts
    ''' descending.
    ''' </summary>
    Private ordenarcategorias As Boolean
    ''' <summary>
    ''' Created by SetupThePrinting and read by PrintDocument1_PrintPage. It is Nothing until a
    ''' print dialog has been accepted, so printing must go through SetupThePrinting first.
    ''' </summary>
    Private MyDataGridViewPrinter As DataGridViewPrinter

    ''' <summary>
    ''' Returns False when the dialog is cancelled, leaving PrintDocument1 and MyDataGridViewPrinter
    ''' unchanged. On OK it copies the chosen printer onto PrintDocument1 and builds a new grid
    ''' printer.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean

        Dim MyPrintDialog As PrintDialog = New PrintDialog()

        ' Page ranges, selection and print to file are switched off, so only the printer and its
        ' settings can be chosen.
        MyPrintDialog.AllowCurrentPage = False

        MyPrintDialog.AllowPrintToFile = False

        MyPrintDialog.AllowSelection = False

        MyPrintDialog.AllowSomePages = False

        MyPrintDialog.PrintToFile = False

        MyPrintDialog.ShowHelp = False

        MyPrintDialog.ShowNetwork = False

        If Not (MyPrintDialog.ShowDialog() = DialogResult.OK) Then



            Return False

        End If



        PrintDocument1.DocumentName = "Informe "

        PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings

        ' The chosen printer's page settings are copied first, and the margins below then override
        ' theirs.
        PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings

        ' PrintDocument margins are in hundredths of an inch, so this gives 0.4 inch on the left,
        ' right and bottom and 0.7 inch at the top.
        PrintDocument1.DefaultPageSettings.Margins = _
               New Margins(40, 40, 70, 40)

        ' Passes the grid, the document, the text "Categorías" and a bold 10-point Tahoma font.
        MyDataGridViewPrinter = New _
        DataGridViewPrinter(CategoriasDataGridView, PrintDocument1, _
             False, True, "Categorías", New Font("Tahoma", 10, _
             FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)


        Return True

    End Function


    Private Sub Categorias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Rows are loaded before anything reads them, and the alternating row colour is copied
        ' from Form1's PajarosDataGridView so both grids look alike.
        Me.CategoriasTableAdapter.Fill(Me.AviCDatosDataSet.Categorias)
        CategoriasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Form1.PajarosDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        ' In browse mode there is no cell to send a category to, so the choose button is disabled.
        If TextBox1.Text = "0" Then
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The branch is chosen by the button's caption, leading spaces included, so a caption changed
    ''' only in the designer matches neither branch and the click does nothing. While entering a
    ''' name, TextBox2 is editable, saving is enabled and deleting is disabled.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Form1.ActivaSonido.Checked = True Then
            ' On Error Resume Next stays active until the procedure ends, so any later error in
            ' this handler is skipped too.
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)

        End If

        If Button7.Text = "    Nueva categoría" Then
            Button7.Text = "    Cancelar"
            TextBox2.Focus()
            TextBox2.BackColor = Color.AliceBlue
            Button1.Enabled = True
            Button3.Enabled = False
            TextBox2.ReadOnly = False

        ElseIf Button7.Text = "    Cancelar" Then
            Button7.Text = "    Nueva categoría"
            TextBox2.BackColor = Color.White
            Button1.Enabled = False
            Button3.Enabled = True
            TextBox2.ReadOnly = True
            ' Cancelling clears the typed name so it is not carried into the next new entry.
            TextBox2.Text = ""
        Else
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only an exactly empty name is rejected; text made of spaces passes and is saved.
        If TextBox2.Text = "" Then

            MsgBox("La etiqueta variedades esta vacía", vbInformation)
        Else
            ' The filter is dropped so the added row is not hidden and MoveLast can reach it.
            CategoriasBindingSource.RemoveFilter()
            CategoriasBindingSource.AddNew()
            CategoriasBindingSource.MoveLast() ' Mono's AddNew leaves the position on the old row.

            Button7.Text = "    Nueva categoría"
            TextBox2.BackColor = Color.White
            Button1.Enabled = False
            Button3.Enabled = True

            ' The typed name goes into the bound CategoriasTextBox. ValidateChildren and EndEdit
            ' then push it into the new row before UpdateAll writes it.
            CategoriasTextBox.Text = TextBox2.Text
            TextBox2.Text = ""
            TextBox2.ReadOnly = True
            Me.ValidateChildren()
            Me.CategoriasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

            ' The table is reloaded after saving, and MoveLast selects the last row in the current
            ' sort order.
            Me.CategoriasTableAdapter.Fill(Me.AviCDatosDataSet.Categorias)
            Me.CategoriasBindingSource.MoveLast()

            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            End If

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' An empty grid gets a message instead of a removal. Otherwise the current row is deleted
        ' and saved at once, with no confirmation.
        If CategoriasDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para eliminar", vbInformation)
        Else
            CategoriasBindingSource.RemoveCurrent()
            Me.Validate()
            Me.CategoriasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath() & "\Resource\borrar.wav", AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any cell edit enables ToolStripButton5, which commits the pending changes.
    ''' </summary>
    Private Sub CategoriasDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles CategoriasDataGridView.CellBeginEdit
        ToolStripButton5.Enabled = True
    End Sub

    ''' <summary>
    ''' A double click does the same as the choose button, and in browse mode it closes the form
    ''' even though that button is disabled.
    ''' </summary>
    Private Sub CategoriasDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CategoriasDataGridView.DoubleClick
        Call Button2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A negative Delta (wheel down) moves to the next record and a positive one to the previous
    ''' record; a Delta of 0 does nothing.
    ''' </summary>
    Private Sub CategoriasDataGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CategoriasDataGridView.MouseWheel
        If e.Delta < 0 Then
            On Error Resume Next
            CategoriasBindingSource.MoveNext()

        End If
        If e.Delta > 0 Then
            On Error Resume Next
            CategoriasBindingSource.MovePrevious()
        End If
    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        ' Keeps names that begin with the typed text, so "Ga" gives Categorias LIKE 'Ga%'. A quote
        ' is doubled so it cannot end the string literal, and empty text gives LIKE '%'.
        CategoriasBindingSource.Filter = "Categorias LIKE '" & ToolStripTextBox1.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If ordenarcategorias = False Then
            ordenarcategorias = True
            CategoriasBindingSource.Sort = "Categorias DESC"
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevr.wav", AudioPlayMode.Background)
            End If

        ElseIf ordenarcategorias = True Then
            ordenarcategorias = False
            CategoriasBindingSource.Sort = "Categorias ASC"
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Clears both the filter and the sort, and resets the first column to 30 pixels wide.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        CategoriasBindingSource.RemoveFilter()

        CategoriasBindingSource.RemoveSort()
        CategoriasDataGridView.Columns(0).Width = 30

        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If


    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        On Error Resume Next
        ' Opens the Windows printers folder through RunDll32. Errors are ignored, so if it fails
        ' nothing is shown.
        Call Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder", AppWinStyle.MinimizedFocus)
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        ' The colour is saved so it can be restored after the preview, whether the print dialog
        ' was accepted or cancelled.
        Dim rowColor As Color = CategoriasDataGridView.AlternatingRowsDefaultCellStyle.BackColor

        If SetupThePrinting() Then

            ' Alternating rows are white while the document is previewed and printed.
            CategoriasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.White
            Dim MyPrintPreviewDialog As PrintPreviewDialog = New PrintPreviewDialog
            MyPrintPreviewDialog.Document = PrintDocument1
            PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set

            MyPrintPreviewDialog.WindowState = FormWindowState.Maximized

            MyPrintPreviewDialog.Icon = Form1.Icon

            MyPrintPreviewDialog.Text = "CuniCria, vista preliminar"

            ' A zoom of 1 shows the page at 100 percent.
            MyPrintPreviewDialog.PrintPreviewControl.Zoom = 1

            MyPrintPreviewDialog.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            MyPrintPreviewDialog.Dispose()

        End If
        CategoriasDataGridView.AlternatingRowsDefaultCellStyle.BackColor = rowColor

        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If


    End Sub

    ''' <summary>
    ''' Any TextBox1 value other than "0" or "1" does nothing and the form stays open.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "0" Then
            Me.Close()
        End If

        If TextBox1.Text = "1" Then
            gastos.GastosDataGridView.EndEdit() ' Mono's double click left the cell editing: its editor would write its text over the category.
            ' This needs gastos' grid to have a current cell. The current category name is written
            ' there, and gastos is marked as having unsaved changes.
            gastos.GastosDataGridView.CurrentCell.Value = CategoriasTextBox.Text
            gastos.ToolStripButton21.Enabled = True
            gastos.ToolStripStatusLabel5.Text = "Hay cambios sin guardar"
            gastos.ToolStripStatusLabel5.Enabled = True
            If Form1.ActivaSonido.Checked = True Then
                On Error Resume Next
                My.Computer.Audio.Play(Application.StartupPath() & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
            Me.Close()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' DrawDataGridView returns True while rows remain, which asks for another page.
        ' HasMorePages is False by default, so printing stops when it returns False.
        Dim more As Boolean = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)

        If more = True Then

            e.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' The BindingNavigator moves the position itself; these four handlers only add a sound.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\retroceso.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
        End If

    End Sub

    Private Sub CategoríasTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CategoriasDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CategoriasDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Saves edits made in the grid or in CategoriasTextBox, then stays disabled until the next
    ''' edit enables it again.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ToolStripButton5.Enabled = False
        Me.Validate()
        Me.CategoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath() & "\Resource\guardar.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub ToolStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Typing in the bound text box counts as an edit, so saving is enabled.
    ''' </summary>
    Private Sub CategoriasTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CategoriasTextBox.KeyPress
        ToolStripButton5.Enabled = True
    End Sub
End Class
