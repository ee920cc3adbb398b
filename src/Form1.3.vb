' Part of the form that works on the Pajaros grid through PajarosBindingSource: it saves edits,
' builds a years-months-days string between two dates, colours the sex column, prepares grid
' printing, limits typing in column 8, filters by text-box prefixes, and steps through records
' while toolbar buttons are held down. PajarosBindingSource is the shared state, since the filters
' and timers change which row is current. The hold-to-step buttons work as a pair: MouseDown
' clears the photo bindings and starts a timer, and MouseUp stops it and restores the photo. That
' Clear is what lets MouseUp add the "Foto" binding again without adding it twice.
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Resources

Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO.Packaging
Imports System.Management
Imports System.Windows
Imports System.Drawing.Printing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters: Validate commits the value in the active control, EndEdit moves the
    ''' pending row edit into AviCDatosDataSet, and only then can UpdateAll write it to the
    ''' database.
    ''' </summary>
    Private Sub PajarosBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.PajarosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)

    End Sub

    ''' <summary>
    ''' Years come from DateDiff, which counts calendar-year boundaries, and are corrected below
    ''' when months go negative. The result is also written to TextBox2, so calling this function
    ''' changes the form.
    ''' </summary>
    Function TuEdad(ByVal dInicio As Date, ByVal dFin As Date) As String

        Dim iY As Integer
        Dim iM As Integer
        Dim iD As Integer
        Dim iTmp As Integer

        iD = DateAndTime.Day(dFin) - DateAndTime.Day(dInicio)
        iM = DateAndTime.DatePart("m", dFin) - DateAndTime.DatePart("m", dInicio)
        iY = DateDiff("yyyy", dInicio, dFin)

        'Usar el mes siguiente para obtener el día anterior
        If iD < 0 Then
            ' Day 0 of the next month gives the last day of the start month. Example: start on the
            ' 25th of a 31-day month and end on the 10th two months later. iD = 10-25 = -15, so iD
            ' becomes (31-25)+10 = 16 and iM goes from 2 to 1.
            iTmp = DateAndTime.Day(DateAndTime.DateSerial(DateAndTime.Year(dInicio), DateAndTime.Month(dInicio) + 1, 0))
            iD = (iTmp - DateAndTime.Day(dInicio)) + DateAndTime.Day(dFin)
            iM = iM - 1
        End If
        ' A negative month difference borrows a year. Example: start month 10 and end month 3 of
        ' the next year give iM = -7, which becomes 5, and iY goes from 1 to 0.
        If iM < 0 Then
            iM = 12 + iM
            iY = iY - 1
        End If

        ' Each part is padded to two digits, so 1 year, 5 months and 16 days gives "01-a 05-m
        ' 16-d".
        TuEdad = Format$(iY, "00-a ") & Format$(iM, "00-m ") & Format$(iD, "00-d")
        TextBox2.Text = TuEdad
    End Function
    ''' <summary>
    ''' The result is inverted: False for the digit codes 48 to 57 and for backspace (8), True for
    ''' every other key.
    ''' </summary>
    Private Function soloNumeros(ByVal KCode As Short) As Boolean
        ' valido que solo se digiten numeros
        If (KCode >= 48 And KCode <= 57) Or _
       KCode = 8 Then soloNumeros = False _
       Else soloNumeros = True
    End Function

    ''' <summary>
    ''' Colours are set again after each filter change. Values other than "M", "H" or "X" keep their
    ''' style. Any exception, such as a cell whose Value is Nothing, ends the loop, so later rows
    ''' stay uncoloured. The function always returns 0.
    ''' </summary>
    Public Function colorporsexo() As Integer
        Try
            For Each row As DataGridViewRow In PajarosDataGridView.Rows


                If row.Cells(5).Value.ToString() = "M" Then
                    row.Cells(5).Style.ForeColor = Color.Green
                End If
                If row.Cells(5).Value.ToString() = "H" Then
                    row.Cells(5).Style.ForeColor = Color.Peru
                End If
                If row.Cells(5).Value.ToString() = "X" Then
                    row.Cells(5).Style.ForeColor = Color.MediumOrchid
                End If
            Next row
        Catch ex As Exception


            Err.Clear()

        End Try
        Return 0
    End Function
    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog()
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = False
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False

        Try
            ' Cancelling the dialog returns False before PrintDocument1 is touched, so the earlier
            ' settings stay in place.
            If (MyPrintDialog.ShowDialog() <> DialogResult.OK) Then
                Return False
            End If

            PrintDocument1.DocumentName = "Informe CuniCria"
            PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
            PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
            ' Margins are left, right, top, bottom in hundredths of an inch, which leaves a larger
            ' top margin for the title.
            PrintDocument1.DefaultPageSettings.Margins = New Margins(40, 40, 80, 40)

            If OrientaciónVerticalToolStripMenuItem.Checked = False Then
                PrintDocument1.DefaultPageSettings.Landscape = True
            End If

            If InformeCentrado.Checked Then
                MyDataGridViewPrinter = New DataGridViewPrinter(Me.PajarosDataGridView, Me.PrintDocument1, True, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
            Else
                MyDataGridViewPrinter = New DataGridViewPrinter(Me.PajarosDataGridView, Me.PrintDocument1, False, True, "", New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
            End If
            ' InformeCentrado sets the third argument, and the report title is taken from
            ' ToolStripTextBox16.
            If InformeCentrado.Checked Then
                MyDataGridViewPrinter = New DataGridViewPrinter(Me.PajarosDataGridView, Me.PrintDocument1, True, True, ToolStripTextBox16.Text, New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
            Else
                MyDataGridViewPrinter = New DataGridViewPrinter(Me.PajarosDataGridView, Me.PrintDocument1, False, True, ToolStripTextBox16.Text, New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
            End If
            Return True
        Catch Ex As Exception
            ' On failure the message shows the error description and number together, and the
            ' function returns False.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
        Return False

    End Function

    Private Sub AlternarCol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AlternarCol.MouseMove
        Cursor = Cursors.Hand
    End Sub

    Private Sub PajarosDataGridView_AllowUserToOrderColumnsChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub validar_Keypress(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim index As Integer
        Dim c As Char

        index = PajarosDataGridView.CurrentCell.ColumnIndex
        c = e.KeyChar

        ' Only column 8 is restricted. There a period becomes a comma, a typed comma passes
        ' unchanged, and any other key that is not a number or backspace is replaced by Nul, which
        ' suppresses it.
        If index = 8 Then
            If e.KeyChar = Convert.ToChar(46) Then

                e.KeyChar = Convert.ToChar(44)

            Else

                If e.KeyChar = Convert.ToChar(44) Then
                    Exit Sub
                End If

                ' Char.IsNumber also accepts Unicode numeric characters beyond 0 to 9.
                If Not Char.IsNumber(c) And c <> ControlChars.Back Then
                    e.KeyChar = ChrW(0)

                End If
            End If
        End If

    End Sub
    Private Sub ToolStripTextBox4_TextChanged(sender As System.Object, e As System.EventArgs)
        ' With On Error Resume Next, a filter expression that fails (for example, text with a
        ' quote) is skipped and the colours are still applied.
        On Error Resume Next
        Me.PajarosBindingSource.Filter = "Año LIKE '" & ToolStripTextBox4.Text & "%'"

        colorporsexo()
    End Sub


    Private Sub BindingNavigator1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub


    Private Sub PajarosBindingNavigator_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        Cursor = Cursors.Hand
    End Sub


    ''' <summary>
    ''' Each tick moves one record while the timer is enabled, so holding ToolStripButton1 steps
    ''' backward continuously.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Me.PajarosBindingSource.MovePrevious()
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        PajarosBindingSource.MoveNext()
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
    End Sub

    Private Sub ToolStripButton1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton1.MouseDown
        Try

            ' In folder mode the photo comes from a path rather than a binding, so there is
            ' nothing to clear. The image is refreshed only on MouseUp.
            If Me.Lgenecarpeta.Checked Then
                Me.Timer1.Enabled = True

                Exit Sub
            End If
            ' SelectedIndex is compared with a string that is converted to a number. Tab 0 holds
            ' fotoAve, which is only bound when ToolStripMenuItem2 is checked. Tab 6 holds
            ' PictureBox3.
            If TabControl2.SelectedIndex = ("0") Then
                If Me.ToolStripMenuItem2.Checked = True Then
                    ' Removing the binding keeps the photo from reloading on every timer tick
                    ' while records scroll past.
                    fotoAve.DataBindings.Clear()
                End If
            End If
            If TabControl2.SelectedIndex = ("6") Then
                Me.PictureBox3.DataBindings.Clear()
            End If

            Timer1.Enabled = True

        Catch ex As Exception


            Err.Clear()

        End Try
    End Sub

    Private Sub ToolStripButton1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton1.MouseMove
        ayudas.Text = "Avance continua hacia arriba"
    End Sub

    Private Sub ToolStripButton1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton1.MouseUp
        Try


            Timer1.Enabled = False
            If Me.Lgenecarpeta.Checked Then
                If Me.ToolStripMenuItem2.Checked = True Then

                    If TabControl2.SelectedIndex = ("0") Then
                        ' CantoTextBox follows the current record, so its text is used as the
                        ' image path after scrolling stops.
                        Me.fotoAve.ImageLocation = Me.CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = ("6") Then
                        Me.PictureBox3.ImageLocation = Me.CantoTextBox.Text
                    End If
                End If
                Exit Sub
            End If
            If TabControl2.SelectedIndex = ("0") Then
                If Me.ToolStripMenuItem2.Checked = True Then
                    ' Formatting is enabled (True) so the "Foto" column value can be converted to
                    ' an image. This Add depends on the Clear done in MouseDown.
                    fotoAve.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
                End If

            End If
            If TabControl2.SelectedIndex = ("6") Then
                Me.PictureBox3.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
            End If
        Catch ex As Exception


            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors ToolStripButton1_MouseDown, but starts Timer2, which moves forward.
    ''' </summary>
    Private Sub ToolStripButton3_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton3.MouseDown
        Try

            If Me.Lgenecarpeta.Checked Then
                Me.Timer2.Enabled = True

                Exit Sub
            End If
            If TabControl2.SelectedIndex = ("0") Then
                If Me.ToolStripMenuItem2.Checked = True Then
                    fotoAve.DataBindings.Clear()
                End If

            End If
            If TabControl2.SelectedIndex = ("6") Then
                Me.PictureBox3.DataBindings.Clear()

            End If
            Timer2.Enabled = True
        Catch ex As Exception


            Err.Clear()

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors ToolStripButton1_MouseUp for forward stepping. Exceptions here are not caught.
    ''' </summary>
    Private Sub ToolStripButton3_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton3.MouseUp


        Timer2.Enabled = False
        If Me.Lgenecarpeta.Checked Then
            If Me.ToolStripMenuItem2.Checked = True Then

                If TabControl2.SelectedIndex = ("0") Then
                    Me.fotoAve.ImageLocation = Me.CantoTextBox.Text
                End If
                If TabControl2.SelectedIndex = ("6") Then
                    Me.PictureBox3.ImageLocation = Me.CantoTextBox.Text
                End If
            End If
            Exit Sub
        End If
        If TabControl2.SelectedIndex = ("0") Then
            If Me.ToolStripMenuItem2.Checked = True Then
                fotoAve.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
            End If

        End If
        If TabControl2.SelectedIndex = ("6") Then
            Me.PictureBox3.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
        End If
    End Sub

    ''' <summary>
    ''' Any edit start marks the data as unsaved and enables ToolStripButton21.
    ''' </summary>
    Private Sub PajarosDataGridView_CellBeginEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles PajarosDataGridView.CellBeginEdit
        ToolStripButton21.Enabled = True
        ToolStripStatusLabel5.Enabled = True
        ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

    End Sub

    Private Sub PajarosDataGridView_CurrentCellChanged(sender As System.Object, e As System.EventArgs) Handles PajarosDataGridView.CurrentCellChanged

        ' Compute runs on the whole Pajaros table, so the binding-source filter does not affect
        ' the total. It runs before On Error Resume Next, so errors it raises are not suppressed.
        Dim SumOfAmount As Object = AviCDatosDataSet.Tables("Pajaros").Compute("Sum(PrecioCompra)", "PrecioCompra > 0")
        On Error Resume Next
        ' When no row has PrecioCompra above 0, the sum is DBNull. CStr then fails, the line is
        ' skipped, and the previous total stays shown.
        ToolStripTextBox1.Text = Format(CStr(SumOfAmount), "Currency")

        ' The pedigree line is refreshed only when TabControl1 shows tab 2 or 4.
        If TabControl1.SelectedIndex = ("2") Then
            lineapedigri()
        End If

        If TabControl1.SelectedIndex = ("4") Then
            lineapedigri()
        End If

    End Sub

    Private Sub ToolStripTextBox2_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox2.MouseMove
        ayudas.Text = "Buscar por MicroChip"
    End Sub

    Private Sub ToolStripTextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripTextBox2.TextChanged
        Try


            ' The typed text goes through EscaparLike before it is placed in the quoted LIKE
            ' pattern, and matching is by prefix.
            Me.PajarosBindingSource.Filter = "Anilla LIKE '" & EscaparLike(ToolStripTextBox2.Text) & "%'"
            ' The filter can change the current record, so in folder mode the photo path is
            ' reloaded from CantoTextBox.
            If Me.Lgenecarpeta.Checked Then
                If Me.ToolStripMenuItem2.Checked = True Then

                    If TabControl2.SelectedIndex = ("0") Then
                        Me.fotoAve.ImageLocation = Me.CantoTextBox.Text
                    End If
                    If TabControl2.SelectedIndex = ("6") Then
                        Me.PictureBox3.ImageLocation = Me.CantoTextBox.Text
                    End If
                End If
            End If
            colorporsexo()
            ' jaulaordenada is reset after every filter change.
            jaulaordenada = False
        Catch ex As Exception


            Err.Clear()

        End Try
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Ir al primer registro"
    End Sub

    Private Sub ToolStripButton23_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub ToolStripTextBox5_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripTextBox5.MouseMove
        ayudas.Text = "Nº identificativo del conejo"
    End Sub

End Class
