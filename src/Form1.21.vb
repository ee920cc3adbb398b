' Prints a one-page pedigree chart from the form's current record and handles a few small UI
' events around it. The PrintPage handler draws in a fixed order. It starts with the title, an
' optional date and an optional breeder block read from saved settings. It then draws the child,
' its two parents, four grandparents and a last column of paired boxes, all joined by bracket
' lines. For that last column it moves PajarosBindingSource to each grandparent found in
' PajarosDataGridView and draws whatever Texmpadre and Texmadre hold at that moment, then moves
' the binding back to the child. The other handlers set a removal reason, open the calendar form
' beside the pointer and show the Bajas form.
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Printing
Imports AxMSComCtl2
Imports System.Management
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every position is a fixed number in the printer Graphics' default units, so the layout does
    ''' not follow paper size or margins. e.HasMorePages is never set, so the document always ends
    ''' after this one page.
    ''' </summary>
    Private Sub pDoc5_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc5.PrintPage
        Dim tehembra As String
        Dim tehhembra As String
        Dim tehembracampo3 As String
        Dim tehembramadre As String
        Dim tehembrapadre As String
        Dim rectanglevre As Rectangle
        Dim rectanglenefp As Rectangle
        Dim rectanglenefm As Rectangle
        Dim rect3 As Rectangle
        Dim rectangulomadre As Rectangle
        Dim rectangulopadre As Rectangle
        ' These fonts, the pen and the brush are created per page and released in Finally. The
        ' stock Brushes.Black and Pens.Black used further down are shared system objects and are
        ' not disposed here.
        Dim fuente8 As New Font("Arial", 8, FontStyle.Regular)
        Dim fuente8n As New Font("Arial", 8, FontStyle.Bold)
        Dim fuente9 As New Font("Arial", 9, FontStyle.Regular)
        Dim fuente10 As New Font("Arial", 10, FontStyle.Regular)
        Dim fuente12n As New Font("Arial", 12, FontStyle.Bold)
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 0.5)
        Dim sbrush As New SolidBrush(Drawing.Color.Black)
        Try

            Dim porcentaje As Integer
            Dim alturaescalada As Integer
            Dim anchuraescalada As Integer

            ' fstr puts text at the top-left of its box and is used for every name box. fstr3
            ' centres text both ways and is used only for the small phone and NIF boxes.
            Dim fstr As New StringFormat                          ' Create a StringFormat object with the each line of text
            Dim fstr2 As New StringFormat                          ' Create a StringFormat object with the each line of text
            Dim fstr3 As New StringFormat                         ' Create a StringFormat object with the each line of text
            fstr.LineAlignment = StringAlignment.Near             ' Change the text's alignment
            fstr.Alignment = StringAlignment.Near                 ' Change the text's alignment
            fstr2.LineAlignment = StringAlignment.Far             ' Change the text's alignment
            fstr2.Alignment = StringAlignment.Far                 ' Change the text's alignment
            fstr3.LineAlignment = StringAlignment.Center          ' Change the text's alignment
            fstr3.Alignment = StringAlignment.Center              ' Change the text's alignment

            Dim fstr4 As New StringFormat

            fstr4.Alignment = StringAlignment.Center              ' Change the text's alignment


            e.Graphics.DrawString("Pedigí del conejo 5º", fuente12n, sbrush, 340, 50)


            If CheckBox7.Checked = True Then 'mostrar fecha

                ' "Long Date" follows the current culture's long date pattern, so the printed
                ' wording depends on the machine's regional settings.
                Dim CurrentDate As String = Format(Today, "Long Date")
                e.Graphics.DrawString(CurrentDate, fuente8, sbrush, 110, 80)



            End If




            If CheckBox9.Checked = True Then 'mostrar criador

                ' GetSetting reads per-user VB program settings under the "MyApp" / "FormSettings"
                ' section. A missing key yields the default "", so an unset field prints as an
                ' empty box instead of failing.
                Dim numerocri As String = GetSetting("MyApp", "FormSettings", "avinumerocrix", "")
                Dim nombrecri As String = GetSetting("MyApp", "FormSettings", "avinombrex", "")
                Dim direccioncri As String = GetSetting("MyApp", "FormSettings", "avidireccionx", "")
                Dim localidadcri As String = GetSetting("MyApp", "FormSettings", "avilocalidadx", "")
                Dim provinciacri As String = GetSetting("MyApp", "FormSettings", "aviprovinciax", "")
                Dim telefonoc As String = GetSetting("MyApp", "FormSettings", "avitelefonox", "")
                Dim nifc As String = GetSetting("MyApp", "FormSettings", "avinifx", "")


                e.Graphics.DrawString("Criador", fuente8n, sbrush, 110, 100)
                e.Graphics.DrawString("Nombre:", fuente8, sbrush, 50, 121)
                e.Graphics.DrawString("Dirección:", fuente8, sbrush, 50, 141)
                e.Graphics.DrawString("Localidad:", fuente8, sbrush, 50, 161)
                e.Graphics.DrawString("Provincia:", fuente8, sbrush, 50, 181)
                e.Graphics.DrawString("Criador", fuente8, sbrush, 50, 201)
                e.Graphics.DrawString("Tfno", fuente8, sbrush, 50, 221)
                e.Graphics.DrawString("Nif", fuente8, sbrush, 270, 221)

                ' The five wide boxes are 280 by 20 and start at y=120, 20 units apart, so each
                ' one touches the next and forms a continuous table. Each label sits at x=50, one
                ' unit below the top of its box.
                Dim pointrn As New Point(110, 120)
                Dim sizern1 As New Size(280, 20)
                rectanglevre = New Rectangle(pointrn, sizern1)

                Dim pointrn2 As New Point(110, 140)
                Dim sizern2 As New Size(280, 20)
                Dim rectanglevre2 As Rectangle = New Rectangle(pointrn2, sizern2)

                Dim pointrn3 As New Point(110, 160)
                Dim sizern3 As New Size(280, 20)
                Dim rectanglevre3 As Rectangle = New Rectangle(pointrn3, sizern3)

                Dim pointrn4 As New Point(110, 180)
                Dim sizern4 As New Size(280, 20)
                Dim rectanglevre4 As Rectangle = New Rectangle(pointrn4, sizern4)

                Dim pointrn5 As New Point(110, 200)
                Dim sizern5 As New Size(280, 20)
                Dim rectanglevre5 As Rectangle = New Rectangle(pointrn5, sizern5)

                ' The phone box runs from x=110 to 200 and the NIF box from 300 to 390, so the NIF
                ' box ends on the same right edge as the wide boxes (110 + 280).
                Dim pointrn6 As New Point(110, 220)
                Dim sizern6 As New Size(90, 20)
                rectanglenefp = New Rectangle(pointrn6, sizern6)


                Dim pointrn8 As New Point(300, 220)
                Dim sizern8 As New Size(90, 20)
                rectanglenefm = New Rectangle(pointrn8, sizern8)



                ' Each field first draws its outline and then its text inside the same rectangle.
                ' Text that is too long wraps within the 20-unit height and is clipped there.
                e.Graphics.DrawRectangle(myPen, rectanglevre) : e.Graphics.DrawString(nombrecri, fuente10, Brushes.Black, rectanglevre, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglevre2) : e.Graphics.DrawString(direccioncri, fuente10, Brushes.Black, rectanglevre2, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglevre3) : e.Graphics.DrawString(localidadcri, fuente10, Brushes.Black, rectanglevre3, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglevre4) : e.Graphics.DrawString(provinciacri, fuente10, Brushes.Black, rectanglevre4, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglevre5) : e.Graphics.DrawString(numerocri, fuente10, Brushes.Black, rectanglevre5, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglenefp) : e.Graphics.DrawString(telefonoc, fuente10, Brushes.Black, rectanglenefp, fstr3)
                e.Graphics.DrawRectangle(myPen, rectanglenefm) : e.Graphics.DrawString(nifc, fuente10, Brushes.Black, rectanglenefm, fstr3)


            End If
            'mostrar cliente
            If CheckBox10.Checked = False AndAlso CheckBox10.Checked = True Then

                e.Graphics.DrawString("Cliente", fuente8n, sbrush, 50, 100)
                e.Graphics.DrawString("Nombre:", fuente8, sbrush, 50, 121)
                e.Graphics.DrawString("Dirección:", fuente8, sbrush, 50, 141)
                e.Graphics.DrawString("Municipio:", fuente8, sbrush, 50, 161)
                e.Graphics.DrawString("Localidad:", fuente8, sbrush, 50, 181)
                e.Graphics.DrawString("Criadero", fuente8, sbrush, 50, 201)
                e.Graphics.DrawString("Tfno", fuente8, sbrush, 50, 221)
                e.Graphics.DrawString("Nif", fuente8, sbrush, 270, 221)


                Dim pointrn As New Point(110, 120)
                Dim sizern1 As New Size(280, 20)
                rectanglevre = New Rectangle(pointrn, sizern1)

                Dim pointrn2 As New Point(110, 140)
                Dim sizern2 As New Size(280, 20)
                Dim rectanglevre2 As Rectangle = New Rectangle(pointrn2, sizern2)

                Dim pointrn3 As New Point(110, 160)
                Dim sizern3 As New Size(280, 20)
                Dim rectanglevre3 As Rectangle = New Rectangle(pointrn3, sizern3)

                Dim pointrn4 As New Point(110, 180)
                Dim sizern4 As New Size(280, 20)
                Dim rectanglevre4 As Rectangle = New Rectangle(pointrn4, sizern4)

                Dim pointrn5 As New Point(110, 200)
                Dim sizern5 As New Size(280, 20)
                Dim rectanglevre5 As Rectangle = New Rectangle(pointrn5, sizern5)

                Dim pointrn6 As New Point(110, 220)
                Dim sizern6 As New Size(90, 20)
                rectanglenefp = New Rectangle(pointrn6, sizern6)

                Dim pointrn8 As New Point(300, 220)
                Dim sizern8 As New Size(90, 20)
                rectanglenefm = New Rectangle(pointrn8, sizern8)



                e.Graphics.DrawRectangle(myPen, rectanglevre) : e.Graphics.DrawString(TextBox31.Text, fuente10, Brushes.Black, rectanglevre, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglevre2) : e.Graphics.DrawString(TextBox32.Text, fuente10, Brushes.Black, rectanglevre2, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglevre3) : e.Graphics.DrawString(TextBox34.Text, fuente10, Brushes.Black, rectanglevre3, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglevre4) : e.Graphics.DrawString(TextBox35.Text, fuente10, Brushes.Black, rectanglevre4, fstr)
                e.Graphics.DrawRectangle(myPen, rectanglevre5)
                e.Graphics.DrawRectangle(myPen, rectanglenefp) : e.Graphics.DrawString(TextBox37.Text, fuente10, Brushes.Black, rectanglenefp, fstr3)
                e.Graphics.DrawRectangle(myPen, rectanglenefm) : e.Graphics.DrawString(TextBox38.Text, fuente10, Brushes.Black, rectanglenefm, fstr3)
            End If




            'en primer lugar pintamos el hijo
            Dim pointrn1 As New Point(50, 445)
            ' The child box is 200 by 50 at y=445, so its vertical centre is 470, where the
            ' bracket to the parents starts. rectangulopadre holds the child box here and is then
            ' reassigned for the father.
            Dim sizernhijo As New Size(200, 50)
            rectangulopadre = New Rectangle(pointrn1, sizernhijo)
            e.Graphics.DrawRectangle(myPen, rectangulopadre)
            e.Graphics.DrawString(texhijo.Text, fuente9, Brushes.Black, rectangulopadre, fstr)

            'en segundo lugar pintamos el padre
            Dim pointrnpadre As New Point(305, 310)                               'punto 1
            Dim sizern As New Size(200, 50)                         'punto 2
            rectangulopadre = New Rectangle(pointrnpadre, sizern)
            e.Graphics.DrawRectangle(myPen, rectangulopadre)
            ' The father and mother boxes take Texmpadre and Texmadre before any binding move
            ' below, so they show the parents of the record that is current when printing starts.
            e.Graphics.DrawString(Texmpadre.Text, fuente9, System.Drawing.Brushes.Black, rectangulopadre, fstr)

            'en tercer lugar pintamos la madre
            Dim pointrnmadre As New Point(305, 550)                               'punto 1
            Dim sizernmadre As New Size(200, 50)                         'punto 2
            rectangulomadre = New Rectangle(pointrnmadre, sizernmadre)
            e.Graphics.DrawRectangle(myPen, rectangulomadre)
            e.Graphics.DrawString(Texmadre.Text, fuente9, System.Drawing.Brushes.Black, rectangulomadre, fstr)



            'FIN HIJO , MADRE , PADRE


            'PEDIGRI

            'hijo con primer padre

            e.Graphics.DrawLine(Pens.Black, 250, 470, 277, 470)
            ' The bracket runs from the child's right edge (x=250) at y=470 to x=277. A vertical
            ' line from 335 to 575 then joins the centres of the father box (310 + 25) and the
            ' mother box (550 + 25), with short arms into each box at x=305.
            e.Graphics.DrawLine(Pens.Black, 277, 335, 277, 575)
            e.Graphics.DrawLine(Pens.Black, 277, 335, 305, 335)
            e.Graphics.DrawLine(Pens.Black, 277, 575, 305, 575)

            'padre1 con padre del padre

            Dim pointrnab1 As New Point(560, 250)
            Dim sizernab1 As New Size(200, 50)
            ' The grandparent column sits at x=560 with tops at 250, 370, 490 and 610, 120 apart.
            ' Their centres (275, 395, 515, 635) are the y values the connector lines aim at.
            rect3 = New Rectangle(pointrnab1, sizernab1)
            e.Graphics.DrawRectangle(myPen, rect3)
            e.Graphics.DrawString(Campo3TextBox.Text, fuente9, Brushes.Black, rect3, fstr)

            Dim pointrnab2 As New Point(560, 370)
            Dim sizernab2 As New Size(200, 50)
            Dim rect4 As Rectangle = New Rectangle(pointrnab2, sizernab2)
            e.Graphics.DrawRectangle(myPen, rect4)
            e.Graphics.DrawString(FCriadorTextBox.Text, fuente9, Brushes.Black, rect4, fstr)


            Dim pointrnab3 As New Point(560, 490)
            Dim sizernab3 As New Size(200, 50)
            Dim rect6 As Rectangle = New Rectangle(pointrnab3, sizernab3)
            e.Graphics.DrawRectangle(myPen, rect6)
            e.Graphics.DrawString(FMadre2Otro100TextBox.Text, fuente9, Brushes.Black, rect6, fstr)


            Dim pointrn7 As New Point(560, 610)
            Dim sizern7 As New Size(200, 50)
            Dim rect7 As Rectangle = New Rectangle(pointrn7, sizern7)
            e.Graphics.DrawRectangle(myPen, rect7)
            e.Graphics.DrawString(FPadre2Otro100TextBox.Text, fuente9, Brushes.Black, rect7, fstr)


            ' The father's right edge (305 + 200) at his centre y=335 leads to a spine at x=532
            ' spanning 275–395, the centres of the first two grandparent boxes. The mother's
            ' bracket below does the same for 515–635.
            e.Graphics.DrawLine(Pens.Black, 505, 335, 532, 335)
            e.Graphics.DrawLine(Pens.Black, 532, 275, 532, 395)
            e.Graphics.DrawLine(Pens.Black, 532, 275, 560, 275)
            e.Graphics.DrawLine(Pens.Black, 532, 395, 560, 395)


            'madre con primera madre
            e.Graphics.DrawLine(Pens.Black, 505, 575, 532, 575)
            e.Graphics.DrawLine(Pens.Black, 532, 515, 532, 635)
            e.Graphics.DrawLine(Pens.Black, 532, 515, 560, 515)
            e.Graphics.DrawLine(Pens.Black, 532, 635, 560, 635)

            Dim myString(), hijo, tehembrahijo As String

            ' Only the first line of each text box is taken as the name. Split always returns at
            ' least one element, even for an empty string, so myString(0) exists for a blank box.
            myString = Split(texhijo.Text, vbNewLine)

            hijo = (myString(0)) 'nombre del hijo

            myString = Split(Campo3TextBox.Text, vbNewLine)

            ' The four names follow the grandparent boxes from top to bottom: Campo3TextBox,
            ' FCriadorTextBox, FMadre2Otro100TextBox, then FPadre2Otro100TextBox. The variable
            ' names do not reflect that order.
            tehembra = (myString(0)) 'nombre del padre del padre

            myString = Split(FCriadorTextBox.Text, vbNewLine)

            tehhembra = (myString(0)) 'nombre de la madre

            myString = Split(FMadre2Otro100TextBox.Text, vbNewLine)

            tehembracampo3 = (myString(0)) 'nombre de la madre

            myString = Split(FPadre2Otro100TextBox.Text, vbNewLine)

            tehembramadre = (myString(0)) 'nombre de la madre

            Texmpadre.Text = ""

            'cuarto revelador

            Dim pointrn1padre As New Point(814, 220)
            Dim sizern1padre As New Size(200, 50)
            Dim rect1padre As Rectangle = New Rectangle(pointrn1padre, sizern1padre)
            e.Graphics.DrawRectangle(myPen, rect1padre)

            Dim pointrn1madre As New Point(814, 280)
            Dim sizern1madre As New Size(200, 50)
            Dim rect1madre As Rectangle = New Rectangle(pointrn1madre, sizern1madre)
            e.Graphics.DrawRectangle(myPen, rect1madre)
            ' The grid scan compares the third cell of each row with the name and stops at the
            ' first match. Only on a match is the binding moved with Find on "Pajaro" and
            ' Texmpadre/Texmadre drawn into the pair. With a blank name or no match, the pair
            ' stays as empty outlines.
            If tehembra.ToString <> "" Then
                For Each row As DataGridViewRow In PajarosDataGridView.Rows
                    'Comprobar los pájaros que coinciden
                    If row.Cells(2).Value.ToString = tehembra Then
                        PajarosBindingSource.Position = PajarosBindingSource.Find("Pajaro", tehembra)
                        e.Graphics.DrawString(Texmpadre.Text, fuente9, Brushes.Black, rect1padre, fstr)
                        e.Graphics.DrawString(Texmadre.Text, fuente9, Brushes.Black, rect1madre, fstr)
                        Exit For
                    End If
                Next
            End If

            'quinto revelador

            Dim pointrn2padre As New Point(814, 340)
            Dim sizern2padre As New Size(200, 50)
            Dim rect2padre As Rectangle = New Rectangle(pointrn2padre, sizern2padre)
            e.Graphics.DrawRectangle(myPen, rect2padre)

            Dim pointrn2madre As New Point(814, 400)
            Dim sizern2madre As New Size(200, 50)
            Dim rect2madre As Rectangle = New Rectangle(pointrn2madre, sizern2madre)
            e.Graphics.DrawRectangle(myPen, rect2madre)

            'comprobar en el data grid y buscar los datos .

            If tehhembra.ToString <> "" Then
                For Each row As DataGridViewRow In PajarosDataGridView.Rows
                    'Comprobar los pájaros que coinciden
                    If row.Cells(2).Value.ToString = tehhembra Then
                        PajarosBindingSource.Position = PajarosBindingSource.Find("Pajaro", tehhembra)
                        e.Graphics.DrawString(Texmpadre.Text, fuente9, System.Drawing.Brushes.Black, rect2padre, fstr)
                        e.Graphics.DrawString(Texmadre.Text, fuente9, Brushes.Black, rect2madre, fstr)
                        Exit For
                    End If
                Next
            End If

            'sexto revelador

            Dim pointrn3padre As New Point(814, 460)
            Dim sizern3padre As New Size(200, 50)
            Dim rect3padre As Rectangle = New Rectangle(pointrn3padre, sizern3padre)
            e.Graphics.DrawRectangle(myPen, rect3padre)

            Dim pointrn3madre As New Point(814, 520)
            Dim sizern3madre As New Size(200, 50)
            Dim rect3madre As Rectangle = New Rectangle(pointrn3madre, sizern3madre)
            e.Graphics.DrawRectangle(myPen, rect3madre)
            'buscar hembra campo 5

            If tehembracampo3.ToString <> "" Then
                For Each row As DataGridViewRow In PajarosDataGridView.Rows
                    'Comprobar los pájaros que coinciden
                    If row.Cells(2).Value.ToString = tehembracampo3 Then
                        PajarosBindingSource.Position = PajarosBindingSource.Find("Pajaro", tehembracampo3)
                        e.Graphics.DrawString(Texmpadre.Text, fuente9, System.Drawing.Brushes.Black, rect3padre, fstr)
                        e.Graphics.DrawString(Texmadre.Text, fuente9, Brushes.Black, rect3madre, fstr)
                        Exit For
                    End If
                Next
            End If


            'septimo revelador

            Dim pointrn4padre As New Point(814, 580)
            Dim sizern4padre As New Size(200, 50)
            Dim rect4padre As Rectangle = New Rectangle(pointrn4padre, sizern4padre)
            e.Graphics.DrawRectangle(myPen, rect4padre)

            Dim pointrn4madre As New Point(814, 640)
            Dim sizern4madre As New Size(200, 50)
            Dim rect4madre As Rectangle = New Rectangle(pointrn4madre, sizern4madre)
            e.Graphics.DrawRectangle(myPen, rect4madre)

            ' Same lookup for the fourth grandparent box, filling the pair whose tops are 580 and
            ' 640.
            If tehembramadre.ToString <> "" Then
                For Each row As DataGridViewRow In PajarosDataGridView.Rows
                    'Comprobar los pájaros que coinciden
                    If row.Cells(2).Value.ToString = tehembramadre Then
                        PajarosBindingSource.Position = PajarosBindingSource.Find("Pajaro", tehembramadre)
                        e.Graphics.DrawString(Texmpadre.Text, fuente9, System.Drawing.Brushes.Black, rect4padre, fstr)
                        e.Graphics.DrawString(Texmadre.Text, fuente9, Brushes.Black, rect4madre, fstr)
                        Exit For
                    End If
                Next
            End If

            'FIN HIJO, PADRE Y MADRE

            'volvemos a buscar el hijo
            myString = Split(texhijo.Text, vbNewLine)


            ' This returns the binding to the child after the grandparent lookups have moved it.
            ' The test uses a fresh split of texhijo, but the name passed to Find is the hijo
            ' value taken earlier.
            If myString(0).ToString <> "" Then
                'Situar la clase de pájaro en la fila que coincida con la búsqueda.
                PajarosBindingSource.Position = PajarosBindingSource.Find("Pajaro", hijo)
            End If

            'DIBUJADO DE PEDIGRI

            e.Graphics.DrawLine(Pens.Black, 759, 275, 786, 275)
            e.Graphics.DrawLine(Pens.Black, 759, 395, 786, 395)
            e.Graphics.DrawLine(Pens.Black, 759, 515, 786, 515)
            e.Graphics.DrawLine(Pens.Black, 759, 635, 786, 635)

            e.Graphics.DrawLine(Pens.Black, 786, 245, 814, 245)
            e.Graphics.DrawLine(Pens.Black, 786, 305, 814, 305)
            e.Graphics.DrawLine(Pens.Black, 786, 245, 786, 305)

            e.Graphics.DrawLine(Pens.Black, 786, 365, 814, 365)
            e.Graphics.DrawLine(Pens.Black, 786, 425, 814, 425)
            e.Graphics.DrawLine(Pens.Black, 786, 365, 786, 425)

            e.Graphics.DrawLine(Pens.Black, 786, 485, 814, 485)
            e.Graphics.DrawLine(Pens.Black, 786, 545, 814, 545)
            e.Graphics.DrawLine(Pens.Black, 786, 485, 786, 545)

            e.Graphics.DrawLine(Pens.Black, 786, 605, 814, 605)
            e.Graphics.DrawLine(Pens.Black, 786, 665, 814, 665)
            e.Graphics.DrawLine(Pens.Black, 786, 605, 786, 665)

            ' The visibility check looks at imagimprime, but the picture that is scaled and drawn
            ' is ImageToPrint.
            If CheckBox11.Checked AndAlso imagimprime.Image IsNot Nothing Then

                ' porcentaje is a whole-number divisor tried from 1 upward until the image fits
                ' within 180 by 120, with the search stopping at 100 even if it still does not
                ' fit. For a 900x600 image, divisors 1–4 give widths 900, 450, 300 and 225, all
                ' over 180. Divisor 5 gives 180x120, which fits. Each quotient is rounded to
                ' Integer on assignment.
                porcentaje = 1

                Do

                    alturaescalada = ImageToPrint.Height / porcentaje
                    anchuraescalada = ImageToPrint.Width / porcentaje

                    If anchuraescalada <= 180 And alturaescalada <= 120 Then

                        Exit Do

                    End If

                    If porcentaje >= 100 Then

                        Exit Do

                    End If

                    porcentaje = porcentaje + 1

                Loop

                Dim x As Integer

                ' Subtracting the scaled width from 760 right-aligns the picture on the
                ' grandparent column's right edge (560 + 200). A 180-wide image therefore starts
                ' at x=580, with its top at y=80.
                x = 760 - anchuraescalada

                e.Graphics.DrawImage(ImageToPrint, x, 80, anchuraescalada, alturaescalada)

            End If

        Catch ex As Exception
            ' Any exception stops the drawing at that point. The handler still returns normally,
            ' so the page prints with whatever was drawn before the error. The message joins the
            ' error description and its number.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
            Err.Clear()
        Finally
            ' This runs on success and on error alike, releasing the objects created at the top of
            ' the handler.
            fuente8.Dispose()
            fuente8n.Dispose()
            fuente9.Dispose()
            fuente10.Dispose()
            fuente12n.Dispose()
            myPen.Dispose()
            sbrush.Dispose()
        End Try

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub ToolStripButton23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton23.MouseMove
        ' This sets the cursor of the whole form, not of the button. Nothing in these handlers
        ' sets it back.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub MueteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MueteToolStripMenuItem.Click
        ' Each of the three menu items writes one fixed reason into TextBox42: this one "Muerte",
        ' the next two "Donación" and "Adopción".
        TextBox42.Text = "Muerte"
    End Sub

    Private Sub DanaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DanaciónToolStripMenuItem.Click
        TextBox42.Text = "Donación"
    End Sub

    Private Sub AdopciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdopciónToolStripMenuItem.Click
        TextBox42.Text = "Adopción"
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged

    End Sub

    Private Sub TextBox41_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox41.MouseDoubleClick
        Try
            ' With no rows in the grid there is no record to date, so the calendar is not opened.
            If PajarosDataGridView.RowCount = 0 Then

                Exit Sub

            End If

            ' A blank box opens the calendar on today. Otherwise the calendar starts on the box's
            ' current date.
            If TextBox41.Text.ToString = "" Then

                Calendario.AxMonthView1.Value = Today

            Else

                ' CDate parses with the current culture. Text it cannot read throws, and the Catch
                ' below swallows the error, so the calendar simply does not appear.
                Calendario.AxMonthView1.Value = CDate(TextBox41.Text)

            End If

            ' MousePosition is in screen coordinates. The calendar's top is set level with the
            ' pointer and its right edge at the pointer, so it opens to the left of the click.
            Calendario.Top = MousePosition.Y

            Calendario.Left = MousePosition.X - Calendario.Width

            Calendario.Show()
            Calendario.BringToFront()

            Calendario.controlfechacalendario.Text = "8"

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub Button17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Bajas is the project's default form instance, so repeated clicks reuse the same window,
        ' and BringToFront raises it if it is already open.
        Bajas.Show()
        Bajas.BringToFront()
    End Sub
End Class
