' Retires rabbits from the Pajaros table and prints a landscape certificate, plus a few tab,
' settings and file shortcuts. Button18_Click marks the selected grid rows with a blue background
' in cell 1 and walks the rows through PajarosBindingSource. For marked rows, up to the count in
' TextBox44, it adds Nodrizas rows from the form's text boxes, saves Nodrizas here and in Bajas,
' and can then delete the marked Pajaros rows. Button5_Click and Button25_Click_1 set the shared
' ImageToPrint field, turn their document's paper through Apaisar and open a preview. For pDoc6
' the preview draws the page in pDoc6_PrintPage, whose content depends on CheckBox14 and
' CheckBox15.
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click


        ' An empty retirement date is replaced by today's date, converted to text by the TextBox,
        ' so every Nodrizas row written below gets a date.
        If TextBox41.Text = "" Then
            TextBox41.Text = Today
        End If
        ' With no rows there is nothing to mark, and the loops below read
        ' PajarosDataGridView.CurrentRow, which needs at least one row.
        If PajarosDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para ejecutar el comando", MsgBoxStyle.Information, "CuniCria")
            Exit Sub
        End If


        Try
            ' The command is refused while the status label reports unsaved changes, since the
            ' Update calls below write every pending change in the tables they save.
            If ToolStripStatusLabel5.Text = "Hay cambios sin guardar" Then
                MsgBox("Guardar o cancelar los cambios realizados antes de ejecutar este comando",
                       MsgBoxStyle.Information, "CuniCria")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Dim Seleccion As MsgBoxResult
                Seleccion =
                    MsgBox(
                        " PRECAUCIÓN, Se van a dar de baja los conejos seleccionados y pueden ser eliminados del registro del criadero ¿Deseas continuar con la baja? ",
                        MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Baja de conejos")
                ' Answering No leaves the grid marks and both tables untouched.
                If Seleccion = MsgBoxResult.No Then
                    Exit Sub
                End If
                Me.Cursor = Cursors.WaitCursor


                Dim numeroconejosformulario As Integer
                ' The text is converted implicitly; a non-numeric value throws here, before any
                ' row is marked or copied, and ends in the Catch.
                numeroconejosformulario = TextBox44.Text          'numero de conejos seleccionado  para dar de baja
                Dim contador As Integer = 0                                               'contador de bajas introducidas en la buffer
                Dim Fila As DataGridViewRow
                ' The blue background in cell 1 is the mark the later passes test, because they
                ' move the current row and so cannot rely on the grid's selection. Blue left on
                ' unselected rows by an earlier run is cleared, so those rows are not copied
                ' again.
                For Each Fila In PajarosDataGridView.Rows
                    If (Fila.Selected) Then
                        Fila.Cells(1).Style.BackColor = Color.Blue                         'se marcan de azul los seleccionados en el datagridview
                    ElseIf Fila.Cells(1).Style.BackColor = Color.Blue Then
                        Fila.Cells(1).Style.BackColor = Color.Empty
                    End If
                Next

                ' The copy below reads the form's text boxes rather than the grid cells, so it
                ' relies on them following the current Pajaros record as the binding source moves
                ' row by row.
                PajarosBindingSource.MoveFirst()
                For i As Integer = 0 To PajarosDataGridView.RowCount - 1

                    ' Unmarked rows are skipped; the inner test repeats the same condition.
                    If PajarosDataGridView.CurrentRow.Cells(1).Style.BackColor <> Color.Blue Then
                    Else
                        If PajarosDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Blue Then


                            ' AddNew appends a Nodrizas row and makes it current in
                            ' NodrizasDataGridView, which is why each value is written to that
                            ' grid's CurrentRow by column index; the indexes must match the
                            ' Nodrizas column order.
                            NodrizasBindingSource.AddNew()                                                       'grabar en nodrizas
                            If TextBox41.Text.ToString <> "" Then
                                NodrizasDataGridView.CurrentRow.Cells(2).Value = TextBox41.Text.ToString         'fecha                    
                            End If
                            ' An empty birth date leaves the cell unset instead of writing empty
                            ' text into it.
                            If FechaNacimientoTextBox.Text.ToString <> "" Then
                                NodrizasDataGridView.CurrentRow.Cells(3).Value = FechaNacimientoTextBox.Text
                            End If
                            NodrizasDataGridView.CurrentRow.Cells(4).Value = VariedadTextBox.Text                'variedad
                            NodrizasDataGridView.CurrentRow.Cells(5).Value = AnillaTextBox.Text                  'anilla
                            NodrizasDataGridView.CurrentRow.Cells(6).Value = TextBox42.Text                 'causa de baja
                            NodrizasDataGridView.CurrentRow.Cells(7).Value = NotaTextBox.Text                    'Nota
                            NodrizasDataGridView.CurrentRow.Cells(12).Value = AñoTextBox.Text                    'año
                            NodrizasDataGridView.CurrentRow.Cells(14).Value = TextBox2.Text                      'id
                            NodrizasDataGridView.CurrentRow.Cells(15).Value = PajaroTextBox.Text                 'id pajaro
                            NodrizasDataGridView.CurrentRow.Cells(16).Value = CriadorTextBox.Text                'criador
                            NodrizasDataGridView.CurrentRow.Cells(17).Value = SexoTextBox.Text                   'sexo
                            NodrizasDataGridView.CurrentRow.Cells(18).Value = CantoTextBox.Text                  'canto
                            NodrizasDataGridView.CurrentRow.Cells(19).Value = PadresTextBox.Text                 'padres
                            NodrizasDataGridView.CurrentRow.Cells(21).Value = TextBox48.Text                     'NUMERO DE CONEJOS 

                            contador = contador + 1
                        End If   ' fin del if del color azul

                    End If
                    ' The count is compared after each row, before moving on. With TextBox44 = 3
                    ' and five rows marked, the first three marked rows in grid order are copied,
                    ' and the loop stops with the third as the current row.
                    If numeroconejosformulario = contador Then
                        Exit For
                    End If
                    PajarosBindingSource.MoveNext()




                Next


                ' Rows after the current one were not copied, so their blue mark is removed.
                For Each Fila In PajarosDataGridView.Rows
                    ' In the example above, the fourth and fifth rows lose their mark here, so
                    ' CheckBox13 can delete only the three rows that were copied.
                    If Fila.Index > PajarosDataGridView.CurrentRow.Index AndAlso Fila.Cells(1).Style.BackColor = Color.Blue Then
                        Fila.Cells(1).Style.BackColor = Color.Empty
                    End If
                Next

                ' Validate commits any cell edit in progress and EndEdit closes the new rows
                ' before Update writes them; Fill then reloads the table from the database.
                Me.Validate()
                NodrizasBindingSource.EndEdit()
                NodrizasTableAdapter.Update(Me.AviCDatosDataSet.Nodrizas)                      'grabar en nodrizas
                NodrizasTableAdapter.Fill(Me.AviCDatosDataSet.Nodrizas)
                ' Bajas holds its own AviCDatosDataSet; saving and refilling it there makes its
                ' copy of Nodrizas include the rows just written from this form.
                Bajas.Validate()
                Bajas.NodrizasBindingSource.EndEdit()
                Bajas.NodrizasTableAdapter.Update(Bajas.AviCDatosDataSet.Nodrizas)
                Bajas.NodrizasTableAdapter.Fill(Bajas.AviCDatosDataSet.Nodrizas)


                ' Deletion runs only after Nodrizas has been saved, so a failed save jumps to the
                ' Catch with every Pajaros row still in place.
                If CheckBox13.Checked = True Then                                           'si se activa el check, se eliminan los azules
                    PajarosBindingSource.MoveFirst()
                    ' RemoveCurrent leaves the position on the row that slid into the removed
                    ' one's place, and MovePrevious steps back so the next MoveNext lands on it
                    ' and tests it. Example: rows A, B (blue), C: B is removed, C moves to
                    ' position 1, the source steps back to A, and A is unmarked, so MoveNext
                    ' reaches C. At position 0 MovePrevious stays put and the new first row is
                    ' tested directly.
                    While (PajarosDataGridView.CurrentRow.Index <> PajarosDataGridView.Rows.Count - 1)
                        If PajarosDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Blue Then
                            PajarosBindingSource.RemoveCurrent()
                            PajarosBindingSource.MovePrevious()
                        Else
                            PajarosBindingSource.MoveNext()
                        End If
                    End While
                    ' The while loop stops as soon as the last row becomes current without testing
                    ' it, so that row is checked here.
                    If PajarosDataGridView.CurrentRow.Index = PajarosDataGridView.Rows.Count - 1 Then
                        If PajarosDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Blue Then
                            PajarosBindingSource.RemoveCurrent()
                            PajarosBindingSource.MoveNext()
                        End If
                    End If

                End If


                ' Pajaros changes, including the deletions, are written in one Update; with
                ' CheckBox13 off this still runs, with nothing removed.
                Me.Validate()
                PajarosBindingSource.EndEdit()
                PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
                Me.Cursor = Cursors.Default
                ' The sound only plays once both tables have been saved without an exception.
                If ActivaSonido.Checked = True Then My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
            End If   'Mo de baja ToolStripStatusLabel5.Text = "Hay cambios sin guardar"

        Catch ex As Exception
            ' Any exception ends here, including a bad TextBox44 value or a failed Update;
            ' Nodrizas rows already saved before a later failure stay in the database.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "CuniCria Error . . .")
            Err.Clear()
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click

        ' The date and cause go to the per-user store used by VB SaveSetting, under "MyApp" and
        ' "FormSettings"; GetSetting with the same names returns them in later sessions.
        SaveSetting("MyApp", "FormSettings", "fechabajaentex", TextBox41.Text)
        SaveSetting("MyApp", "FormSettings", "causabajaalorx", TextBox42.Text)

    End Sub


    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click


    End Sub

    Private Sub TabPage5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Enter


    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ToolStripMenuItem8.Click


        TabControl2.SelectedTab = TabPage4

    End Sub

    Private Sub BajasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        BajasToolStripMenuItem.Click
        TabControl2.SelectedTab = TabPage5


    End Sub


    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        ' Show then BringToFront raises the facturas window even when it is already open behind
        ' this one.
        facturas.Show()
        facturas.BringToFront()

    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' SelectedIndex is compared numerically with "4". With CheckBox14 checked, pDoc6_PrintPage
        ' prints the buyer from TextBox31, TextBox38, TextBox32, TextBox34 and TextBox35, and the
        ' button insists on that tab index.
        If CheckBox14.Checked = True AndAlso TabControl2.SelectedIndex <> "4" Then
            MsgBox("Selecciona la pestaña <Cliente> para obtener los datos del cliente o desactiva la opcion <Utilizar datos de criador y cliente>", MsgBoxStyle.Information, "CuniCria, datos del cliente")
            Exit Sub
        End If

        ' ImageToPrint is set before the preview opens because pDoc6_PrintPage draws it at (200,
        ' 80) in the left panel.
        ImageToPrint = PictureBox8.Image
        ppd6.Document = pDoc6
        ppd6.WindowState = FormWindowState.Maximized
        ppd6.PrintPreviewControl.Zoom = 0.85
        ppd6.Icon = Me.Icon
        ppd6.Text = "CuniCria DRAVAFEN"
        pDoc6.PrinterSettings.Copies = 1
        ' The right panel of the page reaches x = 1150 hundredths of an inch, wider than a
        ' portrait Letter (850) or A4 (827) sheet. Apaisar only swaps a portrait size, so pressing
        ' the button again does not turn the paper back.
        Apaisar(pDoc6)          'para imprimir en horizontal
        ' ShowDialog builds the preview, which raises pDoc6.PrintPage to draw the page.
        ppd6.ShowDialog()


    End Sub

    ''' <summary>
    ''' Turns the document's paper to landscape (Width over Height) instead of setting Landscape:
    ''' Mono's preview draws a page on the paper's own width and height whatever Landscape says,
    ''' which cut the right half of a landscape page off. A paper already turned is left as it is.
    ''' </summary>
    Private Sub Apaisar(ByVal doc As Drawing.Printing.PrintDocument)
        With doc.DefaultPageSettings.PaperSize
            ' Example: an A4 size of 827 × 1169 hundredths of an inch becomes 1169 × 827 under the
            ' same paper name; a square size is left as it is too.
            If .Width < .Height Then doc.DefaultPageSettings.PaperSize = New Drawing.Printing.PaperSize(.PaperName, .Height, .Width)
        End With
    End Sub

    ''' <summary>
    ''' Draws the page as two 550 × 780 panels side by side, at x = 25 and x = 600. The left panel
    ''' holds the picture and fixed society text; the right holds a table and a sale form.
    ''' e.HasMorePages is never set, so the document has one page.
    ''' </summary>
    Private Sub pDoc6_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc6.PrintPage
        Try
            Dim strformat As New StringFormat
            Dim sf2 As New StringFormat
            Dim sf3 As New StringFormat

            ' strformat places text at the top left of a rectangle, and sf3 centres it both ways;
            ' both are used with the rectangle overload of DrawString, which wraps and clips text
            ' to the box.
            strformat.LineAlignment = StringAlignment.Near
            strformat.Alignment = StringAlignment.Near
            sf2.LineAlignment = StringAlignment.Far
            sf2.Alignment = StringAlignment.Far
            sf3.LineAlignment = StringAlignment.Center
            sf3.Alignment = StringAlignment.Center

            Dim strFormatCenter As New StringFormat
            strFormatCenter.Alignment = StringAlignment.Center

            Dim blackpen As New Pen(Color.Black, 0.5)
            Dim blackbrush As New SolidBrush(Color.Black)
            Dim bluepen As New Pen(Color.Black, 2)
            Dim bluebrush As New SolidBrush(Color.Blue)
            Dim redbrush As New SolidBrush(Color.Red)
            Dim redpen As New Pen(Color.Red, 1)
            Dim colorgris As New Pen(Color.Gainsboro, 1)
            redpen.DashStyle = Drawing2D.DashStyle.Dash


            Dim rectangulo As New Rectangle(New Point(25, 25), New Size(550, 780))

            Dim rectangulo2 As New Rectangle(New Point(600, 25), New Size(550, 780))
            e.Graphics.DrawRectangle(bluepen, rectangulo)
            e.Graphics.DrawRectangle(bluepen, rectangulo2)




            ' The picture is scaled into a 200 × 100 box. If ImageToPrint is Nothing, DrawImage
            ' throws and the Catch reports it, leaving only the two panel borders on the page.
            e.Graphics.DrawImage(ImageToPrint, 200, 80, 200, 100)
            e.Graphics.DrawString("Sociedad Conejera Ejemplo", New Font("Arial", 12, FontStyle.Italic), blackbrush, 120, 230)
            e.Graphics.DrawString("Certificado de Inscripción en el", New Font("Arial", 13, FontStyle.Regular), blackbrush, 150, 400)
            e.Graphics.DrawString("LIBRO DE ORIGENES ESPAÑOL", New Font("Arial", 18, FontStyle.Underline), blackbrush, 105, 460)
            e.Graphics.DrawString("OFICINAS: C/ EJEMPLO, Nº 1 APDO CORREOS 1 00000 LOCALIDAD (Provincia)", New Font("Arial", 10, FontStyle.Regular), blackbrush, 35, 660)
            e.Graphics.DrawString("WWW.SOCIEDAD.EXAMPLE", New Font("Arial", 10, FontStyle.Underline), bluebrush, 220, 690)
            e.Graphics.DrawString("Email:info@sociedad.example", New Font("Arial", 10, FontStyle.Regular), blackbrush, 180, 720)


            e.Graphics.DrawString("CARTILLA VETERINARIA", New Font("Arial", 13, FontStyle.Bold), blackbrush, 740, 30)

            ' The header row sits at y = 50 and is 20 high: four cells 100 wide from x = 610 and a
            ' last one 123 wide, so the table ends at 1133, inside the panel edge at 1150.
            Dim rectangulo3 As New Rectangle(New Point(610, 50), New Size(100, 20))
            Dim rectangulo4 As New Rectangle(New Point(710, 50), New Size(100, 20))
            Dim rectangulo5 As New Rectangle(New Point(810, 50), New Size(100, 20))
            Dim rectangulo6 As New Rectangle(New Point(910, 50), New Size(100, 20))
            Dim rectangulo7 As New Rectangle(New Point(1010, 50), New Size(123, 20))

            e.Graphics.DrawRectangle(blackpen, rectangulo3)
            e.Graphics.DrawString("FECHA", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo3, sf3)
            e.Graphics.DrawRectangle(blackpen, rectangulo4)
            e.Graphics.DrawString("LUGAR", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo4, sf3)
            e.Graphics.DrawRectangle(blackpen, rectangulo5)
            e.Graphics.DrawString("PAIS", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo5, sf3)
            e.Graphics.DrawRectangle(blackpen, rectangulo6)
            e.Graphics.DrawString("VACUNA", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo6, sf3)
            e.Graphics.DrawRectangle(blackpen, rectangulo7)
            e.Graphics.DrawString("VETERINARIO", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo7, sf3)


            ' Six empty rows 25 high follow the header, from y = 70 to 220, just above the sale
            ' heading at y = 240.
            Dim alto = 70
            For i = 1 To 6
                e.Graphics.DrawRectangle(Pens.Black, 610, alto, 100, 25)
                e.Graphics.DrawRectangle(Pens.Black, 710, alto, 100, 25)
                e.Graphics.DrawRectangle(Pens.Black, 810, alto, 100, 25)
                e.Graphics.DrawRectangle(Pens.Black, 910, alto, 100, 25)
                e.Graphics.DrawRectangle(Pens.Black, 1010, alto, 123, 25)
                alto = alto + 25
            Next


            ' Unchecked: labels with red dashed lines, to be filled in by hand.
            If CheckBox14.Checked = False Then

                e.Graphics.DrawString("DILIGENCIA DE VENTA DEL EJEMPLAR", New Font("Arial", 10, FontStyle.Bold), blackbrush, 730, 240)

                e.Graphics.DrawString("VENDEDOR/SELLER", New Font("Arial", 10, FontStyle.Italic), blackbrush, 610, 270)
                e.Graphics.DrawString("APELLIDOS/LASTNAME", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 310)
                ' Each line starts right of its label and ends at x = 1130 or just before the next
                ' label. For example, the name line runs from 710 to 870, before the NIF label at
                ' 880.
                e.Graphics.DrawLine(redpen, 750, 321, 1130, 321)
                e.Graphics.DrawString("NOMBRE/NAME", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 340)
                e.Graphics.DrawLine(redpen, 710, 351, 870, 351)
                e.Graphics.DrawString("NIF/ID NUMBER", New Font("Arial", 8, FontStyle.Italic), redbrush, 880, 340)
                e.Graphics.DrawLine(redpen, 980, 351, 1130, 351)
                e.Graphics.DrawString("EL TITULAR DEL CONEJO RESEÑADO AL DORSO, DECLARA CEDER A:", New Font("Arial", 8, FontStyle.Italic), blackbrush, 610, 380)
                e.Graphics.DrawString("COMPRADOR/PURCHASER", New Font("Arial", 10, FontStyle.Italic), blackbrush, 610, 420)
                e.Graphics.DrawString("APELLIDOS/LASTNAME", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 460)
                e.Graphics.DrawLine(redpen, 750, 471, 1130, 471)
                e.Graphics.DrawString("NOMBRE/NAME", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 490)
                e.Graphics.DrawLine(redpen, 710, 501, 870, 501)
                e.Graphics.DrawString("NIF/ID NUMBER", New Font("Arial", 8, FontStyle.Italic), redbrush, 880, 490)
                e.Graphics.DrawLine(redpen, 980, 501, 1130, 501)


                e.Graphics.DrawString("DIRECCION/ADRESS", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 520)
                e.Graphics.DrawLine(redpen, 730, 531, 890, 531)
                e.Graphics.DrawString("CODIGOPOSTAL/POSTALCODE", New Font("Arial", 8, FontStyle.Italic), redbrush, 900, 520)
                e.Graphics.DrawLine(redpen, 1075, 531, 1130, 531)

                e.Graphics.DrawString("PROVINCIA/PROVINCE", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 550)
                e.Graphics.DrawLine(redpen, 740, 561, 930, 561)
                e.Graphics.DrawString("PAIS/COUNTRY", New Font("Arial", 8, FontStyle.Italic), redbrush, 940, 550)
                e.Graphics.DrawLine(redpen, 1035, 561, 1130, 561)
            End If

            ' Checked: the seller's name and NIF come from the stored "avinombrex" and "avinifx"
            ' settings, which default to empty text and then print blank boxes. The buyer's fields
            ' come from the form's text boxes, each inside a light grey box.
            If CheckBox14.Checked = True Then                                                                                               'si se usan los datos del cliente
                Dim NombreAvi = GetSetting("MyApp", "FormSettings", "avinombrex", "")
                Dim Niavi = GetSetting("MyApp", "FormSettings", "avinifx", "")
                Dim rectangulo12 As New Rectangle(New Point(750, 305), New Size(380, 20))
                Dim rectangulo10 As New Rectangle(New Point(750, 335), New Size(200, 20))

                e.Graphics.DrawRectangle(colorgris, rectangulo12)
                e.Graphics.DrawString(NombreAvi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo12, strformat)

                e.Graphics.DrawRectangle(colorgris, rectangulo10)
                e.Graphics.DrawString(Niavi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo10, sf3)

                e.Graphics.DrawString("DILIGENCIA DE VENTA DEL EJEMPLAR", New Font("Arial", 10, FontStyle.Bold), blackbrush, 730, 240)

                e.Graphics.DrawString("VENDEDOR/SELLER", New Font("Arial", 10, FontStyle.Italic), blackbrush, 610, 270)
                e.Graphics.DrawString("NOMBRE/NAME", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 310)
                e.Graphics.DrawString("NIF/ID NUMBER", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 340)
                e.Graphics.DrawString("EL TITULAR DEL CONEJO RESEÑADO AL DORSO, DECLARA CEDER A:", New Font("Arial", 8, FontStyle.Italic), blackbrush, 610, 380)
                e.Graphics.DrawString("COMPRADOR/PURCHASER", New Font("Arial", 10, FontStyle.Italic), blackbrush, 610, 420)
                e.Graphics.DrawString("NOMBRE/NAME", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 460)
                Dim rectangulo13 As New Rectangle(New Point(750, 455), New Size(380, 20))
                e.Graphics.DrawRectangle(colorgris, rectangulo13)
                e.Graphics.DrawString(TextBox31.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo13, strformat)
                e.Graphics.DrawString("NIF/ID NUMBER", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 490)

                Dim rectangulo8 As New Rectangle(New Point(750, 485), New Size(200, 20))

                e.Graphics.DrawRectangle(colorgris, rectangulo8)
                e.Graphics.DrawString(TextBox38.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo8, sf3)

                e.Graphics.DrawString("DIRECCION/ADRESS", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 520)
                ' The checked layout has no separate postal-code or country line. It uses
                ' "Local/C.P." at y = 550 and "PROVINCIA/PAIS" at y = 580, below the blank
                ' layout's province line at 550.
                e.Graphics.DrawString("Local/C.P.", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 550)

                Dim rectangulo9 As New Rectangle(New Point(750, 515), New Size(200, 20))
                e.Graphics.DrawRectangle(colorgris, rectangulo9)
                e.Graphics.DrawString(TextBox32.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo9, strformat)

                Dim rectangulo11 As New Rectangle(New Point(750, 545), New Size(200, 20))
                e.Graphics.DrawRectangle(colorgris, rectangulo11)
                e.Graphics.DrawString(TextBox34.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo11, strformat)

                e.Graphics.DrawString("PROVINCIA/PAIS", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 580)

                Dim rectangulo14 As New Rectangle(New Point(750, 575), New Size(200, 20))
                e.Graphics.DrawRectangle(colorgris, rectangulo14)
                e.Graphics.DrawString(TextBox35.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, rectangulo14, strformat)


            End If                                                                                                                                                        'fin fi checkbox14

            If CheckBox15.Checked = True Then
                Dim Adevuelta1 As String
                ' "Long Date" uses the current culture's long date pattern, and the date is taken
                ' when the page is drawn.
                Adevuelta1 = Format(Today, "Long Date")
                e.Graphics.DrawString(Adevuelta1, New Font("Arial", 10, FontStyle.Regular), redbrush, 640, 610)


            End If

            If CheckBox15.Checked = False Then
                ' Unchecked: a dotted place-and-date line to be written by hand, 10 units above
                ' where the printed date would go.
                e.Graphics.DrawString("En ..........................................................a.....................de...........................................de.........................", New Font("Arial", 8, FontStyle.Italic), redbrush, 610, 600)
            End If


            ' The two signature boxes are 262 wide, from 610 to 872 and from 872 to 1134, and 110
            ' high down to 775, inside the panel's bottom at 805.
            e.Graphics.DrawRectangle(Pens.Black, 610, 665, 262, 110)
            e.Graphics.DrawRectangle(Pens.Black, 872, 665, 262, 110)
            e.Graphics.DrawString("FIRMA EL/LOS VENDEDORES", New Font("Arial", 8, FontStyle.Italic), blackbrush, 650, 670)
            e.Graphics.DrawString("FIRMA EL/LOS COMPRADORES", New Font("Arial", 8, FontStyle.Italic), blackbrush, 912, 670)

        Catch ex As Exception
            ' The error is shown but not rethrown, so the preview still opens with whatever was
            ' drawn before it.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error . . . ")
            Err.Clear()


        End Try

    End Sub


    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.WaitCursor

        Try

            ' Process.Start opens the PDF with the program associated with its type. A missing
            ' file or no associated program throws, and the Catch restores the cursor.
            Process.Start(Application.StartupPath & "\Resource\MRW mascotas.pdf")
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(Err.Description & "  Error al abrir ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Err.Clear()
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Me.Cursor = Cursors.WaitCursor

        Try

            ' Opens the PDF exactly as Button25_Click does, with the same error handling.
            Process.Start(Application.StartupPath & "\Resource\MRW mascotas.pdf")
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(Err.Description & "  Error al abrir ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Err.Clear()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CheckBox14.CheckedChanged

        ' Checking CheckBox14 switches TabControl2 to TabPage17; unchecking leaves the current
        ' tab.
        If CheckBox14.Checked = True Then
            TabControl2.SelectedTab = TabPage17
        End If

    End Sub

    Private Sub Button25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click

        ' CheckBox18 chooses the picture: PictureBox6 when checked, otherwise PictureBox8 as in
        ' Button5_Click.
        If CheckBox18.Checked = True Then
            ImageToPrint = PictureBox6.Image
        Else
            ImageToPrint = PictureBox8.Image
        End If

        ' Same preview setup as Button5_Click, including the landscape turn, but for pDoc7 and
        ' without the CheckBox14 tab check.
        ppd7.Document = pDoc7
        ppd7.WindowState = FormWindowState.Maximized
        ppd7.PrintPreviewControl.Zoom = 0.85
        ppd7.Icon = Me.Icon
        ppd7.Text = "CuniCria DRAVAFEN"
        pDoc7.PrinterSettings.Copies = 1
        Apaisar(pDoc7)          'para imprimir en horizontal
        ppd7.ShowDialog()


    End Sub

End Class
