' Builds and prints a one-page record sheet for the animal selected in PajarosDataGridView, taking
' every value straight from the form's controls. Button29_Click copies the two picture-box images
' into ImageToPrint and ImageToPrint2, points the preview dialog ppd at pDoc and opens it.
' pDoc_PrintPage then reads the current state of the checkboxes, radio buttons and text boxes each
' time the preview or the printer asks for the page. RadioButton12 chooses a layout that includes
' both parents, and RadioButton11 chooses one with only the animal itself. Checkboxes switch the
' title, the breeder details, a dashed cut line and the scaled photo on or off, and the remaining
' menu handlers forward to toolbar handlers or open the Windows printers folder.
Imports System.ComponentModel
Imports System.Drawing.Image
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Draws the whole sheet at fixed page coordinates on a single page; HasMorePages is never set,
    ''' so it keeps its default of False and printing stops after this page. Every label sits at
    ''' x=50 or x=420, and its box starts 60 units to the right, 5 units above the text baseline.
    ''' </summary>
    Private Sub pDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc.PrintPage
        Try

            ' The box outlines take Label55's background colour and most text takes Label56's, so
            ' changing those labels' colours recolours the printout.
            Dim pn As New Pen(Label55.BackColor)
            Dim br As New SolidBrush(Label56.BackColor)
            ' The dashed pen is only used for the cut line drawn when CheckBox6 is checked.
            Dim dpn As New Pen(Label55.BackColor, 1)
            dpn.DashStyle = Drawing2D.DashStyle.Dash
            Dim sf As New StringFormat
            Dim guardar As New StringFormat
            Dim rectstring As New StringFormat
            ' sf (top-left alignment) is the format passed when parent notes are drawn inside
            ' their rectangles, so wrapped text starts at the box's top-left corner.
            sf.LineAlignment = StringAlignment.Near
            sf.Alignment = StringAlignment.Near
            guardar.LineAlignment = StringAlignment.Far
            guardar.Alignment = StringAlignment.Far
            rectstring.LineAlignment = StringAlignment.Center
            rectstring.Alignment = StringAlignment.Center

            ' The 12-point bold title from TextBox33 is printed only when CheckBox4 is checked.
            If CheckBox4.Checked = True Then
                e.Graphics.DrawString(TextBox33.Text, New Font("Arial", 12, FontStyle.Bold), br, 340, 50)
            End If

            If CheckBox1.Checked = True Then
                e.Graphics.DrawString(Label33.Text, New Font("Arial", 8, FontStyle.Bold), br, 50, 80)
            End If
            ' Breeder block: five rows 20 units apart starting at y=115, each box 280 wide and 20
            ' high, running from x=110 to x=390.
            e.Graphics.DrawString("DATOS DEL CRIADOR", New Font("Arial", 8, FontStyle.Bold), br, 50, 100)
            e.Graphics.DrawString("NºCriador:", New Font("Arial", 8, FontStyle.Regular), br, 50, 120)
            e.Graphics.DrawRectangle(pn, New Rectangle(110, 115, 280, 20))
            e.Graphics.DrawString("Nombre:", New Font("Arial", 8, FontStyle.Regular), br, 50, 140)
            e.Graphics.DrawRectangle(pn, New Rectangle(110, 135, 280, 20))
            e.Graphics.DrawString("Dirección:", New Font("Arial", 8, FontStyle.Regular), br, 50, 160)
            e.Graphics.DrawRectangle(pn, New Rectangle(110, 155, 280, 20))
            e.Graphics.DrawString("Localidad:", New Font("Arial", 8, FontStyle.Regular), br, 50, 180)
            e.Graphics.DrawRectangle(pn, New Rectangle(110, 175, 280, 20))
            e.Graphics.DrawString("Tfno/Fax:", New Font("Arial", 8, FontStyle.Regular), br, 50, 200)
            e.Graphics.DrawRectangle(pn, New Rectangle(110, 195, 140, 20))
            ' The phone/fax row is split into two 140-wide boxes that together span the same 280
            ' width as the rows above.
            e.Graphics.DrawRectangle(pn, New Rectangle(250, 195, 140, 20))

            ' The empty boxes are always drawn; their contents are filled in only when CheckBox3
            ' is checked.
            If CheckBox3.Checked = True Then
                e.Graphics.DrawString(TextBox22.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 120)
                e.Graphics.DrawString(TextBox13.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 140)
                ' Address and locality are built by joining several text boxes with " - ", so
                ' empty parts still leave their separators.
                e.Graphics.DrawString(TextBox14.Text + " - " + TextBox15.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 160)
                e.Graphics.DrawString(TextBox16.Text + " - " + TextBox18.Text + " - " + TextBox17.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 180)
                e.Graphics.DrawString(TextBox20.Text, New Font("Arial", 8, FontStyle.Regular), br, 120, 200)
                e.Graphics.DrawString(TextBox21.Text, New Font("Arial", 8, FontStyle.Regular), br, 260, 200)
            End If

            ' Layout with parents: a father column from x=50 to 390 and a mother column from x=420
            ' to 760 fill y=240 to 395, and the animal block follows at y=415. If neither radio
            ' button is checked, only the breeder block is printed.
            If RadioButton12.Checked = True Then

                e.Graphics.DrawString("Padre:", New Font("Arial", 8, FontStyle.Bold), br, 110, 240)
                e.Graphics.DrawString("Madre:", New Font("Arial", 8, FontStyle.Bold), br, 480, 240)

                e.Graphics.DrawString("Nº Padre", New Font("Arial", 8, FontStyle.Regular), br, 50, 260)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 255, 280, 20))
                e.Graphics.DrawString(FPadreTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 260)

                e.Graphics.DrawString("F.N.", New Font("Arial", 8, FontStyle.Regular), br, 260, 280)
                e.Graphics.DrawRectangle(pn, New Rectangle(290, 275, 100, 20))
                e.Graphics.DrawString(FPadreAñoTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 310, 280)


                e.Graphics.DrawString("Nº Madre", New Font("Arial", 8, FontStyle.Regular), br, 420, 260)
                e.Graphics.DrawRectangle(pn, New Rectangle(480, 255, 280, 20))
                e.Graphics.DrawString(FMadreTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 485, 260)

                e.Graphics.DrawString("F.N.", New Font("Arial", 8, FontStyle.Regular), br, 630, 280)
                e.Graphics.DrawRectangle(pn, New Rectangle(660, 275, 100, 20))
                e.Graphics.DrawString(FMadreAñoTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 680, 280)

                e.Graphics.DrawString("MicroChip", New Font("Arial", 8, FontStyle.Regular), br, 50, 280)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 275, 140, 20))
                e.Graphics.DrawString(FPadreAnillaTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 280)
                e.Graphics.DrawString("MicroChip", New Font("Arial", 8, FontStyle.Regular), br, 420, 280)
                e.Graphics.DrawRectangle(pn, New Rectangle(480, 275, 140, 20))
                e.Graphics.DrawString(FMadreAnillaTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 485, 280)

                e.Graphics.DrawString("Raza", New Font("Arial", 8, FontStyle.Regular), br, 50, 300)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 295, 280, 20))
                e.Graphics.DrawString(FPadreVariedadTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 300)
                e.Graphics.DrawString("Raza", New Font("Arial", 8, FontStyle.Regular), br, 420, 300)
                e.Graphics.DrawRectangle(pn, New Rectangle(480, 295, 280, 20))
                e.Graphics.DrawString(FMadreVariedadTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 485, 300)

                e.Graphics.DrawString("Nota Padre", New Font("Arial", 8, FontStyle.Regular), br, 50, 350)
                ' Each parent's note gets a 280x80 box. Passing a rectangle to DrawString makes
                ' the text wrap inside it and clips whatever overflows; this text uses
                ' Brushes.Black rather than br.
                Dim rectangleToDraw As Rectangle = New Rectangle(New Point(110, 315), New Size(280, 80))
                e.Graphics.DrawRectangle(pn, rectangleToDraw)
                e.Graphics.DrawString(FPadreOtro500TextBox.Text, New Font("Arial", 8, FontStyle.Regular), Brushes.Black, rectangleToDraw, sf)
                e.Graphics.DrawString("Nota Madre", New Font("Arial", 8, FontStyle.Regular), br, 420, 350)
                Dim rectangleToDraw2 As Rectangle = New Rectangle(New Point(480, 315), New Size(280, 80))
                e.Graphics.DrawRectangle(pn, rectangleToDraw2)
                e.Graphics.DrawString(FMadreOtro500TextBox.Text, New Font("Arial", 8, FontStyle.Regular), Brushes.Black, rectangleToDraw2, sf)


                e.Graphics.DrawString("Ide conejo:", New Font("Arial", 8, FontStyle.Regular), br, 50, 420)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 415, 280, 20))
                e.Graphics.DrawString(PajaroTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 420)
                ' A note of up to 47 characters fits on one line inside the 280x60 note box.
                If NotaTextBox.TextLength <= 47 Then
                    e.Graphics.DrawString("Nota:", New Font("Arial", 8, FontStyle.Bold), br, 420, 420)
                    e.Graphics.DrawRectangle(pn, New Rectangle(480, 415, 280, 60))
                    e.Graphics.DrawString(NotaTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 490, 420)
                End If

                If NotaTextBox.TextLength > 47 Then
                    e.Graphics.DrawString("Nota:", New Font("Arial", 8, FontStyle.Bold), br, 420, 420)
                    e.Graphics.DrawRectangle(pn, New Rectangle(480, 415, 280, 60))
                    ' The slices are taken by moving the selection of the on-screen NotaTextBox
                    ' and copying SelectedText through the largotexto control, so printing leaves
                    ' the visible selection changed.
                    NotaTextBox.SelectionStart = 0
                    NotaTextBox.SelectionLength = 40
                    largotexto.Text = NotaTextBox.SelectedText
                    largotexto.CharacterCasing = CharacterCasing.Lower
                    e.Graphics.DrawString(largotexto.Text + " -", New Font("Arial", 8, FontStyle.Regular), br, 490, 420)

                    NotaTextBox.SelectionStart = 40
                    NotaTextBox.SelectionLength = 40
                    largotexto.Text = NotaTextBox.SelectedText
                    e.Graphics.DrawString(largotexto.Text + " -", New Font("Arial", 8, FontStyle.Regular), br, 490, 435)
                    NotaTextBox.SelectionStart = 80
                    NotaTextBox.SelectionLength = 42
                    largotexto.Text = NotaTextBox.SelectedText
                    e.Graphics.DrawString(largotexto.Text, New Font("Arial", 8, FontStyle.Regular), br, 490, 450)
                End If
                ' The animal's own fields use the same grid as the father's column: the date box
                ' spans x=290 to 390 and the microchip box spans x=110 to 250.
                e.Graphics.DrawString("F.N.", New Font("Arial", 8, FontStyle.Regular), br, 260, 440)
                e.Graphics.DrawRectangle(pn, New Rectangle(290, 435, 100, 20))
                e.Graphics.DrawString(FechaNacimientoTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 305, 440)

                e.Graphics.DrawString("MicroChip", New Font("Arial", 8, FontStyle.Regular), br, 50, 440)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 435, 140, 20))
                e.Graphics.DrawString(AnillaTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 440)
                e.Graphics.DrawString("Sexo", New Font("Arial", 8, FontStyle.Regular), br, 400, 460)
                e.Graphics.DrawRectangle(pn, New Rectangle(430, 455, 30, 20))
                e.Graphics.DrawString(SexoTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 440, 460)

                e.Graphics.DrawString("Raza", New Font("Arial", 8, FontStyle.Regular), br, 50, 460)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 455, 280, 20))
                e.Graphics.DrawString(VariedadTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 460)

                ' Genotype and phenotype use 650-wide boxes from x=110 to 760, the full width of
                ' both columns.
                e.Graphics.DrawString("Genotipo", New Font("Arial", 8, FontStyle.Regular), br, 50, 500)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 495, 650, 20))
                e.Graphics.DrawString(PlumajeTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 500)

                e.Graphics.DrawString("Afijo/Cri.", New Font("Arial", 8, FontStyle.Regular), br, 50, 480)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 475, 280, 20))
                e.Graphics.DrawString(CriadorTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 480)

                e.Graphics.DrawString("Fenotipo", New Font("Arial", 8, FontStyle.Regular), br, 50, 520)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 515, 650, 20))
                ' Only the first 100 characters of FisicoTextBox are printed, taken again by
                ' selecting them and copying through largotexto; the text stays on one unwrapped
                ' line.
                FisicoTextBox.SelectionStart = 0
                FisicoTextBox.SelectionLength = 100
                largotexto.Text = FisicoTextBox.SelectedText
                largotexto.CharacterCasing = CharacterCasing.Lower
                e.Graphics.DrawString(largotexto.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 520)

            End If

            ' Layout without parents: the same animal fields are moved up to start at y=255. The
            ' Tatoo row, filled from AñoTextBox, appears only in this layout.
            If RadioButton11.Checked = True Then
                e.Graphics.DrawString("Ide conejo:", New Font("Arial", 8, FontStyle.Regular), br, 50, 260)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 255, 280, 20))
                e.Graphics.DrawString(PajaroTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 260)
                If NotaTextBox.TextLength <= 47 Then
                    e.Graphics.DrawString("Nota:", New Font("Arial", 8, FontStyle.Bold), br, 420, 260)
                    e.Graphics.DrawRectangle(pn, New Rectangle(480, 255, 280, 60))
                    e.Graphics.DrawString(NotaTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 490, 260)
                End If

                ' Same 40/40/42 slicing as the parent layout, with the three lines drawn at y=260,
                ' 275 and 290.
                If NotaTextBox.TextLength > 47 Then
                    e.Graphics.DrawString("Nota:", New Font("Arial", 8, FontStyle.Bold), br, 420, 260)
                    e.Graphics.DrawRectangle(pn, New Rectangle(480, 255, 280, 60))
                    NotaTextBox.SelectionStart = 0
                    NotaTextBox.SelectionLength = 40
                    largotexto.Text = NotaTextBox.SelectedText
                    largotexto.CharacterCasing = CharacterCasing.Lower
                    e.Graphics.DrawString(largotexto.Text + " -", New Font("Arial", 8, FontStyle.Regular), br, 490, 260)

                    NotaTextBox.SelectionStart = 40
                    NotaTextBox.SelectionLength = 40
                    largotexto.Text = NotaTextBox.SelectedText
                    e.Graphics.DrawString(largotexto.Text + " -", New Font("Arial", 8, FontStyle.Regular), br, 490, 275)
                    NotaTextBox.SelectionStart = 80
                    NotaTextBox.SelectionLength = 42
                    largotexto.Text = NotaTextBox.SelectedText
                    e.Graphics.DrawString(largotexto.Text, New Font("Arial", 8, FontStyle.Regular), br, 490, 290)
                End If

                e.Graphics.DrawString("Tatoo:", New Font("Arial", 8, FontStyle.Regular), br, 50, 300)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 295, 140, 20))
                e.Graphics.DrawString(AñoTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 300)
                e.Graphics.DrawString("MicroChip", New Font("Arial", 8, FontStyle.Regular), br, 50, 280)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 275, 140, 20))
                e.Graphics.DrawString(AnillaTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 280)
                e.Graphics.DrawString("Sexo", New Font("Arial", 8, FontStyle.Regular), br, 260, 280)
                e.Graphics.DrawRectangle(pn, New Rectangle(290, 275, 100, 20))
                e.Graphics.DrawString(SexoTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 335, 280)
                e.Graphics.DrawString("F.N.", New Font("Arial", 8, FontStyle.Regular), br, 260, 300)
                e.Graphics.DrawRectangle(pn, New Rectangle(290, 295, 100, 20))
                e.Graphics.DrawString(FechaNacimientoTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 300, 300)

                e.Graphics.DrawString("Raza", New Font("Arial", 8, FontStyle.Regular), br, 50, 320)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 315, 280, 20))
                e.Graphics.DrawString(VariedadTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 320)

                e.Graphics.DrawString("Afijo/Cri.", New Font("Arial", 8, FontStyle.Regular), br, 50, 340)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 335, 280, 20))
                e.Graphics.DrawString(CriadorTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 340)

                e.Graphics.DrawString("Genotipo", New Font("Arial", 8, FontStyle.Regular), br, 50, 360)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 355, 650, 20))
                e.Graphics.DrawString(PlumajeTextBox.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 360)

                e.Graphics.DrawString("Fenotipo", New Font("Arial", 8, FontStyle.Regular), br, 50, 380)
                e.Graphics.DrawRectangle(pn, New Rectangle(110, 375, 650, 20))
                ' Same 100-character limit on the phenotype as in the parent layout.
                FisicoTextBox.SelectionStart = 0
                FisicoTextBox.SelectionLength = 100
                largotexto.Text = FisicoTextBox.SelectedText
                largotexto.CharacterCasing = CharacterCasing.Lower
                e.Graphics.DrawString(largotexto.Text, New Font("Arial", 8, FontStyle.Regular), br, 115, 380)
            End If

            ' Dashed line across the page at y=575 from x=10 to 810. The 25x25 image drawn from
            ' y=563 is centred on that line, about 12 units above and below it.
            If CheckBox6.Checked = True Then
                If ImageToPrint2 IsNot Nothing Then e.Graphics.DrawImage(ImageToPrint2, 20, 563, 25, 25)
                e.Graphics.DrawLine(dpn, 10, 575, 810, 575)
            End If

            If CheckBox5.Checked = True Then
                ' An empty size-adjustment box is reset to "0", so Val adds nothing to the photo
                ' limits below.
                If ToolStripTextBox17.Text.ToString = "" Then
                    ToolStripTextBox17.Text = CStr(0)
                End If
                ' The check looks at PictureBox3.Image, but the image drawn is ImageToPrint, the
                ' copy Button29_Click took from PictureBox3 before opening the preview.
                If PictureBox3.Image IsNot Nothing Then
                    Dim x As Integer = 1
                    Dim iHeight As Integer
                    Dim iWidth As Integer
                    Dim xlocation As Integer
                    ' The photo is shrunk by whole-number divisors x = 1, 2, 3 and so on until it
                    ' fits within (180 + adjustment) by (120 + adjustment). For example, an
                    ' 800x600 image with adjustment 0 fails up to x=4 (200x150) and fits at x=5
                    ' (160x120). If nothing fits, the loop stops after x=100, keeping the sizes
                    ' from that last try.
                    Do
                        iHeight = CInt(ImageToPrint.Height / x)
                        iWidth = CInt(ImageToPrint.Width / x)
                        If iWidth <= 180 + Val(ToolStripTextBox17.Text) And iHeight <= 120 + Val(ToolStripTextBox17.Text) Then Exit Do
                        x = x + 1
                    Loop While x <= 100
                    ' The photo is right-aligned so its right edge sits at x=760, the same right
                    ' edge as the wide boxes, with its top at y=80 beside the breeder block.
                    xlocation = 760 - iWidth
                    e.Graphics.DrawImage(ImageToPrint, xlocation, 80, iWidth, iHeight)
                End If
            End If

        Catch ex As Exception
            ' Any failure ends drawing for this page, keeping whatever was already drawn. VB error
            ' 91 (object variable not set) is skipped silently; any other error shows its
            ' description followed by its number.
            If Err.Number <> 91 Then MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
        End Try
    End Sub

    ''' <summary>
    ''' Preview is only offered when the grid has at least one row. Both images are copied into the
    ''' fields that PrintPage reads. Zoom 1 shows the page at 100%. ShowDialog blocks until the
    ''' preview closes, and printing from the preview runs PrintPage again with the same copied
    ''' images.
    ''' </summary>
    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        If PajarosDataGridView.RowCount = 0 Then Exit Sub
        ImageToPrint = PictureBox3.Image
        ImageToPrint2 = PictureBox1.Image
        ppd.Document = pDoc
        ppd.WindowState = FormWindowState.Maximized
        ppd.PrintPreviewControl.Zoom = 1
        ppd.Icon = Me.Icon
        ppd.Text = "CuniCria"
        ppd.ShowDialog()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox5.CheckedChanged

    End Sub

    ''' <summary>
    ''' Shows or hides PictureBox3 to match CheckBox5, the same checkbox that decides whether the
    ''' photo is printed.
    ''' </summary>
    Private Sub CheckBox5_Click(sender As System.Object, e As System.EventArgs) Handles CheckBox5.Click
        If CheckBox5.Checked = True Then
            PictureBox3.Visible = True
        Else
            PictureBox3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The menu item runs the same code as its toolbar counterpart by calling that handler with the
    ''' same sender and arguments.
    ''' </summary>
    Private Sub NuevaAveToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles NuevaAveToolStripMenuItem1.Click
        ToolStripButton38_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Forwards to the ToolStripButton2 handler, passing through its sender and arguments.
    ''' </summary>
    Private Sub ToolStripMenuItem33_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem33.Click
        ToolStripButton2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Forwards to the ToolStripButton15 handler, passing through its sender and arguments.
    ''' </summary>
    Private Sub EliminarToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles EliminarToolStripMenuItem1.Click
        ToolStripButton15_Click(sender, e)
    End Sub

    Private Sub ActualizarToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ActualizarToolStripMenuItem2.Click
        ' A failure to launch the external command is ignored instead of raising an error.
        On Error Resume Next
        ' Runs RunDll32 with the Shell32 help shortcut that opens the Windows printers folder;
        ' Shell starts it without waiting for it to finish.
        Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder")
    End Sub

End Class
