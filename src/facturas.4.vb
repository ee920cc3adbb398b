' Draws a printable invoice and handles the invoice form's options menu, grid copying and
' date-range totals. The PrintPage handler takes the company header from saved user settings, the
' customer and totals from the form's text boxes, and one line per row of
' ConcursoAvesDataGridView. The options handlers save settings (number of copies, whether to show
' all concepts) that other parts of the form read back. ComboBox2 turns a period name into the two
' DateTimePicker bounds, filters ConcursosBindingSource with them, then counts the days and sums
' the visible rows. Button13 clears that filter and totals TotalFactura over the whole Concursos
' table.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Partial Public Class facturas
    Inherits System.Windows.Forms.Form

#Region "Notas"
#End Region

#Region "Varibles y Codigos"

#Region "Imprimir"

    ''' <summary>
    ''' Serves both pDoc and PrintDocument1 and draws the whole invoice in one PrintPage call, with
    ''' HasMorePages left unset. All positions are fixed page coordinates, with the item grid
    ''' growing down from y 378.
    ''' </summary>
    Private Sub pDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc.PrintPage, PrintDocument1.PrintPage
        Dim FormatoBase As New StringFormat(StringFormatFlags.NoClip)
        Dim TablaStringformat As New StringFormat(StringFormatFlags.NoClip)
        ' The cell format is rebuilt as a copy of FormatoBase, so it keeps NoClip; Far plus Center
        ' right-aligns each value and centres it vertically inside its cell rectangle.
        TablaStringformat = New StringFormat(FormatoBase)
        TablaStringformat.LineAlignment = StringAlignment.Center
        TablaStringformat.Alignment = StringAlignment.Far

        ' Company details come from the "MyApp"/"FormSettings" settings saved elsewhere; a missing
        ' key yields the "" default, so only the separators and the "ID:"/"Tfno:" labels print.
        Dim Localidad As String = GetSetting("MyApp", "FormSettings", "avilocalidadx", "") & "   " & GetSetting("MyApp", "FormSettings", "avicodpostalx", "")
        Dim Provincia As String = GetSetting("MyApp", "FormSettings", "aviprovinciax", "") & "   " & GetSetting("MyApp", "FormSettings", "avipaisx", "")
        Dim TelefonoNIF As String = "ID:" & GetSetting("MyApp", "FormSettings", "avinifx", "") & "   " & "Tfno: " & GetSetting("MyApp", "FormSettings", "avitelefonox", "")
        Dim avinombre As String = GetSetting("MyApp", "FormSettings", "avinombrex", "")
        Dim nombre As String = GetSetting("MyApp", "FormSettings", "NombreAviariox", "")

        Try
            ' The thin 0.5 pen outlines the header boxes and item cells, while the column header
            ' row and the TOTAL box use Pens.Black.
            Dim lapiz As New Pen(Color.Black, 0.5F)
            Dim SolidBrush1 As New SolidBrush(Color.Black)

            'Imprimo DATOS DE LA EMPRESA 

            e.Graphics.DrawString(nombre, New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold), SolidBrush1, 60, 70)
            e.Graphics.DrawString(avinombre, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 60, 90)
            e.Graphics.DrawString(Localidad, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 60, 110)
            e.Graphics.DrawString(Provincia, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 60, 130)
            e.Graphics.DrawString(TelefonoNIF, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 60, 150)
            e.Graphics.DrawString("Factura Nº:", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 600, 70)
            e.Graphics.DrawString("Fecha:", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 600, 100)
            ' Each box is 170 wide from x 590, framing both the label at x 600 and the value drawn
            ' to its right.
            e.Graphics.DrawRectangle(lapiz, New Rectangle(590, 68, 170, 20))
            e.Graphics.DrawRectangle(lapiz, New Rectangle(590, 98, 170, 20))

            ' The invoice number from TextBox1 goes at x 690 and the date at x 665, inside the
            ' boxes drawn just above.
            e.Graphics.DrawString(TextBox1.Text, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 690, 70)
            e.Graphics.DrawString(FechaTextBox.Text, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 665, 100)

            'Imprimo DATOS del CLIENTE
            e.Graphics.DrawString("Cliente:", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 60, 220)
            e.Graphics.DrawString(ClienteTextBox.Text, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 140, 220)

            e.Graphics.DrawString("Dirección:", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 60, 240)
            e.Graphics.DrawString(DireccionTextBox.Text, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 140, 240)

            e.Graphics.DrawString("Municipio:", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 60, 260)
            e.Graphics.DrawString(MunicipioTextBox.Text, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 140, 260)

            e.Graphics.DrawString("Localidad:", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 60, 280)
            e.Graphics.DrawString(LocalidadTextBox.Text, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 140, 280)

            ' The frame spans x 60 to 460 and y 215 to 305, enclosing the four customer lines
            ' drawn at y 220 to 280.
            e.Graphics.DrawRectangle(lapiz, New Rectangle(60, 215, 400, 90))

            'Imprimo Cuadrícula y Cabecera.

            e.Graphics.DrawString("UD", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 65, 360)
            e.Graphics.DrawString("Concepto", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 200, 360)
            e.Graphics.DrawString("Precio", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 620, 360)
            e.Graphics.DrawString("Importe", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 700, 360)

            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(60, 358, 45, 20))

            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(105, 358, 500, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(605, 358, 80, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(685, 358, 80, 20))

            Dim Price As String
            Dim Concepto As String
            Dim Cantidad As String
            Dim Deta As String

            ' start is the top of the current row's cells and desplaza the y of the concept text,
            ' 2 units lower; with 20 per row, the second row sits at 398/400.
            Dim start As Integer = 378
            Dim desplaza As Integer = 380

            Try
                ' Cells are read by index: 0 is the unit count, 1 the concept, 2 is printed under
                ' the "Precio" header and 3 under "Importe".
                For Each Fila As DataGridViewRow In ConcursoAvesDataGridView.Rows

                    ' DBNull cells print as empty text rather than failing in CStr or
                    ' FormatNumber.
                    If Fila.Cells(1).Value Is DBNull.Value Then
                        Concepto = ""
                    Else
                        Concepto = CStr(Fila.Cells(1).Value)
                    End If

                    If Fila.Cells(0).Value Is DBNull.Value Then
                        Deta = ""
                    Else
                        Deta = CStr(Fila.Cells(0).Value)
                    End If

                    If Fila.Cells(2).Value Is DBNull.Value Then
                        Cantidad = ""
                    Else
                        'CUANTAS
                        Cantidad = FormatNumber(Fila.Cells(2).Value, 2)
                    End If

                    If Fila.Cells(3).Value Is DBNull.Value Then
                        Price = ""
                    Else
                        Price = FormatNumber(Fila.Cells(3).Value, 2)
                    End If

                    e.Graphics.DrawRectangle(lapiz, New Rectangle(105, start, 500, 20))

                    ' The concept is drawn with no StringFormat, so it is left-aligned, starting 5
                    ' units inside its column at x 105.
                    e.Graphics.DrawString(Concepto, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), SolidBrush1, 110, desplaza)

                    Dim rectTipo As New Rectangle(New Point(60, start), New Size(45, 20))
                    Dim recPENSIONES As New Rectangle(New Point(605, start), New Size(80, 20))
                    Dim recMANUTENCION As New Rectangle(New Point(685, start), New Size(80, 20))

                    e.Graphics.DrawRectangle(lapiz, rectTipo)
                    ' Brushes.Black and TablaStringformat right-align the unit count inside its
                    ' 45-wide cell, like the two amount cells below.
                    e.Graphics.DrawString(Deta, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), Brushes.Black, rectTipo, TablaStringformat)

                    e.Graphics.DrawRectangle(lapiz, recPENSIONES)
                    e.Graphics.DrawString(Cantidad, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), Brushes.Black, recPENSIONES, TablaStringformat)

                    e.Graphics.DrawRectangle(lapiz, recMANUTENCION)
                    e.Graphics.DrawString(Price, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), Brushes.Black, recMANUTENCION, TablaStringformat)


                    ' Rows are 20 units tall, so row n starts at 378 + 20·(n−1).
                    start = start + 20 'incremento de 20 en 20 el puntero Y
                    desplaza = desplaza + 20 'incremento de 20 en 20 el puntero Y

                Next

                ' The totals block is placed at a fixed y whatever the row count; row 20 ends at
                ' 378 + 20·20 = 778, just above this box at 780.
                Dim recBase As New Rectangle(New Point(665, 780), New Size(100, 20))

                e.Graphics.DrawString("Subtotal:", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 580, 783)
                e.Graphics.DrawRectangle(lapiz, recBase)
                ' The subtotal text is printed exactly as it appears in Otrodatocliente100TextBox,
                ' without being reformatted.
                e.Graphics.DrawString(Otrodatocliente100TextBox.Text, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), Brushes.Black, recBase, TablaStringformat)

                Dim recTotal As New Rectangle(New Point(665, 800), New Size(100, 20))

                e.Graphics.DrawString("Iva", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 582, 803)
                e.Graphics.DrawRectangle(lapiz, recTotal)
                ' OtrototalTextBox holds the VAT rate, so " %" is appended, e.g. "21" prints as
                ' "21 %".
                e.Graphics.DrawString(OtrototalTextBox.Text + " %", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), Brushes.Black, recTotal, TablaStringformat)

                e.Graphics.DrawString("TOTAL:", New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold), SolidBrush1, 582, 823)
                e.Graphics.DrawRectangle(Pens.Black, New Rectangle(665, 820, 100, 20))
                e.Graphics.DrawString(TotalFacturaTextBox.Text, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular), Brushes.Black, New Rectangle(665, 820, 100, 20), TablaStringformat)

                ' The small captions at y 890 label the company and customer sides of the page's
                ' foot.
                e.Graphics.DrawString("Empresa", New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), SolidBrush1, 160, 890)

                e.Graphics.DrawString("Cliente", New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), SolidBrush1, 580, 890)

            Catch ex As Exception
                ' This catch covers only the grid and totals, so anything already drawn in the
                ' header stays on the page; the message joins description and number with no
                ' separator.
                MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
                Err.Clear()

            End Try

        Catch ex As Exception
            ' The outer catch covers the settings reads and the header drawing before the grid.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
            Err.Clear()

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' One shared handler for the Click of eight toolstrip boxes; it has no body.
    ''' </summary>
    Private Sub ToolStripTextBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox5.Click, ToolStripTextBox1.Click, ToolStripTextBox2.Click, ToolStripTextBox3.Click, ToolStripTextBox4.Click, ToolStripTextBox7.Click, ToolStripTextBox8.Click, ToolStripTextBox9.Click

    End Sub

    Private Sub ToolStripTextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox5.KeyPress
        ' Handled takes soloNumeros' answer for the key's character code; when the box already has
        ' text, the key is turned into a backspace, so typing keeps the copies count to one
        ' character.
        e.Handled = soloNumeros(Convert.ToInt16(Asc(e.KeyChar)))
        If ToolStripTextBox5.TextLength > 0 Then
            e.KeyChar = Convert.ToChar(8)
        End If
    End Sub

    Private Sub GuardarToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem2.Click
        ' Reopening the Opciones dropdown keeps the menu visible after this item is clicked.
        OpcionesToolStripMenuItem.ShowDropDown()
        ' An empty box falls back to one copy before anything is saved.
        If ToolStripTextBox5.Text = "" Then ToolStripTextBox5.Text = "1"
        TextBox11.Text = ToolStripTextBox5.Text
        ' The count is stored under "copiasimprime", with TextBox11 mirroring the saved value on
        ' the form.
        SaveSetting("MyApp", "FormSettings", "copiasimprime", TextBox11.Text)

        MsgBox("Se ha guardado la configuración, la próxima ves que se imprima una factura se hará " & ToolStripTextBox5.Text & " copia,s de cada factura  CuniCria   " & Today, MsgBoxStyle.Information)
    End Sub

    Private Sub MoLosCoem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoLosCoem.Click
        OpcionesToolStripMenuItem.ShowDropDown()
        ' The Checked Boolean is saved through SaveSetting as its string form, "True" or "False".
        SaveSetting("MyApp", "FormSettings", "muestrtodosconceptos", MoLosCoem.Checked)
    End Sub

    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click
        ' An empty grid leaves the clipboard unchanged.
        If Me.ConcursoAvesDataGridView.RowCount = 0 Then Exit Sub
        My.Computer.Clipboard.Clear()
        ' GetClipboardContent returns only selected cells, so every cell is selected first; the
        ' selection stays changed afterwards.
        Me.ConcursoAvesDataGridView.SelectAll()
        If Me.ConcursoAvesDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(Me.ConcursoAvesDataGridView.GetClipboardContent)
                ' The sound plays only when Form1's ActivaSonido is checked, and a failure to play
                ' it is cleared silently so the copy still counts as done.
                If Form1.ActivaSonido.Checked = True Then

                    Try
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\guardar.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try

                End If
            Catch ex As System.Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same steps as CopiarToolStripMenuItem_Click, applied to ConcursosDataGridView.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        If Me.ConcursosDataGridView.RowCount = 0 Then Exit Sub
        My.Computer.Clipboard.Clear()
        Me.ConcursosDataGridView.SelectAll()
        If Me.ConcursosDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(Me.ConcursosDataGridView.GetClipboardContent)
                If Form1.ActivaSonido.Checked = True Then

                    Try
                        My.Computer.Audio.Play(Application.StartupPath + "\Resource\guardar.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try

                End If
            Catch ex As System.Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ImpuestoLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim fecha As String
        Dim suma As Decimal
        Dim rownew2 As DataGridViewRow
        Dim primerDiaMes As DateTime
        Dim ultimoDiaMes As DateTime
        Try


            If ComboBox2.SelectedItem = "Todo" Then
                ConcursosBindingSource.RemoveFilter()
                ConcursosBindingSource.RemoveSort()
                Me.ConcursosDataGridView.Focus()
                Exit Sub
            End If

            If ComboBox2.SelectedItem = "Lo que va de mes" Then
                ' AxMonthView1 serves as a date calculator: set to today, then day 1, it yields
                ' the first of the current month.
                AxMonthView1.Value = Today
                AxMonthView1.Day = 1
                DateTimePicker3.Value = AxMonthView1.Value
                AxMonthView1.Value = Today
                DateTimePicker4.Value = AxMonthView1.Value
            End If

            If ComboBox2.SelectedItem = "Mes pasado" Then
                ' DateSerial with day 0 of the following month gives the last day of fecha's
                ' month; in March, fecha falls in February, so the range is 1 February to 28 or 29
                ' February.
                fecha = DateAdd("m", -1, Now)
                primerDiaMes = DateSerial(Year(fecha), Month(fecha) + 0, 1)
                ultimoDiaMes = DateSerial(Year(fecha), Month(fecha) + 1, 0)
                DateTimePicker3.Value = primerDiaMes
                DateTimePicker4.Value = ultimoDiaMes

            End If

            If ComboBox2.SelectedItem = "Ultimos 3 meses" Then
                ' The start is the same day three months back, and the end is today.
                fecha = DateAdd("m", -3, Now)
                AxMonthView1.Value = fecha
                DateTimePicker3.Value = AxMonthView1.Value
                DateTimePicker4.Value = Today
            End If

            If ComboBox2.SelectedItem = "Ultimos 6 meses" Then
                fecha = DateAdd("m", -6, Now)
                AxMonthView1.Value = fecha
                DateTimePicker3.Value = AxMonthView1.Value
                DateTimePicker4.Value = Today
            End If

            If ComboBox2.SelectedItem = "Ultimos 9 meses" Then
                fecha = DateAdd("m", -9, Now)
                AxMonthView1.Value = fecha
                DateTimePicker3.Value = AxMonthView1.Value
                DateTimePicker4.Value = Today
            End If

            If ComboBox2.SelectedItem = "Lo que va de año" Then
                AxMonthView1.Value = Today
                ' Month 1, day 1 of the current year, with the end set to today.
                AxMonthView1.Month = 1
                AxMonthView1.Day = 1
                DateTimePicker3.Value = AxMonthView1.Value
                DateTimePicker4.Value = Today
            End If
            If ComboBox2.SelectedItem = "Año pasado" Then
                AxMonthView1.Value = Today
                ' Going back one year from today, the range runs from 1 January to 31 December of
                ' that year.
                AxMonthView1.Year = AxMonthView1.Year - 1
                AxMonthView1.Month = 1
                AxMonthView1.Day = 1
                DateTimePicker3.Value = AxMonthView1.Value
                AxMonthView1.Month = 12
                AxMonthView1.Day = 31
                DateTimePicker4.Value = AxMonthView1.Value
            End If
            If ComboBox2.SelectedItem = "2 años anteriores" Then
                ' The start is the same day two years back (three in the next case), with the end
                ' set to today.
                fecha = DateAdd("yyyy", -2, Now)
                AxMonthView1.Value = fecha
                DateTimePicker3.Value = AxMonthView1.Value
                DateTimePicker4.Value = Today
            End If
            If ComboBox2.SelectedItem = "3 años anteriores" Then
                fecha = DateAdd("yyyy", -3, Now)
                AxMonthView1.Value = fecha
                DateTimePicker3.Value = AxMonthView1.Value
                DateTimePicker4.Value = Today
            End If

            ' Both bounds are inclusive and are written as culture-formatted short date strings
            ' without a time.
            ConcursosBindingSource.Filter = " Fecha >='" & DateTimePicker3.Value.ToShortDateString & "'" & "AND Fecha <= '" & DateTimePicker4.Value.ToShortDateString & "'"

            ' The +1 counts both ends, so 1 to 31 March gives 30 + 1 = 31 days.
            Label3.Text = DateDiff("d", DateTimePicker3.Value, DateTimePicker4.Value) + 1

            ' Only the rows left visible by the filter are summed; column 3 values go through Val,
            ' and DBNull cells are skipped.
            For Each rownew2 In ConcursosDataGridView.Rows
                If rownew2.Cells(3).Value IsNot DBNull.Value Then
                    suma = suma + Val(rownew2.Cells(3).Value)
                End If
            Next
            ' The "#,#0.00" format gives grouped thousands and two decimals, e.g. 1234.5 becomes
            ' 1,234.50 under an English culture.
            Label2.Text = Format(suma, "#,#0.00")
            ToolStripTextBox2.Text = Format(suma, "#,#0.00")
            Me.ConcursosDataGridView.Focus()

        Catch ex As Exception
            ' Any failure is dropped silently and the cursor is reset to the default.
            Err.Clear()
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The filter and sort are removed first, so the grid again shows every invoice alongside the
    ''' table-wide total.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ConcursosBindingSource.RemoveFilter()
        ConcursosBindingSource.RemoveSort()
        Dim CosteM As Object
        ' Compute reads the DataTable directly and sums TotalFactura over rows where it is above
        ' zero; with no such row it returns DBNull.
        CosteM = Me.AviCDatosDataSet.Tables("Concursos").Compute("Sum(TotalFactura)", "TotalFactura > 0")
        ' On Error Resume Next comes after Compute, so it covers only the two text assignments
        ' below.
        On Error Resume Next
        ToolStripTextBox2.Text = "0,00"
        ' The period sum box is reset to the literal "0,00", and the grand total gets a " €"
        ' suffix.
        ToolStripTextBox3.Text = Format(CosteM, "#,#0.00") & " €"
    End Sub

#End Region

End Class
