' Prints a one-page record sheet for a rabbit and handles the image and client-form buttons around
' it. pDoc3_PrintPage draws labels and boxed field values at fixed page coordinates, taking every
' value from the form's text boxes. Three check boxes control what else goes on the sheet: the
' date, the grandparents block and a picture scaled to fit the top-right corner. The picture drawn
' is the shared ImageToPrint field, which Button21_Click sets from imagimprime before it opens the
' pDoc4 preview, so that field must hold an image before any sheet that includes one is printed.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the whole sheet in a single pass, and HasMorePages is never set, so each print job
    ''' gives one page. Coordinates are in the printer Graphics' default units, hundredths of an
    ''' inch, so x = 760 falls 7.6 inches from the left. Any exception ends the drawing at that
    ''' point, and the message box below reports it.
    ''' </summary>
    Private Sub pDoc3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc3.PrintPage

        Try

            Dim BrushBlack As SolidBrush
            Dim SFullImprimeFontApercu, SfRoutSize, SfcentroSize As StringFormat
            Dim PenFin, PenAzul As Pen
            Dim Rect1, Rect2, Rect3, Rect4, Rect5, Rect6, Rect7, Rect8, Rect9, Rect10, Rect12, Rect13 As Rectangle
            Dim Rect11 As Rectangle
            Dim SfAlgDer As StringFormat
            Dim Fecha As String
            Dim prop As Integer

            ' SfRoutSize puts text at the top-left of its rectangle, so long notes start in the
            ' corner and wrap inside the box. SFullImprimeFontApercu centres short values such as
            ' ids and dates both ways.
            SFullImprimeFontApercu = New StringFormat()
            SfcentroSize = New StringFormat()
            SfRoutSize = New StringFormat()


            SfRoutSize.LineAlignment = StringAlignment.Near
            SfRoutSize.Alignment = StringAlignment.Near

            SfcentroSize.LineAlignment = StringAlignment.Far
            SfcentroSize.Alignment = StringAlignment.Far

            SFullImprimeFontApercu.LineAlignment = StringAlignment.Center
            SFullImprimeFontApercu.Alignment = StringAlignment.Center

            SfAlgDer = New StringFormat()
            ' The boxes are drawn with PenFin, a thin black 0.5-width pen. PenAzul is white
            ' despite its name, so boxes drawn with it do not show on white paper and leave their
            ' text unframed.
            SfAlgDer.Alignment = StringAlignment.Center

            ' Definimos el borde del objeto
            PenFin = New System.Drawing.Pen(Color.Black, 0.5)


            ' definimos el pincel para el relleno 
            BrushBlack = New SolidBrush(Color.Black)

            ' definimos el pincel para el relleno en blanco
            PenAzul = New System.Drawing.Pen(Color.White)

            ' Título 
            e.Graphics.DrawString("Ficha del conejo", New Font("Arial", 12, FontStyle.Bold), BrushBlack, 340, 50)
            ' The date is printed only when CheckBox7 is ticked. "Long Date" follows the current
            ' culture's long date pattern.
            If CheckBox7.Checked Then
                Fecha = Format(Today, "Long Date")
                e.Graphics.DrawString(Fecha, New Font("Arial", 8, FontStyle.Regular), BrushBlack, 110, 80)
            End If

            ' Imprimimos Cliente:  y 
            ' ****************************************************************************
            e.Graphics.DrawString("Cliente", New Font("Arial", 8, FontStyle.Bold), BrushBlack, 50, 100)
            ' Nombre Cliente
            e.Graphics.DrawString("Nombre:", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 121)
            ' Domiclio 1
            e.Graphics.DrawString("Domicilio:", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 141)
            ' Domicilo 2
            e.Graphics.DrawString("Local/C.P.:", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 161)
            ' Provincia A
            e.Graphics.DrawString("Prov/Pais:", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 181)
            ' Telef  Nif 
            e.Graphics.DrawString("Tfno", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 221)
            e.Graphics.DrawString("Nif", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 270, 221)
            ' Corroe elec
            e.Graphics.DrawString("Correo", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 245)
            ' Web
            e.Graphics.DrawString("Web", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 265)

            ' The four client boxes are 20 high and start 20 apart from y = 120, so they stack
            ' edge to edge. Each label is drawn 1 unit below its box's top.
            Rect2 = New Rectangle(New Point(110, 120), New Size(280, 20))
            Rect3 = New Rectangle(New Point(110, 140), New Size(280, 20))
            Rect4 = New Rectangle(New Point(110, 160), New Size(280, 20))
            Rect5 = New Rectangle(New Point(110, 180), New Size(280, 20))

            ' The phone and NIF boxes are 90 wide. The NIF box starts at x = 300, so it ends at
            ' 390, flush with the 280-wide boxes above (110 + 280).
            Rect13 = New Rectangle(New Point(110, 220), New Size(90, 20))
            Rect12 = New Rectangle(New Point(300, 220), New Size(90, 20))

            Rect7 = New Rectangle(New Point(110, 244), New Size(280, 20))

            Rect11 = New Rectangle(New Point(110, 264), New Size(650, 20))

            ' The email (Rect7) and web (Rect11) boxes use the white pen, so only their text
            ' appears. Rect11 is 650 wide so a long address fits on one line.
            e.Graphics.DrawRectangle(PenAzul, Rect7)
            e.Graphics.DrawString(TextBox39.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rect7, SfRoutSize)

            e.Graphics.DrawRectangle(PenAzul, Rect11)
            e.Graphics.DrawString(TextBox40.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rect11, SfRoutSize)

            e.Graphics.DrawRectangle(PenFin, Rect2)
            e.Graphics.DrawString(TextBox31.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rect2, SfRoutSize)

            e.Graphics.DrawRectangle(PenFin, Rect3)
            e.Graphics.DrawString(TextBox32.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rect3, SfRoutSize)

            e.Graphics.DrawRectangle(PenFin, Rect4)
            e.Graphics.DrawString(TextBox34.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rect4, SfRoutSize)

            e.Graphics.DrawRectangle(PenFin, Rect5)
            e.Graphics.DrawString(TextBox35.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rect5, SfRoutSize)

            e.Graphics.DrawRectangle(PenFin, Rect13)
            ' Phone and NIF are centred in their boxes. The address lines above are top-left
            ' aligned.
            e.Graphics.DrawString(TextBox37.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rect13, SFullImprimeFontApercu)

            e.Graphics.DrawRectangle(PenFin, Rect12)
            e.Graphics.DrawString(TextBox38.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rect12, SFullImprimeFontApercu)


            ' Conejo
            e.Graphics.DrawString("Conejo", New Font("Arial", 8, FontStyle.Bold), BrushBlack, 110, 310)
            ' Ide conejo
            e.Graphics.DrawString("Ide conejo", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 330)
            ' Rect1 to Rect13 are reused for different boxes further down. Each one is drawn
            ' straight after it is reassigned, so moving a draw call away from its assignment
            ' would draw the wrong box.
            Rect1 = New Rectangle(New Point(110, 325), New Size(140, 20))

            e.Graphics.DrawRectangle(PenFin, Rect1)
            e.Graphics.DrawString(PajaroTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect1, SFullImprimeFontApercu)

            ' Fecha nacimiento
            e.Graphics.DrawString("F.N.", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 260, 330)

            Rect10 = New Rectangle(New Point(290, 325), New Size(100, 20))
            e.Graphics.DrawRectangle(PenFin, Rect10)
            ' The birth date is printed as the text box holds it, with no date parsing, so any
            ' text typed there appears unchanged.
            e.Graphics.DrawString(FechaNacimientoTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect10, SFullImprimeFontApercu)
            ' MicroChip
            e.Graphics.DrawString("MicroChip:", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 350)
            Rect9 = New Rectangle(New Point(110, 345), New Size(140, 20))
            e.Graphics.DrawRectangle(PenFin, Rect9)
            e.Graphics.DrawString(AnillaTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect9, SfRoutSize)

            'Sexo
            e.Graphics.DrawString("Sexo:", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 260, 350)
            Rect8 = New Rectangle(New Point(290, 345), New Size(100, 20))
            e.Graphics.DrawRectangle(PenFin, Rect8)
            ' Sex is the only field value printed in bold.
            e.Graphics.DrawString(SexoTextBox.Text, New Font("Arial", 9, FontStyle.Bold), Brushes.Black, Rect8, SFullImprimeFontApercu)

            'Raza
            e.Graphics.DrawString("Raza", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 370)
            Rect6 = New Rectangle(New Point(110, 365), New Size(280, 20))
            e.Graphics.DrawRectangle(PenFin, Rect6)
            e.Graphics.DrawString(VariedadTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect6, SfRoutSize)

            'Genotipo
            e.Graphics.DrawString("Genotipo", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 390)
            ' The genotype box runs 650 wide from x = 110 to 760, across both columns. Text that
            ' wraps beyond its 40-unit height is clipped by the layout rectangle.
            Rect1 = New Rectangle(New Point(110, 385), New Size(650, 40))
            e.Graphics.DrawRectangle(PenFin, Rect1)
            e.Graphics.DrawString(PlumajeTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect1, SfRoutSize)

            'Nota 
            e.Graphics.DrawString("Nota:", New Font("Arial", 8, FontStyle.Bold), BrushBlack, 420, 330)
            ' The note box covers y 325 to 385, beside the id, birth date, microchip and breed
            ' rows. Its bottom edge meets the top of the genotype box at 385.
            Rect1 = New Rectangle(New Point(480, 325), New Size(280, 60))
            e.Graphics.DrawRectangle(PenFin, Rect1)
            e.Graphics.DrawString(NotaTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect1, SfRoutSize)

            ' Padres del conejo 
            e.Graphics.DrawString("Padre:", New Font("Arial", 8, FontStyle.Bold), BrushBlack, 110, 450)
            e.Graphics.DrawString("Madre:", New Font("Arial", 8, FontStyle.Bold), BrushBlack, 480, 450)
            ' Identificador Padres del conejo 
            e.Graphics.DrawString("Ide Padre", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 470)
            e.Graphics.DrawString("Ide Madre", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 420, 470)

            Rect2 = New Rectangle(New Point(110, 465), New Size(140, 20))
            Rect3 = New Rectangle(New Point(480, 465), New Size(140, 20))

            e.Graphics.DrawRectangle(PenFin, Rect2)
            e.Graphics.DrawString(FPadreTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect2, SFullImprimeFontApercu)
            e.Graphics.DrawRectangle(PenFin, Rect3)
            e.Graphics.DrawString(FMadreTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect3, SFullImprimeFontApercu)

            ' Año de nacimiento
            e.Graphics.DrawString("F.N.", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 260, 470)
            e.Graphics.DrawString("F.N.", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 630, 470)

            ' The birth-date boxes sit at x = 290 and 660 and are 100 wide. Each therefore ends at
            ' the column's right edge, 390 or 760.
            Rect8 = New Rectangle(New Point(290, 465), New Size(100, 20))
            Rect9 = New Rectangle(New Point(660, 465), New Size(100, 20))

            e.Graphics.DrawRectangle(PenFin, Rect8)
            e.Graphics.DrawString(FPadreAñoTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect8, SFullImprimeFontApercu)
            e.Graphics.DrawRectangle(PenFin, Rect9)
            e.Graphics.DrawString(FMadreAñoTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect9, SFullImprimeFontApercu)

            ' Año micro chip 
            e.Graphics.DrawString("MicroChip", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 490)
            e.Graphics.DrawString("MicroChip", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 420, 490)

            Rect10 = New Rectangle(New Point(110, 485), New Size(140, 20))
            Rect11 = New Rectangle(New Point(480, 485), New Size(140, 20))

            e.Graphics.DrawRectangle(PenFin, Rect10)
            e.Graphics.DrawString(FPadreAnillaTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect10, SFullImprimeFontApercu)

            e.Graphics.DrawRectangle(PenFin, Rect11)
            e.Graphics.DrawString(FMadreAnillaTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect11, SFullImprimeFontApercu)

            ' Raza
            e.Graphics.DrawString("Raza", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 510)
            e.Graphics.DrawString("Raza", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 420, 510)

            ' Rect1 and Rect4 are reused here for the two 280-wide breed boxes.
            Rect1 = New Rectangle(New Point(110, 505), New Size(280, 20))
            Rect4 = New Rectangle(New Point(480, 505), New Size(280, 20))

            e.Graphics.DrawRectangle(PenFin, Rect1)
            e.Graphics.DrawString(FPadreVariedadTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect1, SfRoutSize)

            e.Graphics.DrawRectangle(PenFin, Rect4)
            e.Graphics.DrawString(FMadreVariedadTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect4, SfRoutSize)

            e.Graphics.DrawString("Nota Padre", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 540)
            e.Graphics.DrawString("Nota Madre", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 580)

            ' Nota Padre
            Rect9 = New Rectangle(New Point(110, 525), New Size(650, 40))
            ' The two 40-high note boxes stack from y = 525: the father's covers 525 to 565 and
            ' the mother's 565 to 605. Their labels at 540 and 580 sit about halfway down each
            ' box.
            Rect5 = New Rectangle(New Point(110, 565), New Size(650, 40))

            e.Graphics.DrawRectangle(PenFin, Rect9)
            e.Graphics.DrawString(FPadreOtro500TextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect9, SfRoutSize)

            e.Graphics.DrawRectangle(PenFin, Rect5)
            e.Graphics.DrawString(FMadreOtro500TextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect5, SfRoutSize)

            ' The grandparents block, y 630 to 745, is printed only when CheckBox8 is ticked. It
            ' uses two 50-high boxes per column. The left column's values come from Campo3TextBox
            ' and FCriadorTextBox, the right column's from FMadre2Otro100TextBox and
            ' FPadre2Otro100TextBox.
            If CheckBox8.Checked Then
                ' Padres de los padres 
                ' *********************************************************


                ' Abuelos paternos
                e.Graphics.DrawString("Abuelos paternos", New Font("Arial", 8, FontStyle.Bold), BrushBlack, 110, 630)
                e.Graphics.DrawString("Abuelos maternos", New Font("Arial", 8, FontStyle.Bold), BrushBlack, 480, 630)


                e.Graphics.DrawString("Abuelo", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 650)
                Rect10 = New Rectangle(New Point(110, 645), New Size(280, 50))
                e.Graphics.DrawRectangle(PenFin, Rect10)
                e.Graphics.DrawString(Campo3TextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect10, SfRoutSize)

                e.Graphics.DrawString("Abuela", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 50, 700)
                Rect6 = New Rectangle(New Point(110, 695), New Size(280, 50))
                e.Graphics.DrawRectangle(PenFin, Rect6)
                e.Graphics.DrawString(FCriadorTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect6, SfRoutSize)


                e.Graphics.DrawString("Abuelo", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 420, 650)
                Rect11 = New Rectangle(New Point(480, 645), New Size(280, 50))
                e.Graphics.DrawRectangle(PenFin, Rect11)
                e.Graphics.DrawString(FMadre2Otro100TextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect11, SfRoutSize)


                e.Graphics.DrawString("Abuela", New Font("Arial", 8, FontStyle.Regular), BrushBlack, 420, 700)
                Rect7 = New Rectangle(New Point(480, 695), New Size(280, 50))
                e.Graphics.DrawRectangle(PenFin, Rect7)
                e.Graphics.DrawString(FPadre2Otro100TextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rect7, SfRoutSize)
            End If

            ' Muestra Imágen
            ' ************************************************************************************
            If CheckBox12.Checked Then ' si ha de imprimir imagen


                ' An empty size box is set to 0, which shows as "0" in the toolbar, so the Val
                ' calls below always read a number from it.
                If ToolStripTextBox17.Text.ToString = "" Then
                    ToolStripTextBox17.Text = 0
                End If

                Dim altoIma As Integer ' alto de la imagen
                Dim anchoIma As Integer ' ancho de la imagen
                ' The check is on PictureBox6.Image, but the image measured and drawn is
                ' ImageToPrint.
                If PictureBox6.Image Is Nothing Then
                Else
                    ' Tries whole divisors 1, 2, 3 and so on, and keeps the first whose result
                    ' fits within (180 + extra) by (120 + extra). For example, an 800 x 600 image
                    ' with extra 0 gives 200 x 150 at prop 4, which is too big, then 160 x 120 at
                    ' prop 5, which fits. If nothing fits by prop 100, the prop 100 sizes are
                    ' kept.
                    For prop = 1 To 100 ' Proporcion = tamaño original diviso diferente
                        '  porcentajes = 100/50 = 50%
                        altoIma = ImageToPrint.Height / prop ' la imagen * 50%

                        ' "/" is floating division, and the result is rounded when it is stored in
                        ' the Integer, so the two sides are rounded separately.
                        anchoIma = ImageToPrint.Width / prop
                        If anchoIma <= 180 + Val(ToolStripTextBox17.Text) And altoIma <= 120 + Val(ToolStripTextBox17.Text) Then

                            Exit For
                        End If
                    Next

                    ' The picture's right edge is placed at x = 760, the same right edge as the
                    ' wide boxes, and its top at y = 80, level with the date line.
                    e.Graphics.DrawImage(ImageToPrint, 760 - anchoIma, 80, anchoIma, altoIma)
                End If
            End If
            '**********************************************************************************

        Catch eKK As Exception
            ' The message joins the error description and number with no separator between them.
            ' Err.Clear then resets the Err object.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
            Err.Clear()
        End Try

    End Sub



    Private Sub PajarosDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PajarosDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the selected record's picture at full size in the visorsolo form. Double-clicks are
    ''' ignored when the grid has no rows, when there is no image, or when the box is showing its
    ''' ErrorImage after a failed load.
    ''' </summary>
    Private Sub PictureBox6_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDoubleClick
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        Try
            If PictureBox6.Image Is Nothing OrElse PictureBox6.Image Is PictureBox6.ErrorImage Then

            Else

                ' The viewer gets the same Image object that PictureBox6 shows, not a copy.
                visorsolo.PictureBox1.Image = PictureBox6.Image
                visorsolo.Show()

                visorsolo.BringToFront()

                ' The title shows the image's size in pixels.
                visorsolo.Text = "CuniCria      Imagen Ancho: " & visorsolo.PictureBox1.Image.Width.ToString & "  -  Alto: " & visorsolo.PictureBox1.Image.Height.ToString

            End If
        Catch EKl As Exception
            ' Any failure while opening the viewer is discarded without a message.
            Err.Clear()
        End Try
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Writes "2" into Clientes.Controlclientes before the Clientes form is shown. It then raises
    ''' that form above the other windows.
    ''' </summary>
    Private Sub ToolStripButton23_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton23.Click
        Clientes.Controlclientes.Text = "2"
        Clientes.Show()
        Clientes.BringToFront()
    End Sub


    ''' <summary>
    ''' Opens a maximized print preview of pDoc4. It does nothing but show a message when the grid
    ''' has no rows.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        If PajarosDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para ello . . . CuniCria  " & Today, MsgBoxStyle.Information)
            Exit Sub
        End If


        ' GroupBox10 is hidden if it is visible, so it is never left showing behind the preview.
        If GroupBox10.Visible Then
            GroupBox10.Visible = False
        End If


        ' ImageToPrint is the field the print handlers read for the picture, so it must be set
        ' before ShowDialog starts rendering the pages.
        ImageToPrint = imagimprime.Image

        ppd4.Document = pDoc4

        ppd4.WindowState = FormWindowState.Maximized

        ' A zoom of 1.0 shows the preview page at 100 percent.
        ppd4.PrintPreviewControl.Zoom = 1.0

        ppd4.Icon = Me.Icon

        ppd4.Text = "CuniCria"

        ' Copies is a Short property, hence CShort. ShowDialog is modal, so this method returns
        ' only after the preview window closes.
        pDoc4.PrinterSettings.Copies = CShort(1)
        ppd4.ShowDialog()

    End Sub

End Class
