' Shows a report grid (DataGridinforme) and offers several ways to get its rows out: a print
' preview drawn through a DataGridViewPrinter, a semicolon-separated file opened with its
' associated program, and clipboard copies of all or selected cells. Printing runs in a fixed
' order. SetupThePrinting asks for a printer and builds the shared MyDataGridViewPrinter, then the
' preview dialog drives PrintDocument1, whose PrintPage handler asks that printer for each page.
' Menu items reuse the button and picture-box handlers, mouse-move handlers put a hint into
' ayudas, and a search box and the mouse wheel move the grid's current cell.
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Printing
Imports System.IO

Public Class Apliainforme
    ''' <summary>
    ''' Shared between SetupThePrinting, which replaces it on every confirmed setup, and
    ''' PrintDocument1_PrintPage, which draws from it. It stays Nothing until a setup has succeeded
    ''' once.
    ''' </summary>
    Dim MyDataGridViewPrinter As DataGridViewPrinter

    ''' <summary>
    ''' Returns True only when the user confirms the dialog and the grid printer is built. A
    ''' cancelled dialog or any exception yields False, so Button52_Click opens no preview.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog()
        ' Page ranges, selection and print-to-file are all switched off, so the whole grid is
        ' always sent to the chosen printer.
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = False
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False
        Try
            If MyPrintDialog.ShowDialog <> DialogResult.OK Then
                Return False
            End If
            PrintDocument1.DocumentName = "Informe CuniCria"
            PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
            PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
            ' Margins are in hundredths of an inch: 40 on the left, right and bottom, and 80 on
            ' top. The taller top margin leaves room for the title that PrintDocument1_PrintPage
            ' draws at y = 60.
            PrintDocument1.DefaultPageSettings.Margins = New Margins(40, 40, 80, 40)

            ' Landscape is forced only when Form1's vertical-orientation item is unchecked.
            ' Otherwise the orientation from the printer's defaults is kept.
            If Form1.OrientaciónVerticalToolStripMenuItem.Checked = False Then PrintDocument1.DefaultPageSettings.Landscape = True
            ' The two constructions differ only in the third argument, which is True when Form1's
            ' centred-report option is checked and False otherwise.
            If Form1.InformeCentrado.Checked = True Then
                MyDataGridViewPrinter = New DataGridViewPrinter(DataGridinforme, PrintDocument1, True, True, "", _
                            New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), _
                            Color.Black, True)
            Else
                MyDataGridViewPrinter = New DataGridViewPrinter(DataGridinforme, PrintDocument1, False, True, "", _
                                        New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), _
                                        Color.Black, True)
            End If
            Return True
        Catch ex As Exception
            ' Description and number are joined with no separator, so an error 5 shows as its text
            ' followed directly by "5".
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
        Return False
    End Function


    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' An empty grid is refused before any dialog opens; the message ends with today's date.
        If DataGridinforme.RowCount = 0 Then
            MsgBox("Imposible visualizar imprimir, no hay registros para ello . . .    " & Today, MsgBoxStyle.Information, "CuniCria, no se puede visualizar")
        Else

            Try
                If SetupThePrinting() Then
                    ' Using disposes the preview dialog when it closes. PrintDocument1 belongs to
                    ' the form and outlives it.
                    Using MyPrintPreviewDialog As New PrintPreviewDialog()
                    MyPrintPreviewDialog.Document = PrintDocument1
                    PrintDocument1.PrintController = New StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set
                    MyPrintPreviewDialog.WindowState = FormWindowState.Maximized
                    MyPrintPreviewDialog.Icon = Form1.Icon
                    MyPrintPreviewDialog.Text = "CuniCria, vista preliminar"
                    ' A zoom of 1 shows the page at 100 percent instead of fitting it to the
                    ' window.
                    MyPrintPreviewDialog.PrintPreviewControl.Zoom = 1
                    MyPrintPreviewDialog.ShowDialog()
                    End Using
                End If
            Catch ex As Exception
                MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
                Err.Clear()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Cycles the grid's border style: None, then Single, then SingleHorizontal, then
    ''' SingleVertical, then back to None. Any other style matches no branch and is left unchanged.
    ''' FormatoDeLíneToolStripMenuItem_Click runs the same cycle.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Try
            If DataGridinforme.CellBorderStyle = DataGridViewCellBorderStyle.None Then
                DataGridinforme.CellBorderStyle = DataGridViewCellBorderStyle.Single
            ElseIf DataGridinforme.CellBorderStyle = DataGridViewCellBorderStyle.Single Then
                DataGridinforme.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
            ElseIf DataGridinforme.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal Then
                DataGridinforme.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical
            ElseIf DataGridinforme.CellBorderStyle = DataGridViewCellBorderStyle.SingleVertical Then
                DataGridinforme.CellBorderStyle = DataGridViewCellBorderStyle.None
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Runs once per page. It draws the fixed title, then lets MyDataGridViewPrinter draw as many
    ''' rows as fit. When DrawDataGridView returns True, HasMorePages makes the document raise this
    ''' event again for the next page. The handler depends on SetupThePrinting having run first:
    ''' with a Nothing printer the call throws and the catch shows the error.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' Brush and font are created and disposed for each page.
            Using MyBrush As New SolidBrush(Color.Black), MyFont As New System.Drawing.Font("Arial", 9, FontStyle.Bold)

            e.Graphics.DrawString("Informe de camadas: ", MyFont, MyBrush, 50, 60)
            Dim more As Boolean = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)
            If more = True Then
                e.HasMorePages = True
            End If
            End Using
        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .joder ")
            Err.Clear()
        End Try
    End Sub


    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Exportar()
    End Sub

    ''' <summary>
    ''' Writes the grid as text to provicional.csv in the startup folder: a header line of column
    ''' names, then one line per row of cell values, all separated by semicolons and encoded as
    ''' UTF-8. It then opens the file with the program associated with .csv. Errors are trapped with
    ''' On Error and jump to Err_imp, which shows the message and leaves the function.
    ''' </summary>
    Public Function Exportar()
        Dim I, X As Object
        Dim Tot As Integer, TotCol As Integer
        Dim Arc, LineaaEscribir As String
        Dim sw As StreamWriter
        Dim fs As Stream
        '--------------------------------------------------------------
        Tot = DataGridinforme.Rows.Count
        TotCol = DataGridinforme.Columns.Count
        '--------------------------------------------------------------
        Arc = Application.StartupPath & "\provicional.csv"
        LineaaEscribir = ""
        On Error GoTo Err_imp
        ' Deleting first matters because File.OpenWrite does not truncate, so a shorter export
        ' over an older, longer file would keep stale bytes at the end. File.Delete raises nothing
        ' when the file does not exist.
        Call System.IO.File.Delete(Arc)
        fs = File.OpenWrite(Arc)
        On Error GoTo Err_imp
        ' Encoding.UTF8 makes the StreamWriter write a byte-order mark at the start of the file.
        sw = New StreamWriter(fs, System.Text.Encoding.UTF8)
        On Error GoTo Err_imp
        For I = 0 To TotCol - 1
            LineaaEscribir = LineaaEscribir & DataGridinforme.Columns(I).Name & ";"
        Next
        On Error GoTo Err_imp
        ' Drops the trailing separator: columns A and B build "A;B;", which becomes "A;B". With no
        ' columns the length passed to Mid is -1, which raises an error and goes to Err_imp.
        LineaaEscribir = Mid(LineaaEscribir, 1, LineaaEscribir.ToString.Length - 1)
        sw.WriteLine(LineaaEscribir)
        ' Resetting to Nothing is enough to start the next line empty, because & treats Nothing as
        ' an empty string.
        LineaaEscribir = Nothing
        On Error GoTo Err_imp
        For X = 0 To Tot - 1
            For I = 0 To TotCol - 1
                ' Item takes the column index first and the row index second. A cell holding
                ' Nothing adds an empty field.
                LineaaEscribir = LineaaEscribir & DataGridinforme.Item(I, X).Value & ";"
            Next
            LineaaEscribir = Mid(LineaaEscribir, 1, LineaaEscribir.ToString.Length - 1)
            sw.WriteLine(LineaaEscribir)
            LineaaEscribir = Nothing
        Next X
        sw.Close()
        On Error GoTo Err_imp
        ' Starting a file path opens it with the program the system associates with its extension.
        Process.Start(Arc)
Salir:
        Exit Function
Err_imp:
        If Err.Number <> 0 Then
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            GoTo Fin
        End If
        Exit Function
Fin:
        On Error GoTo Salir
        Exportar = (True)
        Exit Function
    End Function

    ''' <summary>
    ''' Selects every cell, which replaces the user's current selection, then copies the grid's
    ''' clipboard format. This is the same routine as CopiarTodoToolStripMenuItem_Click. The inner
    ''' Try reports copy failures separately from failures of Clear or SelectAll.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Try
            My.Computer.Clipboard.Clear()
            DataGridinforme.SelectAll()
            If DataGridinforme.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
                Try
                    Clipboard.SetDataObject(DataGridinforme.GetClipboardContent())
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles between Normal and Maximized. A minimized window matches neither branch and stays as
    ''' it is.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            If Me.WindowState = FormWindowState.Normal Then
                Me.WindowState = FormWindowState.Maximized
            ElseIf Me.WindowState = FormWindowState.Maximized Then
                Me.WindowState = FormWindowState.Normal
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Each MouseMove handler writes its control's hint into the ayudas label, and the label keeps
    ''' the last hint shown.
    ''' </summary>
    Private Sub Button54_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button54.MouseMove
        ayudas.Text = "Cambia el formato de línea para el registro"
    End Sub

    Private Sub Button52_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button52.MouseMove
        ayudas.Text = "Vista preliminar"
    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        ayudas.Text = "Exportar a un archivo.xls (Excel)"
    End Sub

    Private Sub PictureBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        ayudas.Text = "Copiar al portapapeles"
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ayudas.Text = "Windows state"
    End Sub

    ''' <summary>
    ''' Each menu item below calls the matching button or picture-box handler, so menu and control
    ''' behave alike.
    ''' </summary>
    Private Sub FormatoDeLíneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormatoDeLíneToolStripMenuItem.Click
        Button54_Click(sender, e)
    End Sub

    Private Sub VToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VToolStripMenuItem.Click
        PictureBox2_Click(sender, e)
    End Sub


    Private Sub CopiarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarTodoToolStripMenuItem.Click
        Try
            My.Computer.Clipboard.Clear()
            DataGridinforme.SelectAll()
            If DataGridinforme.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
                Try
                    Clipboard.SetDataObject(DataGridinforme.GetClipboardContent())
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Copies only the cells already selected. With none selected, the clipboard is simply left
    ''' cleared.
    ''' </summary>
    Private Sub CopiarSelecciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarSelecciónToolStripMenuItem.Click
        My.Computer.Clipboard.Clear()
        If DataGridinforme.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(DataGridinforme.GetClipboardContent())
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub WindowsStateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsStateToolStripMenuItem.Click
        PictureBox1_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Button52_Click(sender, e)
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ContextMenuStrip1.Cursor = Cursors.Hand
    End Sub


    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
    End Sub

    Private Sub TextBox17_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseMove
        ayudas.Text = "Localiza una pareja"
    End Sub
    ''' <summary>
    ''' Searches the first column for the exact text "Pareja: " followed by the box's contents. With
    ''' non-empty text, the current cell first jumps to the last row. The loop then makes each
    ''' matching row current in turn, so the last match wins, and setting CurrentCell scrolls the
    ''' grid to it. A first cell holding Nothing makes ToString throw, and the catch reports it.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        Dim cmdrw As DataGridViewRow
        Try
            If DataGridinforme.RowCount <> 0 Then
                If TextBox17.Text <> "" Then
                    DataGridinforme.CurrentCell = DataGridinforme.Rows(DataGridinforme.Rows.Count - 1).Cells(0)
                End If
                For Each cmdrw In DataGridinforme.Rows
                    If cmdrw.Cells(0).Value.ToString = "Pareja: " & TextBox17.Text Then
                        DataGridinforme.CurrentCell = DataGridinforme.Rows(cmdrw.Index).Cells(0)
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try
    End Sub
    Private Sub DataGridinforme_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridinforme.CellContentClick
    End Sub

    ''' <summary>
    ''' Wheel down (negative Delta) moves the current cell one row down in column 0, and wheel up
    ''' moves it one row up.
    ''' </summary>
    Private Sub DataGridinforme_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridinforme.MouseWheel
        If e.Delta < 0 Then
            ' At the first or last row the index is out of range, and Resume Next ignores that
            ' error, so the current cell stays put.
            On Error Resume Next
            DataGridinforme.CurrentCell = DataGridinforme(0, DataGridinforme.CurrentCell.RowIndex + 1)
        End If
        If e.Delta > 0 Then
            On Error Resume Next
            DataGridinforme.CurrentCell = DataGridinforme(0, DataGridinforme.CurrentCell.RowIndex - 1)
        End If
    End Sub
    Private Sub TextBox7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Localiza parejas"
    End Sub

    Private Sub TextBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Selecciona solo los registros de la pareja"
    End Sub

    Private Sub AxMonthView2_DateClick(ByVal sender As System.Object, ByVal e As AxMSComCtl2.DMonthViewEvents_DateClickEvent)
        Dim DiaEntrado As Date = Today
        Dim DiaSalido As Date = Today
        Dim Tomorrow As Date
        Tomorrow = DateAdd("d", 1, Now)
        Tomorrow = Format(Tomorrow, "dd/MM/yyyy")
        Try
            For Each row As DataGridViewRow In DataGridinforme.Rows
                If Not Val(row.Cells(4).Value >= DiaEntrado And Val(row.Cells(4).Value <= DiaSalido)) = 0 Then
                    row.Visible = True
                Else
                    row.Visible = False
                End If
            Next
            For Each row As DataGridViewRow In DataGridinforme.Rows
                If row.Cells(4).Value = Today Then
                    row.Cells(5).Value = "Para hoy"
                    row.Cells(5).Style.BackColor = Color.Gold
                End If
                If row.Cells(4).Value = Tomorrow Then
                    row.Cells(5).Value = "Mañana"
                    row.Cells(5).Style.BackColor = Color.Aquamarine
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try
    End Sub
End Class
