' Prints a one-page rabbit pedigree and manages the picture that appears on it. The PrintPage
' handler draws a heading and an optional date. It then draws either breeder details read from
' saved application settings or client details typed into the form, followed by a three-generation
' tree of boxes and connector lines, and an optional picture in the top right. The picture comes
' from the ImageToPrint field, which Button1_Click fills from imagimprime just before opening a
' print preview of pDoc5. Click handlers reload the picture boxes from the path in CantoTextBox,
' or from the bound Foto column, and label clicks show or hide GroupBox10.
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the whole page in one pass and never sets HasMorePages, so each print job is a single
    ''' page. Positions are hard-coded in the Graphics object's default page units, so moving one
    ''' box means moving the lines that join it.
    ''' </summary>
    Private Sub pDoc4_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc4.PrintPage
        Try
            ' objeto  de formato  de la cadena
            Dim sf As New StringFormat()
            ' sf anchors text to the top-left of its rectangle and is used for the name, address
            ' and tree boxes; sfc, set up below, centres text in both directions for the narrow
            ' phone and tax-id boxes.
            Dim sfc As New StringFormat()
            Dim sfr As New StringFormat()
            sf.LineAlignment = StringAlignment.Near
            sf.Alignment = StringAlignment.Near
            sfr.LineAlignment = StringAlignment.Far
            sfr.Alignment = StringAlignment.Far
            ' Definimos un Centro
            sfc.LineAlignment = StringAlignment.Center
            sfc.Alignment = StringAlignment.Center
            Dim sfcentro As New StringFormat
            sfcentro.Alignment = StringAlignment.Center
            '  Definimos un Pincel Negro de 0,5 
            Dim pincel As New Pen(Color.Black, 0.5)
            Dim brush As New SolidBrush(Color.Black)
            e.Graphics.DrawString("Pedigrí del conejo", New Font("Arial", 12, FontStyle.Bold), brush, 340, 50)
            'Pagina Principal

            If CheckBox7.Checked = True Then
                ' The named format "Long Date" follows the long date pattern of the current
                ' culture, so the wording changes with the machine's regional settings.
                Dim cadenalarga As String = Format(Today(), "Long Date")
                e.Graphics.DrawString(cadenalarga, New Font("Arial", 8, FontStyle.Regular), brush, 110, 80)
            End If
            If CheckBox9.Checked = True Then

                ' GetSetting reads the per-user stored settings under application "MyApp" and
                ' section "FormSettings". A key that was never saved yields the empty default, so
                ' its box prints as an empty frame.
                Dim numeroavi As String = GetSetting("MyApp", "FormSettings", "avinumerocrix", "")
                Dim nombreavi As String = GetSetting("MyApp", "FormSettings", "avinombrex", "")
                Dim direccionavi As String = GetSetting("MyApp", "FormSettings", "avidireccionx", "")
                Dim localidadavi As String = GetSetting("MyApp", "FormSettings", "avilocalidadx", "")
                Dim provinciaavi As String = GetSetting("MyApp", "FormSettings", "aviprovinciax", "")
                Dim telefonoavi As String = GetSetting("MyApp", "FormSettings", "avitelefonox", "")
                Dim socioavi As String = GetSetting("MyApp", "FormSettings", "avinifx", "")
                ' Captions sit at x=50 and the boxes at x=110, one row every 20 units. Each
                ' caption is drawn one unit below its box's top edge so it lines up with the box
                ' text.
                e.Graphics.DrawString("Criador", New Font("Arial", 8, FontStyle.Bold), brush, 110, 100)
                e.Graphics.DrawString("Nombre:", New Font("Arial", 8, FontStyle.Regular), brush, 50, 121)
                e.Graphics.DrawString("Dirección:", New Font("Arial", 8, FontStyle.Regular), brush, 50, 141)
                e.Graphics.DrawString("Localidad:", New Font("Arial", 8, FontStyle.Regular), brush, 50, 161)
                e.Graphics.DrawString("Provincia:", New Font("Arial", 8, FontStyle.Regular), brush, 50, 181)
                e.Graphics.DrawString("Criador", New Font("Arial", 8, FontStyle.Regular), brush, 50, 201)

                e.Graphics.DrawString("Tfno", New Font("Arial", 8, FontStyle.Regular), brush, 50, 221)
                e.Graphics.DrawString("Nif", New Font("Arial", 8, FontStyle.Regular), brush, 270, 221)

                Dim Rectanglenombre As New Rectangle(New Point(110, 120), New Size(280, 20))
                Dim Rectangledireccion As New Rectangle(New Point(110, 140), New Size(280, 20))
                Dim Rectanglelocalidad As New Rectangle(New Point(110, 160), New Size(280, 20))
                Dim Rectanglecodigopostal As New Rectangle(New Point(110, 180), New Size(280, 20))
                Dim Rectanglecriador As New Rectangle(New Point(110, 200), New Size(280, 20))
                Dim Rectangletelefono As New Rectangle(New Point(110, 220), New Size(90, 20))
                Dim Rectanglesocio As New Rectangle(New Point(300, 220), New Size(90, 20))

                e.Graphics.DrawRectangle(pincel, Rectanglenombre)
                e.Graphics.DrawString(nombreavi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglenombre, sf)
                e.Graphics.DrawRectangle(pincel, Rectangledireccion)
                e.Graphics.DrawString(direccionavi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectangledireccion, sf)
                e.Graphics.DrawRectangle(pincel, Rectanglelocalidad)
                e.Graphics.DrawString(localidadavi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglelocalidad, sf)
                ' The box named for the postcode holds the province value, and the row captioned
                ' Criador holds numeroavi; keep caption, rectangle and value in step when
                ' reordering rows.
                e.Graphics.DrawRectangle(pincel, Rectanglecodigopostal)
                e.Graphics.DrawString(provinciaavi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglecodigopostal, sf)
                e.Graphics.DrawRectangle(pincel, Rectanglecriador)
                e.Graphics.DrawString(numeroavi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglecriador, sf)
                e.Graphics.DrawRectangle(pincel, Rectangletelefono)
                ' Phone and tax id share the row at y=220 in two 90-wide boxes, at x=110 and
                ' x=300, with centred text.
                e.Graphics.DrawString(telefonoavi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectangletelefono, sfc)
                e.Graphics.DrawRectangle(pincel, Rectanglesocio)
                e.Graphics.DrawString(socioavi, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglesocio, sfc)


            End If
            ' The client block is drawn only when CheckBox9 is off. If CheckBox9 and CheckBox10
            ' are both ticked, breeder details win, because both blocks use the same rows. The
            ' client block leaves the y=200 row empty.
            If CheckBox9.Checked = False Then
                If CheckBox10.Checked = True Then
                    e.Graphics.DrawString("Cliente", New Font("Arial", 8, FontStyle.Bold), brush, 50, 100)
                    e.Graphics.DrawString("Nombre:", New Font("Arial", 8, FontStyle.Regular), brush, 50, 121)
                    e.Graphics.DrawString("Domicilio:", New Font("Arial", 8, FontStyle.Regular), brush, 50, 141)
                    e.Graphics.DrawString("Local/C.P.:", New Font("Arial", 8, FontStyle.Regular), brush, 50, 161)
                    e.Graphics.DrawString("Prov/Pais:", New Font("Arial", 8, FontStyle.Regular), brush, 50, 181)

                    e.Graphics.DrawString("Tfno", New Font("Arial", 8, FontStyle.Regular), brush, 50, 221)
                    e.Graphics.DrawString("Nif", New Font("Arial", 8, FontStyle.Regular), brush, 270, 221)
                    Dim Rectanglenombrec As New Rectangle(New Point(110, 120), New Size(280, 20))
                    Dim Rectangledireccionc As New Rectangle(New Point(110, 140), New Size(280, 20))
                    Dim Rectanglelocalidadc As New Rectangle(New Point(110, 160), New Size(280, 20))
                    Dim Rectanglecodigopostalc As New Rectangle(New Point(110, 180), New Size(280, 20))
                    Dim Rectangletelefonoc As New Rectangle(New Point(110, 220), New Size(90, 20))
                    Dim Rectanglesocioc As New Rectangle(New Point(300, 220), New Size(90, 20))

                    e.Graphics.DrawRectangle(pincel, Rectanglenombrec)
                    e.Graphics.DrawString(TextBox31.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglenombrec, sf)
                    e.Graphics.DrawRectangle(pincel, Rectangledireccionc)
                    e.Graphics.DrawString(TextBox32.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectangledireccionc, sf)
                    e.Graphics.DrawRectangle(pincel, Rectanglelocalidadc)
                    e.Graphics.DrawString(TextBox34.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglelocalidadc, sf)
                    e.Graphics.DrawRectangle(pincel, Rectanglecodigopostalc)
                    e.Graphics.DrawString(TextBox35.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglecodigopostalc, sf)
                    e.Graphics.DrawRectangle(pincel, Rectangletelefonoc)
                    e.Graphics.DrawString(TextBox37.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectangletelefonoc, sfc)
                    e.Graphics.DrawRectangle(pincel, Rectanglesocioc)
                    e.Graphics.DrawString(TextBox38.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, Rectanglesocioc, sfc)

                End If

            End If

            ' The subject box sits on the left, with the parents at x=305 and the grandparents at
            ' x=560. Each box is 200 by 50, so its vertical middle is its top plus 25. For
            ' example, the subject at 405 has its middle at 430.
            Dim Rectanglehijo As New Rectangle(New Point(50, 405), New Size(200, 50))
            Dim Rectanglepadre As New Rectangle(New Point(305, 320), New Size(200, 50))
            Dim Rectanglemadre As New Rectangle(New Point(305, 485), New Size(200, 50))
            e.Graphics.DrawRectangle(pincel, Rectanglehijo)
            e.Graphics.DrawString(texhijo.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rectanglehijo, sf)
            e.Graphics.DrawRectangle(pincel, Rectanglepadre)
            e.Graphics.DrawString(Texmpadre.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rectanglepadre, sf)
            e.Graphics.DrawRectangle(pincel, Rectanglemadre)
            e.Graphics.DrawString(Texmadre.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rectanglemadre, sf)

            ' The subject's right edge (50+200=250) runs at y=430 to a spine at x=277. The spine
            ' spans 345 to 510, the middles of the father (320+25) and mother (485+25) boxes, and
            ' each end has a stub into its box at x=305.
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 250, 430, 277, 430)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 277, 345, 277, 510)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 277, 345, 305, 345)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 277, 510, 305, 510)

            ' These boxes are filled from the four text boxes named below, in this order from top
            ' to bottom, whatever their names suggest.
            Dim Rectangleabuelome As New Rectangle(New Point(560, 270), New Size(200, 50))
            Dim Rectangleabuelopadre As New Rectangle(New Point(560, 370), New Size(200, 50))
            Dim Rectangleabuelomad As New Rectangle(New Point(560, 435), New Size(200, 50))
            Dim Rectangleabuelomadr As New Rectangle(New Point(560, 535), New Size(200, 50))

            e.Graphics.DrawRectangle(pincel, Rectangleabuelome)
            e.Graphics.DrawString(Campo3TextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rectangleabuelome, sf)
            e.Graphics.DrawRectangle(pincel, Rectangleabuelopadre)
            e.Graphics.DrawString(FCriadorTextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rectangleabuelopadre, sf)
            e.Graphics.DrawRectangle(pincel, Rectangleabuelomad)
            e.Graphics.DrawString(FMadre2Otro100TextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rectangleabuelomad, sf)
            e.Graphics.DrawRectangle(pincel, Rectangleabuelomadr)
            e.Graphics.DrawString(FPadre2Otro100TextBox.Text, New Font("Arial", 9, FontStyle.Regular), Brushes.Black, Rectangleabuelomadr, sf)

            ' The same bracket repeats one generation out. From the father's right edge
            ' (305+200=505), the spine at x=532 joins the middles 295 (270+25) and 395 (370+25).
            ' The mother's bracket below joins 460 and 560.
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 505, 345, 532, 345)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 532, 295, 532, 395)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 532, 295, 560, 295)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 532, 395, 560, 395)

            e.Graphics.DrawLine(System.Drawing.Pens.Black, 505, 510, 532, 510)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 532, 460, 532, 560)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 532, 460, 560, 460)
            e.Graphics.DrawLine(System.Drawing.Pens.Black, 532, 560, 560, 560)
            If CheckBox12.Checked = True Then

                ' An empty size-offset box is set to "0" so the sums below see a number. Val also
                ' gives 0 for text that does not start with digits.
                If ToolStripTextBox17.Text.ToString = "" Then
                    ToolStripTextBox17.Text = 0 'ponemos un valor cero por defecto
                End If
                ' Whether to draw is decided by the picture box, but the image drawn and measured
                ' is ImageToPrint, which Button1_Click copies from imagimprime.Image.
                If imagimprime.Image IsNot Nothing Then
                    Dim haf As Integer
                    Dim h, w As Integer
                    ' Tries integer divisors 1 to 100 and stops at the first one where the reduced
                    ' size fits within 180+offset wide and 120+offset high. For example, a 900x600
                    ' image with offset 0 fails at 1 to 4 and fits at 5, giving 180x120. If none
                    ' fits, the m=100 size is used. Each quotient is rounded when stored in an
                    ' Integer.
                    For m = 1 To 100

                        'Calculate the ratio
                        h = ImageToPrint.Height / m
                        w = ImageToPrint.Width / m
                        If w <= 180 + Val(ToolStripTextBox17.Text) And h <= 120 + Val(ToolStripTextBox17.Text) Then
                            Exit For
                        End If
                    Next
                    ' Right-aligns the picture so its right edge is always at x=760, with its top
                    ' at y=80, the same height as the date line.
                    haf = 760 - w
                    e.Graphics.DrawImage(ImageToPrint, haf, 80, w, h)
                End If

            End If

        Catch ex As Exception
            ' Any drawing failure shows the error text followed directly by its number. Err.Clear
            ' then resets the Err object, and the handler ends without finishing the page.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error . . . ")
            Err.Clear()
        End Try
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        ' Hides GroupBox10; Label19 shows it again.
        GroupBox10.Visible = False
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        GroupBox10.Visible = True
    End Sub

    Private Sub imagimprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imagimprime.Click
        Try
            ' Reloads the preview from the file path typed in CantoTextBox. An empty path clears
            ' the picture, and load exceptions are swallowed so a bad path leaves the box
            ' unchanged.
            imagimprime.ImageLocation = CantoTextBox.Text
            If CantoTextBox.Text.ToString = "" Then
                imagimprime.Image = Nothing
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        ' Handles CheckBox11 but reads the state of Laágenesdatos. When it is ticked, Image is
        ' bound to the Foto column of PajarosBindingSource with formatting on, so the picture
        ' follows the current record.
        If Laágenesdatos.Checked = True Then
            ' Once reached, this stays in force for the rest of the procedure. Errors from Add are
            ' skipped, such as a second binding to the same property when the box is ticked again.
            On Error Resume Next
            imagimprime.DataBindings.Add(New Binding("IMAGE", PajarosBindingSource, "Foto", True))
        End If

        If Laágenesdatos.Checked = False Then
            ' Unbinding comes first so the current record stops overwriting the picture; then the
            ' file path in CantoTextBox takes over, as in the click handler.
            imagimprime.DataBindings.Clear()
            imagimprime.ImageLocation = CantoTextBox.Text
            If CantoTextBox.Text.ToString = "" Then
                imagimprime.Image = Nothing
            End If
        End If
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Try
            ' Same reload-from-path behaviour as imagimprime_Click, applied to PictureBox6.
            PictureBox6.ImageLocation = CantoTextBox.Text
            If CantoTextBox.Text.ToString = "" Then
                PictureBox6.Image = Nothing
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub imagimprime_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imagimprime.DoubleClick
        ' With no rows in the grid there is no record behind the picture, so nothing opens.
        If PajarosDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        Try


            ' A picture box shows ErrorImage when a load fails, so that image and an empty box are
            ' both kept out of the viewer.
            If imagimprime.Image Is Nothing OrElse imagimprime.Image Is imagimprime.ErrorImage Then
                Exit Sub
            End If

            ' The viewer receives the same Image object as the picture box. Its caption reports
            ' the pixel width and height.
            visorsolo.PictureBox1.Image = imagimprime.Image
            visorsolo.Show()
            visorsolo.BringToFront()
            visorsolo.Text = "CuniCria      Imagen Ancho: " + visorsolo.PictureBox1.Image.Width.ToString + "  -  Alto: " + visorsolo.PictureBox1.Image.Height.ToString

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no records there is nothing to preview, so the user is told and the dialog never
        ' opens.
        If PajarosDataGridView.RowCount = 0 Then
            MsgBox("No hay registros para ello . . . CuniCria  " & Today(), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' GroupBox10 is hidden before previewing.
        If GroupBox10.Visible = True Then
            GroupBox10.Visible = False
        End If

        ' The picture is captured here because page drawing reads ImageToPrint, not the picture
        ' box. A later change to imagimprime does not affect this preview.
        Me.ImageToPrint = Me.imagimprime.Image
        Me.ppd5.Document = Me.pDoc5
        Me.ppd5.WindowState = FormWindowState.Maximized
        ' A zoom of 1 shows the page at 100 percent in the maximised preview window.
        Me.ppd5.PrintPreviewControl.Zoom = 1
        Me.ppd5.Icon = Me.Icon
        Me.ppd5.Text = "CuniCria"
        ' Sets one copy on the document's printer settings for printing started from the preview.
        Me.pDoc5.PrinterSettings.Copies = 1
        ' The paper is turned landscape on the document defaults before the preview opens, so
        ' every page renders in landscape.
        Apaisar(Me.pDoc5)
        ' ShowDialog is modal, so this handler waits until the preview window is closed.
        Me.ppd5.ShowDialog()
    End Sub
End Class
