' Handlers for a report form's menus and toolbars, which act on a chart and on the grid
' DataGridView5. Many menu items just call the matching toolbar button handler, so each action has
' one body. Two numeric-only combo boxes set the line width of up to three chart series. The grid
' can be copied to the clipboard or printed: SetupThePrinting must succeed before preview, because
' it builds the MyDataGridViewPrinter that PrintPage draws with, page by page.
Imports System.Text
Imports System.ComponentModel

Imports System.Data.SqlClient

Imports System.Drawing.Printing


Imports System.Data.SqlServerCe
Imports System.Management
Imports System.Security.Cryptography

Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    Private Sub SPLineaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SPLineaToolStripMenuItem1.Click
        ' Forwards to the handler of the non-suffixed menu item, so both menu entries behave the
        ' same.
        SPLineaToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub STEPLineaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STEPLineaToolStripMenuItem1.Click
        STEPLineaToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        ' Runs the CambiaRGBToolStripMenuItem handler, not a handler of its own.
        CambiaRGBToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

    End Sub

    'Evento para validar que solo se introduzcan números en el combo de grosor de datos del gráfico  
    Private Function soloNumeros(ByVal KCode As Short) As Boolean
        'Asigna el valor 48 y 57 (0 ó 9 en ASCII) 
        'Si está dentro del limite 48..57 dejará introducir  

        If (KCode >= 48 And KCode <= 57) Or KCode = 8 Then
            ' False means the key is let through: digits 0-9 (codes 48..57) and backspace (8), so
            ' the user can still delete.
            Return (False)
        Else
            ' True is put into e.Handled by the KeyPress handlers, which stops the character from
            ' reaching the combo text.
            Return (True)
        End If
        'Si se introduce un valor diferente a los permitidos, no hace nada  
    End Function

    Private Sub ToolStripComboBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripComboBox1.KeyPress
        ' Typing is filtered here, but pasted text is not, so TextChanged still has to cope with
        ' non-numeric text.
        e.Handled = soloNumeros(Asc(e.KeyChar))
    End Sub

    Private Sub ToolStripComboBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripComboBox2.KeyPress
        e.Handled = soloNumeros(Asc(e.KeyChar))
    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub

    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        On Error GoTo L0
        ' The text is turned into BorderWidth by implicit conversion. Empty or non-numeric text
        ' raises an error, which jumps to L0, so the widths keep their last good value.
        Chart1.Series.Item(0).BorderWidth = ToolStripComboBox1.Text
        ' Whenever more than one series exists, series 1 gets the same width as series 0, and
        ' series 2 does too when it exists.
        If Chart1.Series.Count > 1 Then
            Chart1.Series.Item(1).BorderWidth = ToolStripComboBox1.Text
            If Chart1.Series.Count > 2 Then Chart1.Series.Item(2).BorderWidth = ToolStripComboBox1.Text
        End If
        ' Widths above 50 are pulled back. Typing 75 first applies 75, then the text becomes "50",
        ' which fires TextChanged again and applies 50. On that pass Val is 50, so the loop stops.
        If Val(ToolStripComboBox1.Text) > 50 Then ToolStripComboBox1.Text = 50
L0:
        ' L0 is reached both after success and after an error. Only in the error case is Err
        ' cleared.
        If Err.Number > 0 Then
            Err.Clear()
        Else
        End If
    End Sub

    Private Sub ToolStripComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.TextChanged
        On Error GoTo L0
        ' Same scheme as ToolStripComboBox1: apply to series 0, then to 1 and 2 when they exist,
        ' then cap at 50.
        Chart1.Series.Item(0).BorderWidth = ToolStripComboBox2.Text
        If Chart1.Series.Count > 1 Then
            Chart1.Series.Item(1).BorderWidth = ToolStripComboBox2.Text
            If Chart1.Series.Count > 2 Then Chart1.Series.Item(2).BorderWidth = ToolStripComboBox2.Text
        End If
        If Val(ToolStripComboBox2.Text) > 50 Then ToolStripComboBox2.Text = 50
