' Prints a two-panel landscape certificate page and handles the save and restore of several groups
' of text boxes. The print handler draws the left panel as an identification form filled from the
' record's text boxes. It can also add an owner block read from stored settings. The right panel
' shows an image and a pedigree grid. The other handlers use SaveSetting and GetSetting under the
' same application and section names. The save buttons write keys that the matching load buttons
' read back into the same boxes, so a load brings back data only after a save has run.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D
Imports System.Net.Mail
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the whole certificate onto one page. e.HasMorePages is never set and stays False, so
    ''' printing stops after this page.
    ''' </summary>
    Private Sub pDoc7_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc7.PrintPage

        ' Any exception while drawing is caught and shown in a message box. Whatever was drawn
        ' before the failing step still goes to the page.
        Try

            Dim F1 As StringFormat
            Dim F2 As StringFormat
            Dim F3 As StringFormat
            ' F1 places text top-left, F2 bottom-right and F3 centred on both axes when drawn into
            ' a rectangle. The identical values are drawn with F3 and the left-aligned pedigree
            ' boxes with F1.
            F1 = New StringFormat
            F2 = New StringFormat
            F3 = New StringFormat

            F1.LineAlignment = StringAlignment.Near
            F1.Alignment = StringAlignment.Near

            F2.LineAlignment = StringAlignment.Far
            F2.Alignment = StringAlignment.Far

            F3.LineAlignment = StringAlignment.Center
            F3.Alignment = StringAlignment.Center


            Dim al = New StringFormat
            al.Alignment = StringAlignment.Center

            Dim pen As Pen
            Dim penF As Pen
            Dim Brush2 As SolidBrush
            ' The 0.5-wide penF outlines the inner value cells. The 2-wide pen draws the two outer
            ' panel frames.
            penF = New Pen(Color.Black, 0.5)
            Brush2 = New SolidBrush(Color.Black)

            pen = New Pen(Color.Black, 2)
            Dim Brush1 As SolidBrush
            Dim Brush3 As SolidBrush
            Brush1 = New SolidBrush(Color.Blue)
            Brush3 = New SolidBrush(Color.Red)

            Dim B4 As Pen
            Dim B5 As Pen

            ' B4 is a red dashed pen for the blank fill-in lines. B5 is a light grey pen for the
            ' boxes around stored owner values.
            B4 = New Pen(Color.Red, 1)
            B5 = New Pen(Color.Gainsboro, 1)

            B4.DashStyle = Drawing2D.DashStyle.Dash

            Dim F1Rct As Rectangle
            Dim F2Rct As Rectangle

            ' Two 550 x 780 panels sit side by side, the left spanning x 25..575 and the right x
            ' 600..1150, with a 25-unit gap between them. Every later coordinate assumes this
            ' layout.
            F1Rct = New Rectangle(New Point(25, 25), New Size(550, 780))
            F2Rct = New Rectangle(New Point(600, 25), New Size(550, 780))
            '+++++++++++++++++++++++++++AQUI FORMATO APAISADO
            e.Graphics.DrawRectangle(pen, F1Rct)
            e.Graphics.DrawRectangle(pen, F2Rct)
            '+++++++++++++++++++++++++AQUI LOGO+++++++++++++++++++++
            If CheckBox18.Checked = False Then
                ' With CheckBox18 unchecked, ImageToPrint is stretched into a fixed 200 x 100 box
                ' at the top of the right panel, whatever its proportions.
                e.Graphics.DrawImage(ImageToPrint, 770, 50, 200, 100)
            End If
            '+++++++++++++++++++++++++AQUI IMAGENES++++++++++++++++++++
            If CheckBox18.Checked = True Then
                ' With CheckBox18 checked, the presence of an image in PictureBox6 decides whether
                ' anything is drawn. What is drawn is still ImageToPrint, scaled by a divisor.
                If PictureBox6.Image IsNot Nothing Then
                    If ToolStripTextBox17.Text.ToString = "" Then
                        ' An empty size box is written back as "0", so the extra allowance added
                        ' to the 110 limit starts at zero.
                        ToolStripTextBox17.Text = "0"

                    End If
                    Dim Reduccion As Integer
                    Dim nAncho As Integer
                    Dim nAlto As Integer
                    Dim xIni As Integer
                    ' Finds the smallest whole divisor from 1 to 100 that brings both sides within
                    ' 110 plus the allowance. For example, an 800 x 600 image with allowance 0
                    ' gives 114 x 86 at divisor 7, which fails, then 100 x 75 at divisor 8, which
                    ' fits. If no divisor fits, the size from divisor 100 is used.
                    For Reduccion = 1 To 100
                        ' The division is floating-point, and assigning it to an Integer rounds to
                        ' the nearest whole number. Both sides share one divisor, so the
                        ' proportions stay close to the original.
                        nAlto = ImageToPrint.Height / Reduccion
                        nAncho = ImageToPrint.Width / Reduccion
                        ' Val reads the allowance from the tool strip box. An entry of 20 raises
                        ' the limit on both sides to 130.
                        If nAncho <= 110 + Val(ToolStripTextBox17.Text) And nAlto <= 110 + Val(ToolStripTextBox17.Text) Then Exit For
                    Next
                    xIni = 610
                    ' The scaled image is anchored at the top-left corner of the right panel,
                    ' where it occupies the same area as the fixed logo in the other branch.
                    e.Graphics.DrawImage(ImageToPrint, xIni, 60, nAncho, nAlto)
                End If
            End If

            ' The left panel starts here, with the title at (130, 50).
            e.Graphics.DrawString("CERTIFICADO DE  IDENTIFICACION", New Font("Arial", 13, FontStyle.Bold), Brush2, 130, 50)

            ' The first header row has three 177-wide cells spanning x 35..566. The label sits
            ' near the top of each cell and a 170 x 25 value cell is inset below it.
            e.Graphics.DrawRectangle(Pens.Black, 35, 100, 177, 54)
            e.Graphics.DrawRectangle(Pens.Black, 212, 100, 177, 54)
            e.Graphics.DrawRectangle(Pens.Black, 389, 100, 177, 54)

            e.Graphics.DrawString("NOMBRE/NAME", New Font("Arial", 10, FontStyle.Italic), Brush2, 65, 105)
            e.Graphics.DrawString("RAZA", New Font("Arial", 10, FontStyle.Italic), Brush2, 278, 105)
            e.Graphics.DrawString("MICROCHIP", New Font("Arial", 10, FontStyle.Italic), Brush2, 429, 105)

            Dim myRct1 As Rectangle
            Dim myRct2 As Rectangle
            Dim myRct3 As Rectangle

            ' The value cells start 25 units below the cell top, so centred text lands under each
            ' label.
            myRct1 = New Rectangle(New Point(39, 125), New Size(170, 25))
            myRct2 = New Rectangle(New Point(215, 125), New Size(170, 25))
            myRct3 = New Rectangle(New Point(393, 125), New Size(170, 25))

            e.Graphics.DrawRectangle(penF, myRct1)
            e.Graphics.DrawRectangle(penF, myRct2)
            e.Graphics.DrawRectangle(penF, myRct3)


            ' CheckBox16 decides whether record values are printed. When it is unchecked, the grid
            ' comes out empty for writing by hand.
            If CheckBox16.Checked = True Then
                e.Graphics.DrawString(PajaroTextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRct1, F3)
                e.Graphics.DrawString(VariedadTextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRct2, F3)
                e.Graphics.DrawString(AnillaTextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRct3, F3)
            End If

            ' The second row repeats the same three-cell layout 100 units lower, at y 200.
            e.Graphics.DrawRectangle(Pens.Black, 35, 200, 177, 54)
            e.Graphics.DrawRectangle(Pens.Black, 212, 200, 177, 54)
            e.Graphics.DrawRectangle(Pens.Black, 389, 200, 177, 54)

            e.Graphics.DrawString("FECHA NACIMIENTO", New Font("Arial", 10, FontStyle.Italic), Brush2, 65, 205)
            e.Graphics.DrawString("COLOR", New Font("Arial", 10, FontStyle.Italic), Brush2, 278, 205)
            e.Graphics.DrawString("SEXO", New Font("Arial", 10, FontStyle.Italic), Brush2, 429, 205)

            Dim cel2Rct1 As Rectangle
            Dim cel2Rct2 As Rectangle
            Dim cel2Rct3 As Rectangle
            cel2Rct1 = New Rectangle(New Point(39, 225), New Size(170, 25))
            cel2Rct2 = New Rectangle(New Point(215, 225), New Size(170, 25))
            cel2Rct3 = New Rectangle(New Point(393, 225), New Size(170, 25))

            e.Graphics.DrawRectangle(penF, cel2Rct1)
            e.Graphics.DrawRectangle(penF, cel2Rct2)
            e.Graphics.DrawRectangle(penF, cel2Rct3)
            ' Only the first and third cells of this row are filled. The middle cell stays blank
            ' whichever way CheckBox16 is set.
            If CheckBox16.Checked = True Then

                e.Graphics.DrawString(FechaNacimientoTextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, cel2Rct1, F3)
                e.Graphics.DrawString(SexoTextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, cel2Rct3, F3)
            End If


            ' The third row splits the width into two 265-wide cells with 257-wide value cells
            ' inside them.
            e.Graphics.DrawRectangle(Pens.Black, 35, 300, 265, 54)
            e.Graphics.DrawRectangle(Pens.Black, 300, 300, 265, 54)
            e.Graphics.DrawString("CRIADOR", New Font("Arial", 10, FontStyle.Italic), Brush2, 105, 305)
            e.Graphics.DrawString("CONCURSOS Y PREMIOS", New Font("Arial", 10, FontStyle.Italic), Brush2, 345, 305)

            Dim cel3Rct1 As Rectangle
            Dim cel3Rct2 As Rectangle
            cel3Rct1 = New Rectangle(New Point(39, 325), New Size(257, 25))
            cel3Rct2 = New Rectangle(New Point(304, 325), New Size(257, 25))


            e.Graphics.DrawRectangle(penF, cel3Rct1)
            e.Graphics.DrawRectangle(penF, cel3Rct2)
            ' Only the left cell of this row receives a value. The right cell is always left
            ' empty.
            If CheckBox16.Checked = True Then
                e.Graphics.DrawString(CriadorTextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, cel3Rct1, F3)

            End If


            ' CheckBox17 chooses between two versions of the owner block. Unchecked gives red
            ' labels with dashed lines for handwriting. Checked gives stored values printed inside
            ' grey boxes. Each branch draws the same heading at (190, 370), so exactly one version
            ' appears.
            If CheckBox17.Checked = False Then

                e.Graphics.DrawString("DATOS DE TITULARIDAD", New Font("Arial", 12, FontStyle.Italic), Brush2, 190, 370)


                e.Graphics.DrawString("TITULAR", New Font("Arial", 8, FontStyle.Italic), Brush2, 35, 410)

                e.Graphics.DrawString("NOMBRE/NAME", New Font("Arial", 8, FontStyle.Italic), Brush3, 35, 440)
                ' Each dashed line starts just after its label and runs 11 units below the label's
                ' top, so it sits under the 8-point text. Longer labels push their line's start
                ' further right.
                e.Graphics.DrawLine(B4, 130, 451, 560, 451)

                e.Graphics.DrawString("NIF/ID ", New Font("Arial", 8, FontStyle.Italic), Brush3, 35, 470)
                e.Graphics.DrawLine(B4, 80, 481, 280, 481)


                e.Graphics.DrawString("DIRECCION/ADRESS", New Font("Arial", 8, FontStyle.Italic), Brush3, 35, 500)
                e.Graphics.DrawLine(B4, 150, 511, 320, 511)


                e.Graphics.DrawString("CODIGOPOSTAL/POSTALCODE", New Font("Arial", 8, FontStyle.Italic), Brush3, 320, 500)
                e.Graphics.DrawLine(B4, 495, 511, 560, 511)

                e.Graphics.DrawString("PROVINCIA/PROVINCE", New Font("Arial", 8, FontStyle.Italic), Brush3, 35, 530)
                e.Graphics.DrawLine(B4, 165, 541, 355, 541)

                e.Graphics.DrawString("PAIS/COUNTRY", New Font("Arial", 8, FontStyle.Italic), Brush3, 365, 530)
                e.Graphics.DrawLine(B4, 460, 541, 555, 541)


            End If

            ' These rectangles are declared outside the branch, but only the checked branch
            ' assigns and draws them.
            Dim myRectangle7 As Rectangle
            Dim myRectangle8 As Rectangle
            Dim myRectangle9 As Rectangle
            Dim myRectangle10 As Rectangle
            Dim myRectangle11 As Rectangle
            Dim myRectangle12 As Rectangle


            If CheckBox17.Checked = True Then

                Dim nombreT As String = ""
                ' GetSetting returns the default passed in, the variable's own initial value, for
                ' any key that has never been saved. In that case the box prints with no text.
                nombreT = GetSetting("MyApp", "FormSettings", "avinombrex", nombreT)
                Dim nifT As String = ""
                nifT = GetSetting("MyApp", "FormSettings", "avinifx", nifT)
                Dim direccionT As String = ""
                direccionT = GetSetting("MyApp", "FormSettings", "avidireccionx", direccionT)
                Dim cpstal As String = ""
                cpstal = GetSetting("MyApp", "FormSettings", "avicodpostalx", cpstal)


                Dim prvincia As String = ""
                prvincia = GetSetting("MyApp", "FormSettings", "aviprovinciax", prvincia)
                Dim paisT As String = ""
                paisT = GetSetting("MyApp", "FormSettings", "avipaisx", paisT)

                e.Graphics.DrawString("DATOS DE TITULARIDAD", New Font("Arial", 12, FontStyle.Italic), Brush2, 190, 370)

                e.Graphics.DrawString("TITULAR", New Font("Arial", 10, FontStyle.Italic), Brush2, 35, 400)

                e.Graphics.DrawString("NOMBRE/NAME", New Font("Arial", 8, FontStyle.Italic), Brush3, 35, 440)
                e.Graphics.DrawString("NIF/ID ", New Font("Arial", 8, FontStyle.Italic), Brush3, 35, 470)

                ' The name and address boxes use F1 and are left-aligned. The identity, postal
                ' code, province and country boxes use F3 and are centred.
                myRectangle7 = New Rectangle(New Point(170, 435), New Size(390, 20))
                e.Graphics.DrawRectangle(B5, myRectangle7)
                e.Graphics.DrawString(nombreT, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRectangle7, F1)

                myRectangle8 = New Rectangle(New Point(170, 465), New Size(220, 20))
                e.Graphics.DrawRectangle(B5, myRectangle8)
                e.Graphics.DrawString(nifT, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRectangle8, F3)


                e.Graphics.DrawString("DIRECCION/ADRESS", New Font("Arial", 8, FontStyle.Italic), Brush3, 35, 500)

                e.Graphics.DrawString("C.P.", New Font("Arial", 8, FontStyle.Italic), Brush3, 400, 500)


                myRectangle9 = New Rectangle(New Point(170, 495), New Size(220, 20))
                e.Graphics.DrawRectangle(B5, myRectangle9)
                e.Graphics.DrawString(direccionT, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRectangle9, F1)

                myRectangle10 = New Rectangle(New Point(440, 495), New Size(120, 20))
                e.Graphics.DrawRectangle(B5, myRectangle10)
                e.Graphics.DrawString(cpstal, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRectangle10, F3)

                e.Graphics.DrawString("PROCINVICA/PROVINCE", New Font("Arial", 8, FontStyle.Italic), Brush3, 35, 530)
                e.Graphics.DrawString("PAIS", New Font("Arial", 8, FontStyle.Italic), Brush3, 398, 530)


                myRectangle11 = New Rectangle(New Point(170, 525), New Size(220, 20))
                e.Graphics.DrawRectangle(B5, myRectangle11)
                e.Graphics.DrawString(prvincia, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRectangle11, F3)

                myRectangle12 = New Rectangle(New Point(430, 525), New Size(130, 20))
                e.Graphics.DrawRectangle(B5, myRectangle12)
                e.Graphics.DrawString(paisT, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, myRectangle12, F3)
            End If

            Dim cuadro18 As Rectangle
            Dim cuadro19 As Rectangle
            Dim cuadro20 As Rectangle

            ' The bottom row has three 175 x 80 boxes spanning x 39..564 at y 570. The left box
            ' carries the signature caption, the middle box holds the transfer note and the right
            ' box carries the stamp caption.
            cuadro18 = New Rectangle(New Point(39, 570), New Size(175, 80))
            cuadro19 = New Rectangle(New Point(214, 570), New Size(175, 80))
            cuadro20 = New Rectangle(New Point(389, 570), New Size(175, 80))

            e.Graphics.DrawRectangle(penF, cuadro18)
            e.Graphics.DrawRectangle(penF, cuadro19)
            e.Graphics.DrawRectangle(penF, cuadro20)

            e.Graphics.DrawString("FIRMA PRESIDENTE DRAVAFEN", New Font("Arial", 8, FontStyle.Italic), Brush2, 47, 575)
            e.Graphics.DrawString("SELLO", New Font("Arial", 8, FontStyle.Italic), Brush2, 440, 575)

            ' Drawing into cuadro19 wraps the note within that box and centres it, so its wording
            ' can change without manual line breaks.
            e.Graphics.DrawString("A cada cambio de titular, el presente CERTIFICADO deberá ser entregado al nuevo titular.", New Font("Arial", 8, FontStyle.Regular), Brush3, cuadro19, F3)

            ' These three lines are drawn at fixed points, and text drawn at a point does not
            ' wrap. Each line is broken by hand at y 680, 700 and 720 to stay inside the 550-wide
            ' panel, and edited text must be re-broken the same way.
            e.Graphics.DrawString("En caso de producirse la cesión de este producto, debe ser  firmado como acuerdo de cesión del producto y enviado al", New Font("Arial", 7, FontStyle.Italic), Brush3, 35, 680)
            e.Graphics.DrawString("registro de la Federación Cunícola del Norte para proceder al cambio de titularidad donde se", New Font("Arial", 7, FontStyle.Italic), Brush3, 35, 700)
            e.Graphics.DrawString("realizará el de posesión y será  enviado al  nuevo titular por carta postal. ", New Font("Arial", 7, FontStyle.Italic), Brush3, 35, 720)

            ' This string and the next one start at the same point. The leading spaces in the next
            ' string push its blue text past the end of this red sentence. The fit depends on
            ' space widths in Arial 7, so changing either text can make the two overlap.
            e.Graphics.DrawString("Para más información póngase en contacto con email:                                              ", New Font("Arial", 7, FontStyle.Italic), Brush3, 35, 760)
            e.Graphics.DrawString("                                                                                       info@registro.example", New Font("Arial", 7, FontStyle.Italic), Brush1, 35, 760)
            'FORMATO APAISADO 2 +++++++++++++++++++++++++++++

            e.Graphics.DrawString("CERTIFICADO DE PEDIGREE", New Font("Arial", 13, FontStyle.Bold), Brush2, 740, 160)

            ' The right panel's pedigree grid starts here. Two 200 x 100 boxes stacked at x 610
            ' take padreuno and madreuno, centred. Four 200 x 50 boxes at x 810 cover the same y
            ' 200..400 span, two beside each larger box, with text top-left.
            Dim seg2 As Rectangle
            Dim seg3 As Rectangle
            Dim seg4 As Rectangle
            Dim seg5 As Rectangle
            Dim seg6 As Rectangle
            Dim seg7 As Rectangle

            seg2 = New Rectangle(New Point(610, 200), New Size(200, 100))
            e.Graphics.DrawRectangle(penF, seg2)
            e.Graphics.DrawString(padreuno.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, seg2, F3)

            seg3 = New Rectangle(New Point(610, 300), New Size(200, 100))
            e.Graphics.DrawRectangle(penF, seg3)
            e.Graphics.DrawString(madreuno.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, seg3, F3)

            seg4 = New Rectangle(New Point(810, 200), New Size(200, 50))
            e.Graphics.DrawRectangle(penF, seg4)
            e.Graphics.DrawString(Campo3TextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, seg4, F1)

            seg5 = New Rectangle(New Point(810, 250), New Size(200, 50))
            e.Graphics.DrawRectangle(penF, seg5)
            e.Graphics.DrawString(FCriadorTextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, seg5, F1)

            seg6 = New Rectangle(New Point(810, 300), New Size(200, 50))
            e.Graphics.DrawRectangle(penF, seg6)
            e.Graphics.DrawString(FMadre2Otro100TextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, seg6, F1)

            seg7 = New Rectangle(New Point(810, 350), New Size(200, 50))
            e.Graphics.DrawRectangle(penF, seg7)
            e.Graphics.DrawString(FPadre2Otro100TextBox.Text, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, seg7, F1)

            '!!!!!!!!!!GRAFICO!!!!!!

            Dim seg9 As Rectangle
            Dim seg10 As Rectangle
            Dim seg11 As Rectangle

            ' This lower grid is drawn empty. seg9 stands alone at y 420..520, leaving a 20-unit
            ' gap above seg10 and seg11, which span y 540..740. seg12 to seg15 repeat the 50-high
            ' column at x 810 beside them.
            seg9 = New Rectangle(New Point(610, 420), New Size(200, 100))
            seg10 = New Rectangle(New Point(610, 540), New Size(200, 100))
            seg11 = New Rectangle(New Point(610, 640), New Size(200, 100))

            e.Graphics.DrawRectangle(penF, seg9)
            e.Graphics.DrawRectangle(penF, seg10)

            e.Graphics.DrawRectangle(penF, seg11)


            Dim seg12 As Rectangle
            Dim seg13 As Rectangle
            Dim seg14 As Rectangle
            Dim seg15 As Rectangle


            seg12 = New Rectangle(New Point(810, 540), New Size(200, 50))
            e.Graphics.DrawRectangle(penF, seg12)
            seg13 = New Rectangle(New Point(810, 590), New Size(200, 50))
            e.Graphics.DrawRectangle(penF, seg13)
            seg14 = New Rectangle(New Point(810, 640), New Size(200, 50))
            e.Graphics.DrawRectangle(penF, seg14)
            seg15 = New Rectangle(New Point(810, 690), New Size(200, 50))
            e.Graphics.DrawRectangle(penF, seg15)


        Catch ex As Exception


            ' The description and the error number are joined with no separator between them.
            ' Err.Clear then resets the Err object.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "Error . . . ")
            Err.Clear()


        End Try


    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so a click reaches it only if it is attached with
    ''' AddHandler. It sets ImageLocation to a file under the application's startup folder.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        PictureBox9.ImageLocation = Application.StartupPath & "\Resource\genotipos\Negro aaB_C_D_E.jpg"
    End Sub

    Private Sub PegarPortapapelesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PegarPortapapelesToolStripMenuItem.Click
        'Pegar en caja de texto desde el portapapeles
        Try
            'Selecciona el texto antes de pegar
            If PlumajeTextBox.SelectionLength = 0 Then
                ' With nothing selected, the whole text is selected first, so the paste replaces
                ' the box's contents instead of inserting at the caret. An existing selection is
                ' replaced on its own. Any failure is dropped without a message.
                PlumajeTextBox.SelectAll()
            End If

            'Pega el texto
            PlumajeTextBox.Paste()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button41_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click

        ' Show followed by BringToFront brings the window to the top even if it is already open.
        ' TextBox1 is set to "1" only after the window is visible.
        genotipos.Show()
        genotipos.BringToFront()
        genotipos.TextBox1.Text = "1"

    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Writes eight boxes to their own settings keys. Button45_Click reads the same keys back, so
    ''' each key must stay paired with the same box in both methods. The box numbers do not run in
    ''' order, for example TextBox60 goes with the fourth key.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Try


            SaveSetting("MyApp", "FormSettings", "propieuno", TextBox45.Text)
            SaveSetting("MyApp", "FormSettings", "propiedos", TextBox46.Text)
            SaveSetting("MyApp", "FormSettings", "propietrs", TextBox47.Text)
            SaveSetting("MyApp", "FormSettings", "propiecuatro", TextBox60.Text)
            SaveSetting("MyApp", "FormSettings", "propiecinco", TextBox57.Text)
            SaveSetting("MyApp", "FormSettings", "propieseis", TextBox59.Text)
            SaveSetting("MyApp", "FormSettings", "propiesiete", TextBox56.Text)
            SaveSetting("MyApp", "FormSettings", "propieocho", TextBox58.Text)

        Catch ex As Exception
            ' An error ends the remaining writes silently, so earlier keys may be saved while
            ' later ones are not.
            Err.Clear()
        End Try
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Try

            ' Saves three boxes under their own keys, which Button47_Click restores.
            SaveSetting("MyApp", "FormSettings", "nuevopuno", TextBox55.Text)
            SaveSetting("MyApp", "FormSettings", "nuevopdos", TextBox54.Text)
            SaveSetting("MyApp", "FormSettings", "nuevoptrs", TextBox53.Text)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Try

            ' Each box's current text is the default, so a key that was never saved leaves its box
            ' unchanged instead of clearing it.
            TextBox45.Text = GetSetting("MyApp", "FormSettings", "propieuno", TextBox45.Text)
            TextBox46.Text = GetSetting("MyApp", "FormSettings", "propiedos", TextBox46.Text)
            TextBox47.Text = GetSetting("MyApp", "FormSettings", "propietrs", TextBox47.Text)
            TextBox60.Text = GetSetting("MyApp", "FormSettings", "propiecuatro", TextBox60.Text)
            TextBox57.Text = GetSetting("MyApp", "FormSettings", "propiecinco", TextBox57.Text)
            TextBox59.Text = GetSetting("MyApp", "FormSettings", "propieseis", TextBox59.Text)
            TextBox56.Text = GetSetting("MyApp", "FormSettings", "propiesiete", TextBox56.Text)
            TextBox58.Text = GetSetting("MyApp", "FormSettings", "propieocho", TextBox58.Text)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Try


            ' Restores the three keys written by Button42_Click. Unsaved keys leave their boxes as
            ' they are, and errors are dropped silently.
            TextBox55.Text = GetSetting("MyApp", "FormSettings", "nuevopuno", TextBox55.Text)
            TextBox54.Text = GetSetting("MyApp", "FormSettings", "nuevopdos", TextBox54.Text)
            TextBox53.Text = GetSetting("MyApp", "FormSettings", "nuevoptrs", TextBox53.Text)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

End Class
