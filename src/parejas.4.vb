' Event handlers for a Windows Forms screen of pairs and litters records. The female picture box
' can be loaded with a file path stored in a text box, or with a JPEG that is recompressed and
' resized according to three track bars. Other handlers clear that picture, reset the pairs and
' litters grids, open helper forms after writing a mode value into one of their controls, show a
' print preview, and write the temporada, Parejas, Puestas and Crias tables back through their
' table adapters. Form1.Lgenecarpeta decides how the picture is handled. Form1.ActivaSonido turns
' on a feedback sound, and any failure to play that sound is ignored.
Imports System.Drawing.Imaging
Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a picture into fotodelamadre and swaps PictureBox5 out for PictureBox16. With
    ''' Form1.Lgenecarpeta checked, only the chosen path is kept and nothing is recompressed.
    ''' Otherwise the track bars decide the processing: TrackBar1 sets the JPEG quality, TrackBar3
    ''' sets a percentage scale and TrackBar2 picks a fixed size. Processed images are written to
    ''' Provisional.Jpeg in the startup folder and shown from there.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Stops early when the pairs grid is empty, so a picture is only taken while there are
        ' pair records.
        If ParejasDataGridView.RowCount = 0 Then
            MsgBox("Imposible, no hay registros de parejas para <Insertar imagen> . .   ", MsgBoxStyle.Information)
            Exit Sub
        End If

        'para macho solo tengo que cambiar de posicion una linea, la que dice textbox "textboxdelamadre"
        ' y por supuesto los campos "fotodemadre" etc hasta "fotodelpadre" despues del 
        'picturebox16 no llevan codigo, solo invisibilidad a los correspondientes visibles.para madre

        Try


            ' In path mode the file itself is not opened. Its full path becomes the second line of
            ' Tratamiento1TextBox, and the handler returns before the track-bar branches and the
            ' sound.
            If Form1.Lgenecarpeta.Checked = True Then
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

                Dim dire4(2) As String
                ' The assignment replaces the three-slot array with the text box's lines. ReDim
                ' Preserve then forces exactly three slots, so index 1 exists even when the box
                ' had fewer lines. Any lines beyond the third are dropped when the text is joined
                ' back.
                dire4 = Tratamiento1TextBox.Lines
                ReDim Preserve dire4(2)
                dire4(1) = OpenFileDialog1.FileName
                ' Paths longer than 245 characters are refused before anything is written, and the
                ' text box keeps its old content.
                If dire4(1).Length > 245 Then
                    MsgBox("La dirección de la imagen supera el máximo de caracteres permitidos, crea una carpeta para las imágenes en un lugar más accesible para facilitar su dirección. La imagen no ha sido admitida", MsgBoxStyle.Information, "CuniCria, dirección no valida para la imágen. . .")
                    Exit Sub
                End If

                Tratamiento1TextBox.Text = Join(dire4, vbNewLine)
                fotodelamadre.ImageLocation = dire4(1)
                PictureBox5.Visible = False
                PictureBox16.Visible = True

                Exit Sub
            End If


            ' The numeric track-bar values are compared with string literals, which are converted
            ' to numbers. The branches below are separate Ifs rather than ElseIfs. With TrackBar3
            ' and TrackBar2 both above zero, the user is asked for a file twice, and the second
            ' save overwrites Provisional.Jpeg.
            If TrackBar1.Value = "0" And TrackBar3.Value = "0" And TrackBar2.Value = "0" Then
                Me.Cursor = Cursors.WaitCursor
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' With all three bars at zero, the chosen file is shown directly from its original
                ' location, with no copy or recompression.
                fotodelamadre.ImageLocation = OpenFileDialog1.FileName
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                Me.Cursor = Cursors.Default
            End If


            'para seleccionar SOLO LA ESCALA DE CALIDAD
            If TrackBar1.Value > "0" And TrackBar3.Value = "0" And TrackBar2.Value = "0" Then
                Me.Cursor = Cursors.WaitCursor
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Me.Cursor = Cursors.Default : Exit Sub

                ' The file is opened and copied into a second bitmap, and the first bitmap is
                ' disposed straight away. GDI+ keeps a file locked while a Bitmap built from it is
                ' alive, so this releases the source before the copy is saved.
                Dim imagen8 As New Bitmap(OpenFileDialog1.FileName)
                Dim imagen4 As New Bitmap(imagen8)
                imagen8.Dispose()
                Dim info7 As ImageCodecInfo = GetEncoder(ImageFormat.Jpeg)
                Dim calidad6 As Encoder = Encoder.Quality
                Dim parametro2 As EncoderParameters = New EncoderParameters(1)
                ' The raw TrackBar1 value becomes the JPEG quality and is passed as a Long, which
                ' picks the EncoderParameter overload the Quality encoder expects. A value of 40,
                ' for example, saves at quality 40 out of 100.
                Dim calidadparametro As EncoderParameter = New EncoderParameter(calidad6, CType(TrackBar1.Value, Long))
                parametro2.Param(0) = calidadparametro
                ' Every processing branch writes to the same fixed file name, so each new image
                ' replaces the previous temporary one.
                imagen4.Save(Application.StartupPath & "\Provisional.Jpeg", info7, parametro2)
                imagen4.Dispose()
                fotodelamadre.ImageLocation = Application.StartupPath & "\Provisional.Jpeg"
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                Me.Cursor = Cursors.Default

            End If
            '/////////////////////////////////////////////////////////////////////

            'para seleccionar TODO O SOLO ESCALA DE TAMAÑO
            If TrackBar3.Value > "0" Then
                Me.Cursor = Cursors.WaitCursor
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Me.Cursor = Cursors.Default : Exit Sub

                Dim imagencomp As New Bitmap(OpenFileDialog1.FileName)

                ' Each TrackBar3 step is ten percent of the original size. A value of 5 gives
                ' reduc 50, which makes a 1200 x 800 photo 600 x 400.
                Dim reduc As Integer = CType(TrackBar3.Value * 10, Integer)
                Dim altura, ancho As Integer
                If TrackBar3.Value = "0" Then
                    altura = imagencomp.Height
                    ancho = imagencomp.Width
                Else
                    ' The slash is floating-point division, and assigning the result to Integer
                    ' rounds it. With reduc 50, a height of 1001 gives 500.5, which rounds to even
                    ' and becomes 500.
                    altura = imagencomp.Height * reduc / 100
                    ancho = imagencomp.Width * reduc / 100

                End If

                'La reduccion que pide el primer parametro a la funcion bitmap es el tamaño total en pixeles de la imagen
                Dim imagen6 As New Bitmap(imagencomp, ancho, altura)
                imagencomp.Dispose()
                'Procedimiento para guardar con calidad
                Dim info6 As ImageCodecInfo = GetEncoder(ImageFormat.Jpeg)
                Dim calidad5 As Encoder = Encoder.Quality
                Dim parametro1 As EncoderParameters = New EncoderParameters(1)
                Dim calidadparametro2 As EncoderParameter
                Dim ca As Long
                'esto solo por si se elige solo la calidad a bajar, esto es el limite de calidad
                If TrackBar1.Value = "0" Then
                    ca = 100
                Else
                    ca = CType(TrackBar1.Value, Long)
                End If
                calidadparametro2 = New EncoderParameter(calidad5, ca)
                parametro1.Param(0) = calidadparametro2
                imagen6.Save(Application.StartupPath & "\Provisional.Jpeg", info6, parametro1)
                imagen6.Dispose()

                'Referenciamos la imagen que acabamos de guardar y la visualizamos
                fotodelamadre.ImageLocation = Application.StartupPath & "\Provisional.Jpeg"
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                Me.Cursor = Cursors.Default
            End If
            '/////////////////////////////////////////////////////////////////////

            'para seleccionar SOLO LA BARRA deslizante DE ESCALA AL 50%,75,100
            If TrackBar2.Value > "0" Then

                Me.Cursor = Cursors.WaitCursor
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                Dim ancho As Long
                Dim alto As Long

                ' TrackBar2 steps 1 to 5 map to fixed sizes from 1024 x 768 down to 320 x 240. Any
                ' other value leaves both sizes at zero. The source aspect ratio is ignored, so a
                ' portrait photo is stretched to the landscape size.
                If TrackBar2.Value = "1" Then
                    ancho = 1024
                    alto = 768
                End If

                If TrackBar2.Value = "2" Then
                    ancho = 800
                    alto = 600
                End If

                If TrackBar2.Value = "3" Then
                    ancho = 640
                    alto = 480
                End If

                If TrackBar2.Value = "4" Then
                    ancho = 460
                    alto = 340
                End If

                If TrackBar2.Value = "5" Then
                    ancho = 320
                    alto = 240
                End If


                'Creamos un objeto bitmap a partir de la imagen
                Dim imagenorigen As New Bitmap(OpenFileDialog1.FileName)
                ' The Long sizes are cast back to Integer for the Bitmap constructor. The source
                ' bitmap is disposed as soon as the scaled copy exists, which releases the file.
                Dim imagen3 As New Bitmap(imagenorigen, CType(ancho, Integer), CType(alto, Integer))
                imagenorigen.Dispose()
                'Procedimiento para guardar con calidad
                Dim info3 As ImageCodecInfo = GetEncoder(ImageFormat.Jpeg)
                Dim calidad4 As Encoder = Encoder.Quality
                Dim parametro As EncoderParameters = New EncoderParameters(1)
                Dim calidadparametro1 As EncoderParameter
                Dim cal1 As Long
                'esto solo por si se elige solo la calidad a bajar, esto es el limite de calidad
                If TrackBar1.Value = "0" Then
                    cal1 = 100
                Else
                    cal1 = CType(TrackBar1.Value, Long)
                End If
                calidadparametro1 = New EncoderParameter(calidad4, cal1)
                parametro.Param(0) = calidadparametro1
                imagen3.Save(Application.StartupPath & "\Provisional.Jpeg", info3, parametro)
                imagen3.Dispose()

                ' This branch does not switch the picture boxes itself. The visibility lines after
                ' the sound do it for every path that was not cancelled.
                fotodelamadre.ImageLocation = Application.StartupPath & "\Provisional.Jpeg"
                Me.Cursor = Cursors.Default

            End If
            ' This is reached only in the non-path mode, after any branch that did not cancel. A
            ' failure to play the sound is cleared, so it never reaches the outer error handler.
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", _
              AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
            PictureBox5.Visible = False
            PictureBox16.Visible = True
        Catch vex As Exception
            ' The message shows the error's description followed by its number. The cursor is
            ' reset here because the error may have come while the wait cursor was showing.
            MsgBox(Err.Description() & CStr(Err.Number), MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Hover handlers like this one only put a help text into the ayudas label for the button under
    ''' the mouse.
    ''' </summary>
    Private Sub Button23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button23.MouseMove
        ayudas.Text = "Insertar imagen de la hembra"
    End Sub


    ''' <summary>
    ''' Clears the female picture in the way that matches how it was stored. The image object is
    ''' disposed in direct mode, and the path line is blanked in path mode. Both modes reset Label41
    ''' and copy Button13's image into PictureBox18. Any error is cleared without a message.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Try
            If Form1.Lgenecarpeta.Checked = False Then
                ' The image is disposed only when one is loaded, so clearing an empty box does
                ' nothing in this mode.
                If fotodelamadre.Image Is Nothing = False Then
                    fotodelamadre.Image.Dispose()
                    fotodelamadre.Image = Nothing
                    PictureBox5.Visible = False
                    PictureBox16.Visible = True
                    Label41.Text = "X Y - Mb/Kb"
                    PictureBox18.Image = Button13.Image
                End If
            End If

            If Form1.Lgenecarpeta.Checked = True Then
                ' The same three-slot treatment is used as when the path was inserted. Only line
                ' index 1 is blanked, so the other lines of Tratamiento1TextBox survive.
                Dim dire8(2) As String
                dire8 = Tratamiento1TextBox.Lines
                ReDim Preserve dire8(2)
                Label41.Text = "X Y - Mb/Kb"
                dire8(1) = ""
                TextBox24.Text = "2"
                Tratamiento1TextBox.Text = Join(dire8, vbNewLine)
                fotodelamadre.Image = Nothing
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                PictureBox18.Image = Button13.Image

            End If
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", _
              AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch vex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub Button22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button22.MouseMove
        ayudas.Text = "Eliminar imagen de la hembra"
    End Sub


    ''' <summary>
    ''' Undoes any filter and sort on the pairs list and reorders it by IDparejas ascending. The
    ''' first five columns go back to their designed order. The first four widths are set as
    ''' fractions of the form's width; with a form width of 1200 they become 60, 100, 300 and 133
    ''' pixels, since 133.33 is rounded when assigned.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ParejasBindingSource.RemoveFilter()
        ParejasBindingSource.RemoveSort()
        ParejasBindingSource.Sort = "IDparejas ASC"
        ParejasDataGridView.Columns(0).DisplayIndex = 0
        ParejasDataGridView.Columns(1).DisplayIndex = 1
        ParejasDataGridView.Columns(2).DisplayIndex = 2
        ParejasDataGridView.Columns(3).DisplayIndex = 3
        ParejasDataGridView.Columns(4).DisplayIndex = 4
        ParejasDataGridView.Columns(0).Width = Width / 20
        ParejasDataGridView.Columns(1).Width = Width / 12
        ParejasDataGridView.Columns(2).Width = Width / 4
        ParejasDataGridView.Columns(3).Width = Width / 9
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", _
              AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Does the same reset for the litters grid, but no sort is set after RemoveSort. The rows keep
    ''' the order the binding source gives them once the sort is gone, and only the first two widths
    ''' are set.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click

        PuestasBindingSource.RemoveFilter()
        PuestasBindingSource.RemoveSort()

        PuestasDataGridView.Columns(0).DisplayIndex = 0
        PuestasDataGridView.Columns(1).DisplayIndex = 1
        PuestasDataGridView.Columns(2).DisplayIndex = 2
        PuestasDataGridView.Columns(0).Width = Width / 35
        PuestasDataGridView.Columns(1).Width = Width / 13
        If Form1.ActivaSonido.Checked = True Then
            Try
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", _
              AudioPlayMode.Background)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the eliminar form in mode "1", written into its control text box, after setting the
    ''' cargainfopuesta flag. Nothing opens when the pairs grid has no rows.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If ParejasDataGridView.RowCount = 0 Then Exit Sub
        
        cargainfopuesta = True
        eliminar.control.Text = "1"
        eliminar.Show()
        eliminar.BringToFront()
    End Sub

    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        ayudas.Text = "Elimina la pareja seleccionada y sus datos "
    End Sub
    Private Sub Button28_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button28.MouseMove
        ayudas.Text = "Actualizar / refrescar el registro de parejas devuelve este a su estado original"
    End Sub

    ''' <summary>
    ''' Opens a maximized print preview of the pairs records. The shared imrpimircriasoparejas field
    ''' is set before SetupThePrinting runs, and the preview appears only when that call returns
    ''' True.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        If ParejasDataGridView.RowCount = 0 Then
            MsgBox("Imposible visualizar imprimir, no hay registros para ello . . .    " & Today, MsgBoxStyle.Information, "CuniCria, no se puede visualizar")
            Exit Sub
        End If
        Try

            ' This must be assigned before SetupThePrinting and before the preview renders, so
            ' that the pairs layout is chosen rather than another one.
            imrpimircriasoparejas = "imprimeparejas"

            If (SetupThePrinting()) Then

                Dim printPreviewDialog1 As New PrintPreviewDialog
                printPreviewDialog1.Document = PrintDocument1
                PrintDocument1.PrintController = New Printing.StandardPrintController ' under Mono a later preview is blank if the document keeps the controller an earlier preview set


                printPreviewDialog1.WindowState = FormWindowState.Maximized
                printPreviewDialog1.Icon = Form1.Icon
                printPreviewDialog1.Text = "CuniCria, vista preliminar"
                printPreviewDialog1.PrintPreviewControl.Zoom = 1.0
                If Form1.ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", _
                  AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                End If
                ' ShowDialog blocks until the preview is closed, so the dialog is disposed only
                ' after the user is done with it.
                printPreviewDialog1.ShowDialog()
                printPreviewDialog1.Dispose()
            End If
        Catch vex As Exception
            MsgBox(Err.Description() & CStr(Err.Number), MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub

    Private Sub Button27_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button27.MouseMove
        ayudas.Text = "Vista preliminar a la impresión del registro de parejas"
    End Sub

    ''' <summary>
    ''' This matches the pairs delete button but works on the litters grid. It writes mode "2" into
    ''' eliminar's control.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If PuestasDataGridView.RowCount = 0 Then Exit Sub
        
        cargainfopuesta = True
        eliminar.control.Text = "2"
        eliminar.Show()
        eliminar.BringToFront()
    End Sub

    Private Sub Button29_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button29.MouseMove
        ayudas.Text = "Elimina la camada seleccionada y sus datos "
    End Sub


    Private Sub Button29_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Move

    End Sub
    Private Sub Button31_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button31.MouseMove
        ayudas.Text = "Actualizar / refrescar el registro de camadas devuelve este a su estado original"
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button30_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ayudas.Text = "Vista preliminar a la impresión del registro de camadas"
    End Sub

    ''' <summary>
    ''' Opens the Criadores form after writing "2" into its controlcriadores box.
    ''' </summary>
    Private Sub Button14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Criadores.controlcriadores.Text = "2"
        Criadores.Show()
        Criadores.BringToFront()
    End Sub

    Private Sub Button14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseMove
        ayudas.Text = "Abre dialogo de criadores para asignar a la pareja"
    End Sub

    ''' <summary>
    ''' Selecting TabPage4 first means TabPage3 is reached through a real change of tab, so the tab
    ''' control raises its selection events even when TabPage3 was already showing. Aaviairo is then
    ''' shown on top.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        If ParejasDataGridView.RowCount = 0 Then
            MsgBox("No hay registros de parejas para esta función   CuniCria  " & Today, MsgBoxStyle.Information)
            Exit Sub
        End If
        TabControl2.SelectedTab = TabPage4
        TabControl2.SelectedTab = TabPage3
        Aaviairo.Show()
        Aaviairo.BringToFront()
    End Sub


    Private Sub Button10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseMove
        ayudas.Text = "Abre dialogo de conejos registrados en el criadero para asignar el macho"
    End Sub

    ''' <summary>
    ''' This follows the same steps as Button10: an empty-grid check, a tab switch through TabPage4
    ''' to TabPage3, then Aaviairo.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If ParejasDataGridView.RowCount = 0 Then
            MsgBox("No hay registros de parejas para esta función   CuniCria  " & Today, MsgBoxStyle.Information)
            Exit Sub
        End If
        TabControl2.SelectedTab = TabPage4
        TabControl2.SelectedTab = TabPage3
        Aaviairo.Show()
        Aaviairo.BringToFront()
    End Sub

    Private Sub Button13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseMove
        ayudas.Text = "Abre dialogo de conejos registradas en el criadero para asignar la hembra"
    End Sub

    ''' <summary>
    ''' Opens Variedades with mode "2" written into its TextBox1. Button12 does the same with "3".
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Variedades.TextBox1.Text = "2"
        Variedades.Show()
        Variedades.BringToFront()
    End Sub

    Private Sub Button11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseMove
        ayudas.Text = "Abre dialogo de razas para entrar el macho"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Variedades.TextBox1.Text = "3"
        Variedades.Show()
        Variedades.BringToFront()
    End Sub

    Private Sub Button12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseMove
        ayudas.Text = "Abre dialogo de razas para entrar la hembra"
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        todocria.Show()
    End Sub

    ''' <summary>
    ''' Saves all pending edits in the four bound tables. The current positions in the Crias and
    ''' Puestas grids are recorded first and restored by index afterwards. The index points to the
    ''' same position, not necessarily the same record, if rows were added or removed.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        cargainfopuesta = True
        Try
            ' The previewed picture box is put back behind PictureBox5 before saving.
            If PictureBox16.Visible = True Then
                PictureBox5.Visible = True
                PictureBox16.Visible = False
            End If
            Dim filabusca As Integer
            Dim columbusca As Integer
            Dim filabuscapuestas As Integer
            If CriasDataGridView.RowCount = 0 Then
            Else
                ' When a grid is empty its saved index stays at 0, and restoring is skipped for
                ' that grid later.
                filabusca = CType(CriasDataGridView.CurrentRow.Index, Integer)
                columbusca = CType(CriasDataGridView.CurrentCell.ColumnIndex, Integer)
            End If
            If PuestasDataGridView.RowCount = 0 Then
            Else
                filabuscapuestas = CType(PuestasDataGridView.CurrentCell.RowIndex, Integer)
            End If

            ' Validate commits the value in the control that has focus. Each EndEdit then pushes
            ' the binding source's pending edit into its DataRow, so the adapters below see the
            ' last typed change.
            Me.Validate()
            Me.TemporadaBindingSource.EndEdit()
            Me.ParejasBindingSource.EndEdit()
            Me.PuestasBindingSource.EndEdit()
            Me.CriasBindingSource.EndEdit()

            ' The tables are written one at a time, in this order. AcceptChanges after each update
            ' marks that table's rows as unchanged.
            Me.TemporadaTableAdapter.Update(Me.AviCDatosDataSet.temporada)
            AviCDatosDataSet.Tables("temporada").AcceptChanges()

            Me.ParejasTableAdapter.Update(Me.AviCDatosDataSet.Parejas)
            AviCDatosDataSet.Tables("Parejas").AcceptChanges()

            Me.PuestasTableAdapter.Update(Me.AviCDatosDataSet.Puestas)
            AviCDatosDataSet.Tables("Puestas").AcceptChanges()

            Me.CriasTableAdapter.Update(Me.AviCDatosDataSet.Crias)
            AviCDatosDataSet.Tables("Crias").AcceptChanges()

            ' Because the four tables above were already accepted, UpdateAll only finds pending
            ' changes in any other tables of the data set.
            Me.TableAdapterManager.UpdateAll(Me.AviCDatosDataSet)
            If PuestasDataGridView.RowCount = 0 Then
            Else
                ' The litters grid gets back both its row selection and its current cell. The
                ' crias grid gets back its exact row and column.
                PuestasDataGridView.Rows(filabuscapuestas).Selected = True
                PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(filabuscapuestas).Cells(0)
            End If
            If CriasDataGridView.RowCount = 0 Then
            Else
                CriasDataGridView.CurrentCell = CriasDataGridView.Rows(filabusca).Cells(columbusca)
            End If
            ' The save button and the status label are disabled, and the label reads "Sin cambios"
            ' until a new change is made. When the first tab of TabControl1 is showing,
            ' controbuenosymalos is called afterwards.
            ToolStripButton2.Enabled = False
            ToolStripStatusLabel5.Enabled = False
            ToolStripStatusLabel5.Text = "Sin cambios"
            If TabControl1.SelectedIndex = "0" Then
                controbuenosymalos()
            End If

            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", _
              AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If
        Catch vex As Exception
            MsgBox(Err.Description() & CStr(Err.Number), MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Opens eliminar in mode "1" like Button26. It does not check for empty grids and does not set
    ''' cargainfopuesta.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        eliminar.control.Text = "1"
        eliminar.Show()
        eliminar.BringToFront()
    End Sub
End Class