L0:
        If Err.Number > 0 Then
            Err.Clear()
        Else
        End If
    End Sub

    Private Sub ToolStripMenuItem1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripMenuItem1.MouseMove
        ' Hover help text shown in the status label for the title menu entry.
        etiqueinfo.Text = "Título para el gráfico"
    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        ' Writes into the chart's first title, so Chart1 needs at least one title defined.
        Chart1.Titles(0).Text = ToolStripTextBox1.Text
    End Sub


    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ContextMenuStrip1.Cursor = Cursors.Hand
    End Sub

    Private Sub ContextMenuStrip2_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ContextMenuStrip2.Cursor = Cursors.Hand
    End Sub

    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        ToolStripButton22_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ToolStripButton20_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ToolStripButton21_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ToolStripButton19_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        ToolStripMenuItem6_Click(sender, e)

    End Sub

    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click
        ' Cleared first, so an empty grid leaves the clipboard empty instead of keeping older
        ' content.
        My.Computer.Clipboard.Clear()

        ' Selecting everything makes GetClipboardContent copy the whole grid, not just the user's
        ' selection.
        DataGridView5.SelectAll()

        If DataGridView5.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                ' Add the selection to the clipboard. 
                Clipboard.SetDataObject(Me.DataGridView5.GetClipboardContent())
                ' The confirmation sound only plays when sound is enabled on Form1. A missing or
                ' unplayable wav file is ignored, so the copy still counts as done.
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
                    Catch Ex As Exception
                        Err.Clear()
                    End Try
                Else
                End If
            Catch Ex As Exception
                ' If the operation fails, provide a detailed message. 
                MessageBox.Show(Ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        ToolStripButton4_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        ToolStripButton5_Click(sender, e)
    End Sub

    Private Function SetupThePrinting() As Boolean
        ' Print range, print-to-file and network options are all turned off, so the user only
        ' chooses a printer and its settings.
        Dim MyPrintDialog As PrintDialog = New PrintDialog()
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = False
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False

        ' Cancelling returns False, and the caller then skips the preview.
        If MyPrintDialog.ShowDialog() <> DialogResult.OK Then Return False

        PrintDocument1.DocumentName = "Informe "
        PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
        ' Page settings come from the chosen printer's defaults, so paper size and orientation
        ' follow that printer.
        PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings

        ' Rebuilt on each successful setup, so PrintPage always draws with a printer object made
        ' for the document's current settings.
        MyDataGridViewPrinter = New DataGridViewPrinter(DataGridView5, PrintDocument1, False, True, "Informe", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)

        Return True
    End Function

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The preview only opens when a printer was chosen in SetupThePrinting.
        If SetupThePrinting() Then
            Dim MyPrintPreviewDialog As PrintPreviewDialog = New PrintPreviewDialog()

            MyPrintPreviewDialog.Document = PrintDocument1
            PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
            MyPrintPreviewDialog.WindowState = FormWindowState.Maximized
            MyPrintPreviewDialog.Icon = Form1.Icon
            MyPrintPreviewDialog.Text = "CuniCria, vista preliminar"
            ' Zoom 1.0 shows the page at 100%.
            MyPrintPreviewDialog.PrintPreviewControl.Zoom = 1.0
            MyPrintPreviewDialog.ShowDialog()
            ' Freed once the modal preview closes; PrintDocument1 itself stays on the form for
            ' later use.
            MyPrintPreviewDialog.Dispose()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' DrawDataGridView draws one page and reports whether rows remain. Setting HasMorePages
        ' makes the PrintDocument raise PrintPage again for the next page; leaving it False ends
        ' the job.
        Dim More As Boolean = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)
        If More = True Then
            e.HasMorePages = True
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Any failure to start the external process is ignored, so the button does nothing when
        ' the printers folder cannot be opened.
        On Error Resume Next
        'Abre la ventana impresoras del panel.
        Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ToolStripMenuItem7_Click(sender, e)
    End Sub

    Private Sub ToolStripButton23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton23.MouseMove
        ToolStripButton23.DropDown.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Having a handler at all stops the DataGridView from showing its default data-error dialog.
    ''' Bad cell values are dropped silently.
    ''' </summary>
    Private Sub DataGridView5_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView5.DataError
        On Error Resume Next
    End Sub


    Private Sub DataGridView5_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView5.MouseWheel

        ' A negative delta (wheel turned toward the user) moves the current cell down one row in
        ' column 0. A positive delta moves it up one row.
        If e.Delta < 0 Then

            On Error Resume Next
            With DataGridView5
                ' On the last row the index is out of range. The error is skipped by On Error
                ' Resume Next, so the current cell stays put. From row 3, a delta of -120 moves to
                ' row 4.
                .CurrentCell = .Item(0, .CurrentCell.RowIndex + 1)
            End With
        End If

        If e.Delta > 0 Then

            On Error Resume Next
            With DataGridView5
                ' On the first row, index -1 fails the same way and is ignored.
                .CurrentCell = .Item(0, .CurrentCell.RowIndex - 1)
            End With
        End If

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripSeparator19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ParaMañanaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
