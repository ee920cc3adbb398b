' Handles the Visor form's image viewer: zooming and centring FotoPictureBox inside Panel1,
' rotating and flipping, saving, copying, full-screen display and printing a scaled image. Two
' slideshows share the picture. Timer1 steps through the PajarosBindingSource records, taking each
' image from a data binding or from a file path depending on Form1.Lgenecarpeta. Timer2 steps
' through the file paths listed in ListBox1, and Timer3 makes Label3 blink during the record show.
' Start and stop handlers switch these timers together and copy button images from Button4,
' Button10 and Button20 to show the state; printing needs ImageToPrint set by ToolStripButton12
' before pDoc_PrintPage runs, and most handlers discard exceptions with Err.Clear and play a sound
' only when Form1.ActivaSonido is checked.
Imports System.IO
Imports System.Timers
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.ComTypes

Partial Public Class Visor
    Inherits System.Windows.Forms.Form

#Region "   VARIABLES    "

#End Region

#Region "   Propiedad Nativa para Winxp en adelante  "
#End Region

    ''' <summary>
    ''' Zoom-in switches the picture to AutoSize so the box takes the image's natural size, then
    ''' shifts the box so its centre lies on Panel1's centre.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Zoom in
        ''''''NOTA:      Si la imagen aumenta mas del tamaño de la ventana PictureBox1  
        ''''''                      Se coloca en el Modo del PictureBox1-  "AutoSize" 

        If FotoPictureBox.Image Is Nothing Then Exit Sub

        Try
            'Cambia color del botón
            PictureBox10.BackColor = Color.Transparent
            PictureBox2.BackColor = Color.Lime
            PictureBox3.BackColor = Color.Transparent

            If FotoPictureBox.Image Is Nothing Then Exit Sub

            ' cursorimage is a form field; this handler and the TextBox1 wheel zoom both set it
            ' True.
            cursorimage = True

            FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize

            ' Position is reset to 0,0 before measuring so the offsets below are taken from the
            ' panel's origin instead of being added to an earlier shift.
            FotoPictureBox.Top = 0
            FotoPictureBox.Left = 0

            Dim resultado1, resultado2 As Double
            Dim alto As Double = FotoPictureBox.Height
            Dim ancho As Double = FotoPictureBox.Width
            Dim altoventana As Double = Panel1.Height
            Dim anchoventana As Double = Panel1.Width

            resultado1 = alto - altoventana
            resultado2 = ancho - anchoventana

            ' For a 1200x900 image in an 800x600 panel, resultado2 = 400 and resultado1 = 300,
            ' giving Left = -200 and Top = -150; an image smaller than the panel gets positive
            ' offsets and sits centred inside it. Storing the Double in the Integer Left rounds
            ' half to even, so a difference of 401 gives 200.
            FotoPictureBox.Left = FotoPictureBox.Left - (resultado2 / 2)
            FotoPictureBox.Top = FotoPictureBox.Top - (resultado1 / 2)

            ' The empty Then branch means the sound plays only when Form1's ActivaSonido box is
            ' checked; the same pattern recurs in the handlers below.
            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Zoom-out recentres the picture in Panel1 at its current size and leaves SizeMode alone, so
    ''' an AutoSize picture is put back in the middle; ToolStripButton2 and Timer1_Elapsed call it
    ''' after the image changes.
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' Zoom Out
        ''''''NOTA:      Si la imagen aumenta mas del tamaño de la ventana PictureBox1  
        ''''''                      Se coloca en el Modo del PictureBox1-  "AutoSize" 

        If FotoPictureBox.Image Is Nothing Then Exit Sub

        Try

            FotoPictureBox.Top = 0
            FotoPictureBox.Left = 0

            ' These are form fields, not locals: ancho receives the picture height and alto the
            ' width, so resultado1 is the vertical overflow and resultado2 the horizontal one,
            ' matching how they are applied below.
            ancho = FotoPictureBox.Height
            alto = FotoPictureBox.Width
            anchoventana = Panel1.Height
            altoventana = Panel1.Width

            resultado1 = ancho - anchoventana
            resultado2 = alto - altoventana

            FotoPictureBox.Left = FotoPictureBox.Left - (resultado2 / 2)
            FotoPictureBox.Top = FotoPictureBox.Top - (resultado1 / 2)

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub


    ''' <summary>
    ''' Draws ImageToPrint on the page, shrunk to fit inside the margins with its proportions kept,
    ''' at a position chosen by the MargenS and CentarI boxes. The preview opened by
    ''' ToolStripButton12 triggers it; if ImageToPrint is Nothing the exception is discarded and the
    ''' page stays blank.
    ''' </summary>
    Private Sub pDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDoc.PrintPage
        Try
            'Declaramos los modelos 
            Dim PrintDoc As System.Drawing.Printing.PageSettings = pDoc.DefaultPageSettings
            ' Printarea keeps its default (0,0), the paper corner, when neither MargenS nor
            ' CentarI is checked.
            Dim Printarea As Point
            Dim Topleft As New Point(PrintDoc.Margins.Left, PrintDoc.Margins.Top)
            'Utilizamos los siguientes dos modelos para saber el margen de la impresora
            'y Printarea para obtener las medidas de impresión actual
            Dim Printarea_Element As New Size(PrintDoc.PaperSize.Width - (PrintDoc.Margins.Left + PrintDoc.Margins.Right),
            PrintDoc.PaperSize.Height - (PrintDoc.Margins.Top + PrintDoc.Margins.Bottom))
            Dim rectsize As Size
            Dim border As Boolean
            Dim memnto As Boolean

            ' In landscape the printable width and height are swapped so they match the turned
            ' page.
            If pDoc.DefaultPageSettings.Landscape Then
                'Si nuestra impresora está puesta de forma horizontal, entonces intercambiamos los valores
                Dim swap As Integer = Printarea_Element.Height
                Printarea_Element.Height = Printarea_Element.Width
                Printarea_Element.Width = swap
            End If
            'Obtenemos las medidas de escala para ahorrar espacio en la impresión
            Dim rskal As Single = Printarea_Element.Width / ImageToPrint.Width
            Dim hskal As Single = Printarea_Element.Height / ImageToPrint.Height
            border = False
            memnto = False
            ' Equal factors choose memnto, which gives the same size as the other branch would.
            If (rskal < hskal) Then
                border = True
            Else
                memnto = True
            End If
            ' An image smaller than the area in both directions is printed at its own size and
            ' never enlarged.
            If (ImageToPrint.Width < Printarea_Element.Width) AndAlso (ImageToPrint.Height < Printarea_Element.Height) Then
                rectsize = New Size(ImageToPrint.Width, ImageToPrint.Height)
            Else
                If (border = True) Then
                    ' Width-limited case: an 800x1000 area and a 1600x1000 image give rskal 0.5
                    ' and hskal 1.0, so it is drawn 800 by 500.
                    rectsize = New Size(ImageToPrint.Width * rskal, ImageToPrint.Height * rskal)
                Else
                    If (memnto = True) Then
                        ' Example: a 750x1000 print area and a 1000x2000 image give rskal 0.75 and
                        ' hskal 0.5, so the image is drawn CInt(1000*0.5) = 500 by
                        ' CInt(2000*0.5) = 1000.
                        rectsize = New Size(CInt(ImageToPrint.Width * hskal), CInt(ImageToPrint.Height * hskal))
                    End If
                End If

            End If
            ' Centred across the page and placed against the top margin.
            If MargenS.Checked Then
                Printarea = New Point( _
                    CInt((Topleft.X + (Printarea_Element.Width - rectsize.Width) / 2)), Topleft.Y)
            End If
            ' Centred both ways; tested after MargenS, so it wins when both boxes are checked. The
            ' 800x500 drawing above in an 800x1000 area lands 0 across and 250 down from the
            ' margins.
            If CentarI.Checked Then
                Printarea = New Point( _
                    CInt((Topleft.X + (Printarea_Element.Width - rectsize.Width) / 2)), CInt((Topleft.Y + (Printarea_Element.Height - rectsize.Height) / 2)))
            End If

            'Dibujamos la imagen con las medidas necesarias
            e.Graphics.DrawImage(ImageToPrint, New Rectangle(Printarea, rectsize))

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' The wheel over TextBox1 resizes the picture box in 50-pixel steps in Zoom mode; in AutoSize
    ''' mode it passes the event to ToolStripButton9_Click and returns without resizing.
    ''' </summary>
    Private Sub TextBox1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseWheel
        Try
            'Amplia pocos pixeles, centra la imagen, usando el MouseWeel del Mouse,
            If FotoPictureBox.Image Is Nothing Then Exit Sub

            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ToolStripButton9_Click(sender, e)
                Exit Sub
            End If

            If cursorimage = False Then cursorimage = True

            ' Zoom mode fits the image into the box with its proportions kept, so resizing the box
            ' is what zooms.
            If FotoPictureBox.SizeMode <> PictureBoxSizeMode.Zoom Then FotoPictureBox.SizeMode = PictureBoxSizeMode.Zoom

            ' Negative Delta enlarges. The limit is tested before growing, so a width of 7000
            ' still becomes 7050, just over the limit.
            If e.Delta < 0 Then
                If FotoPictureBox.Width > 7000 Then Exit Sub

                FotoPictureBox.Width = FotoPictureBox.Width + 50
                FotoPictureBox.Height = FotoPictureBox.Height + 50

                ' Moving by half the growth, 25 on each side, keeps the box centre where it was.
                FotoPictureBox.Top = FotoPictureBox.Top - 25
                FotoPictureBox.Left = FotoPictureBox.Left - 25

                ToolStripStatusLabel3.Text = "Ancho: " & CStr(FotoPictureBox.Width) & "     Alto: " & CStr(FotoPictureBox.Height)
            End If

            If e.Delta > 0 Then
                ' Shrinking stops once the width is under 300; a width of 300 still shrinks to
                ' 250, the smallest reached. Height changes by the same step and has no limit of
                ' its own.
                If FotoPictureBox.Width < 300 Then Exit Sub

                FotoPictureBox.Width = FotoPictureBox.Width - 50
                FotoPictureBox.Height = FotoPictureBox.Height - 50

                FotoPictureBox.Top = FotoPictureBox.Top + 25
                FotoPictureBox.Left = FotoPictureBox.Left + 25

                ToolStripStatusLabel3.Text = "Ancho: " & CStr(FotoPictureBox.Width) & "     Alto: " & CStr(FotoPictureBox.Height)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        If FotoPictureBox.Image Is Nothing Then
            MsgBox("No se puede, no hay imagen", 64)
            Exit Sub
        End If

        Try

            ' The rotation is 90 degrees clockwise on the Image object itself, which the control
            ' does not notice, so Refresh is needed to redraw it.
            FotoPictureBox.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            FotoPictureBox.Refresh()

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the chosen files to ListBox1 as FileInfo items and shows the last one. A FileInfo item
    ''' displays as its path, which is why ListBox1.Text can go straight to ImageLocation here and
    ''' in the list slideshow.
    ''' </summary>
    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        'PASO 1
        Dim strFile As Object

        Dim myDialog = New OpenFileDialog()
        myDialog.ValidateNames = True
        myDialog.Title = "Selec Files"
        myDialog.Multiselect = True
        If myDialog.ShowDialog() = DialogResult.OK Then
            'PASO 2-Add to Listbox
            Dim myFiles As Object = myDialog.FileNames
            'PASO 3
            For Each strFile In myFiles
                'listbox1
                Dim myInfo As FileInfo = New FileInfo(strFile)
                ListBox1.Items.Add(myInfo)

            Next
            'PASO 4-Cleanup
            FotoPictureBox.DataBindings.Clear()
        End If


        'Vuelve visible la imagen
        Try
            ' Stops the record slideshow so its timer does not replace the picture just chosen,
            ' and restores the play image from Button20.
            If Timer1.Enabled = True Then
                'Si esta activo, se recupera la imagen (pause 20) y se desactiva el Timer1
                ToolStripButton1.Image = Button20.Image
                Timer1.Enabled = False
            End If

            ' Removing the record binding keeps it from overwriting the image loaded from the
            ' file.
            FotoPictureBox.DataBindings.Clear()

            ' This block also runs when the dialog is cancelled, then reselecting the existing
            ' last entry; with an empty list the index becomes -1, which clears the selection.
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            FotoPictureBox.ImageLocation = ListBox1.Text

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Full-screen view: maximises the form, removes its border, hides the other controls and
    ''' stretches PictureBox1 over the form, showing the same Image object as FotoPictureBox rather
    ''' than a copy; PictureBox1_DoubleClick undoes it.
    ''' </summary>
    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        If FotoPictureBox.Image Is Nothing Then
            MsgBox("No se puede, no hay imagen", 64)
            Exit Sub
        End If
        Try

            If Me.WindowState <> System.Windows.Forms.FormWindowState.Maximized Then
                WindowState = FormWindowState.Maximized
            End If

            FormBorderStyle = Windows.Forms.FormBorderStyle.None


            'llama a posicion No dimesion
            GroupBox1.Visible = False 'esconde Zoom
            GroupBox2.Visible = False
            GroupBox3.Visible = False
            NumericUpDown2.Visible = False 'esconde Velocidad
            Label3.Visible = False
            Label2.Visible = False
            TextBox1.Visible = False 'esconde MouseWheel
            PajarosBindingNavigator.Visible = False 'esconde Navegator
            StatusStrip1.Visible = False 'esconde StatusStrip1

            PictureBox1.Visible = True

            PictureBox1.Top = Top
            PictureBox1.Left = Left
            PictureBox1.Width = Width
            PictureBox1.Height = Height

            PictureBox1.Image = FotoPictureBox.Image 'copiado

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Leaves full-screen view: the border and controls return, PictureBox1 is hidden at a small
    ''' fixed size and place and drops its image reference, while the window stays maximised.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        Try

            FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable

            'llama a posicion No dimesion
            GroupBox2.Visible = True
            GroupBox1.Visible = True
            GroupBox3.Visible = True
            NumericUpDown2.Visible = True
            Label3.Visible = True
            Label2.Visible = True
            TextBox1.Visible = True
            PajarosBindingNavigator.Visible = True
            StatusStrip1.Visible = True

            PictureBox1.Visible = False

            'lo dejan como los valor de Inicio de la creacion
            PictureBox1.Top = 645
            PictureBox1.Left = 900
            PictureBox1.Width = 28
            PictureBox1.Height = 23

            PictureBox1.Image = Nothing
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Clicking an entry stops the record slideshow and shows that file; the binding is cleared
    ''' first so the record binding cannot take the picture back.
    ''' </summary>
    Private Sub ListBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDown
        Try
            'Detiene el pase de imagen
            FotoPictureBox.DataBindings.Clear()

            Timer1.Enabled = False
            FotoPictureBox.ImageLocation = ListBox1.Text
            ToolStripStatusLabel4.Text = ListBox1.Text

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' On release, unless Lgenecarpeta is checked, shows the image and file sizes in the status bar
    ''' and writes the displayed image to Provisional.Jpeg in the startup folder.
    ''' </summary>
    Private Sub ListBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseUp

        Try

            If Form1.Lgenecarpeta.Checked = True Then Exit Sub
            If FotoPictureBox.Image Is Nothing Then Exit Sub
            Dim img As Image = FotoPictureBox.Image
            Dim ancho As String = FotoPictureBox.Image.Width.ToString
            Dim alto As String = FotoPictureBox.Image.Height.ToString
            ToolStripStatusLabel3.Text = "Ancho: " & ancho & "  Alto: " & alto
            'ruta y nombre temporal para que nos libere
            'Imagen original
            img.Save(Application.StartupPath & "\Provisional.Jpeg")

            'para observar el tamaño en Mb
            Dim infoReader As System.IO.FileInfo
            ' The file size is read from the listed path, not from the saved copy.
            infoReader = New System.IO.FileInfo(ListBox1.Text)
            ' Kilobytes are rounded to a whole number before dividing again: a 2,621,440-byte file
            ' gives 2560 Kb and 2.50 Mb.
            Dim tamanioKb As Double = infoReader.Length / 1024 'Kb
            Dim resultado As Double = CInt(tamanioKb) / 1024 ' Mb
            ToolStripStatusLabel3.Text = "Ancho: " & ancho & "  Alto: " & alto & "    Tamaño: " & Format(resultado, "###,###,##0.00") & " Mb  -  " & CInt(infoReader.Length / 1024).ToString & " Kb"
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Wheel down selects the next entry and wheel up the previous. On Error Resume Next swallows
    ''' the error from stepping past the last entry; stepping up from the first gives -1, which
    ''' clears the selection.
    ''' </summary>
    Private Sub ListBox1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseWheel
        If e.Delta < 0 Then
            On Error Resume Next
            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
        End If
        If e.Delta > 0 Then
            On Error Resume Next
            ListBox1.SelectedIndex = ListBox1.SelectedIndex - 1
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Empties the file list and, when sound is on, plays borrar.wav.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListBox1.Items.Clear() 'Borra todo
        If Form1.ActivaSonido.Checked = False Then
        Else
            On Error Resume Next
            'Borrando - sonido
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        If FotoPictureBox.Image Is Nothing Then
            MsgBox("No se puede, no hay imagen", 64)
            Exit Sub
        End If

        Try

            ' Rotate180FlipX gives the same result as RotateNoneFlipY, a vertical flip, made on a copy
            ' (libgdiplus leaves an image that has been drawn unflipped).
            FotoPictureBox.Image = FotoPictureBox.Image.Clone()
            FotoPictureBox.Image.RotateFlip(RotateFlipType.Rotate180FlipX)
            FotoPictureBox.Refresh()

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Each tick flips Label3, making it blink while Timer3 runs. The Exit Sub after hiding is
    ''' needed: without it the second test would find the label hidden and show it again in the same
    ''' tick.
    ''' </summary>
    Private Sub Timer3_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer3.Elapsed
        If Label3.Visible = True Then
            Label3.Visible = False
            Exit Sub
        End If

        If Label3.Visible = False Then
            Label3.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Stop and rewind: disables all three timers, restores the idle button images and a steady
    ''' Label3, moves to the first record and recentres the picture if it is in AutoSize mode.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        Try
            Button11.Image = Button10.Image
            Timer1.Enabled = False
            Timer2.Enabled = False

            ToolStripButton1.Image = Button20.Image
            Timer3.Enabled = False
            Label3.Visible = True

            PajarosBindingSource.MoveFirst()

            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ToolStripButton10_Click(sender, e)
            End If

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If


        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' The same stop as ToolStripButton2, but the current record is kept.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            Button11.Image = Button10.Image 'que sea Pause o negro
            Timer2.Enabled = False
            Timer1.Enabled = False
            ToolStripButton1.Image = Button20.Image ' mandar pause
            Timer3.Enabled = False
            Label3.Visible = True

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If

        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Starts the record slideshow, which Timer1_Elapsed advances one record per tick while Timer3
    ''' blinks Label3; at least two records are required.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If PajarosBindingSource.Count <= 1 Then
                MsgBox("Imposible, sin registros para la función", MsgBoxStyle.Information)
                Exit Sub
            End If
            Button11.Image = Button10.Image 'que sea negra
            Timer2.Enabled = False
            ' With Lgenecarpeta unchecked the picture comes from the records' Foto field through
            ' an ImagenEnlace binding, cleared first so the control holds only that one; with it
            ' checked the picture is loaded from the path in CantoTextBox.
            If Form1.Lgenecarpeta.Checked = False Then
                FotoPictureBox.DataBindings.Clear()
                FotoPictureBox.DataBindings.Add(New ImagenEnlace(PajarosBindingSource, "Foto"))
            End If

            If Form1.Lgenecarpeta.Checked = True Then
                FotoPictureBox.DataBindings.Clear()
                FotoPictureBox.ImageLocation = CantoTextBox.Text
            End If
            ToolStripButton1.Image = Button4.Image 'que sea negra
            Timer3.Enabled = True
            Label3.Visible = False
            Timer1.Enabled = True

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub
#Region "        GUARDAR   "

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        If FotoPictureBox.Image Is Nothing Then
            MsgBox("No existe una imagen ?", MsgBoxStyle.Information)
            Exit Sub
        End If

        Try
            If FotoPictureBox.Image IsNot Nothing Then
                'Guarda imagen
                dlgSave = New SaveFileDialog
                dlgSave.Filter = "Mapas de bits (*.bmp)|*.bmp|Imágenes JPG (*.jpg)|*.jpg"
                dlgSave.Title = "Guarda la imagen como..."
                Dim resultado As DialogResult = dlgSave.ShowDialog
                If resultado = Windows.Forms.DialogResult.OK Then
                    nombreImg = dlgSave.FileName
                    ' The save format follows the file name ending, whatever its case; a name
                    ' ending in neither writes no file. The sound plays even when the dialog is
                    ' cancelled.
                    If nombreImg.EndsWith("jpg", System.StringComparison.OrdinalIgnoreCase) Then FotoPictureBox.Image.Save(nombreImg, System.Drawing.Imaging.ImageFormat.Jpeg)
                    If nombreImg.EndsWith("bmp", System.StringComparison.OrdinalIgnoreCase) Then FotoPictureBox.Image.Save(nombreImg, System.Drawing.Imaging.ImageFormat.Bmp)
                End If
            End If

            If Form1.ActivaSonido.Checked = False Then
            Else
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
            End If
        Catch ex As Exception
            ' Unlike most handlers here, a save failure is shown with its description and number
            ' before being cleared.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try


    End Sub

    ''' <summary>
    ''' Copies the image through fnClipboard; guardar.wav plays only if that call returns without an
    ''' error, since it comes first.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click


        If FotoPictureBox.Image Is Nothing Then
            MsgBox("Imposible, no existe una imagen ", MsgBoxStyle.Information)
            Exit Sub
        End If



        Try
            If FotoPictureBox.Image IsNot Nothing Then

                fnClipboard()


                If Form1.ActivaSonido.Checked = False Then
                Else
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
                End If
            End If

        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Opens the Windows Printers folder through rundll32; On Error Resume Next keeps a failure to
    ''' start it from raising an error.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        If Form1.ActivaSonido.Checked = False Then
        Else
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        On Error Resume Next
        'Abre verntana impresoras
        Call Shell("RunDll32.exe SHELL32.DLL,SHHelpShortcuts_RunDLL PrintersFolder")
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click

        If Form1.ActivaSonido.Checked = False Then
        Else
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
        ' ImageToPrint must be set before the preview opens, because pDoc_PrintPage draws that
        ' image; the preview is shown maximised at 75 percent.
        ImageToPrint = FotoPictureBox.Image
        ppd.Document = pDoc
        ppd.WindowState = FormWindowState.Maximized
        ppd.PrintPreviewControl.Zoom = 0.75

        ppd.Text = "CuniCria"
        'Visualizamos la ventana de impresión
        ppd.ShowDialog()
    End Sub

    ''' <summary>
    ''' Timer1 tick: moves to the next record, reloads the picture from its path in folder mode,
    ''' updates the status bar, recentres an AutoSize picture and ends the show on the last record.
    ''' </summary>
    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        Try
            PajarosBindingSource.MoveNext()
            If Form1.Lgenecarpeta.Checked = True Then
                ' Mono keeps a loaded picture when the location is emptied (a rabbit with no photo).
                FotoPictureBox.Image = Nothing
                FotoPictureBox.ImageLocation = CantoTextBox.Text
            End If

            If FotoPictureBox.Image Is Nothing Then
                ToolStripStatusLabel4.Text = "Sin image"
            Else
                ToolStripStatusLabel4.Text = VariedadTextBox.Text
                ToolStripStatusLabel3.Text = "Ancho " & FotoPictureBox.Image.Width.ToString() _
                     & "  -  Alto " & FotoPictureBox.Image.Height.ToString()
            End If

            If FotoPictureBox.SizeMode = PictureBoxSizeMode.AutoSize Then
                ToolStripButton10_Click(sender, e)
            End If

            ' The position text is one-based and is compared with the count after conversion, so
            ' with 10 records the show stops on the tick that reaches the tenth.
            If BindingNavigatorPositionItem.Text = PajarosBindingSource.Count Then
                Timer1.Enabled = False
                ToolStripStatusLabel3.Text = "Finalizado"
                ToolStripButton1.Image = Button20.Image ' mandar pause
                Timer3.Enabled = False
                Label3.Visible = True
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Timer2 tick: selects the next file in ListBox1 and shows it, ending with "Finalizado" and a
    ''' steady Label3 once the last entry is selected. In folder mode tamañodeimagen is skipped and
    ''' the status text stays as set here.
    ''' </summary>
    Private Sub Timer2_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed

        Try

            ' This is tested before stepping, so the index never passes the last entry; with an
            ' empty list and no selection, Count 0 equals -1 + 1 and the show ends at once.
            If ListBox1.Items.Count = ListBox1.SelectedIndex + 1 Then
                ToolStripStatusLabel3.Text = "Finalizado"
                Timer3.Enabled = False
                Label3.Visible = True

                Timer2.Enabled = False
                Button11.Image = Button10.Image
                Exit Sub
            End If

            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1

            FotoPictureBox.ImageLocation = ListBox1.Text
            ToolStripStatusLabel4.Text = ListBox1.Text
            ToolStripStatusLabel3.Text = "X Y - Mb / Kb)"

            If Form1.Lgenecarpeta.Checked = True Then
                Exit Sub
            End If

            'Actualiza el tamaño
            tamañodeimagen()

        Catch ex As Exception
            Err.Clear()
        End Try


    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
