' Manages the photo of the current record in PajarosDataGridView: it loads a photo from a file,
' deletes it, copies and pastes it, restores it, and saves it through PajarosTableAdapter. Before
' a photo is shown, it can be re-encoded as JPEG according to three track bars. A check box
' chooses one of two storage modes: with Lgenecarpeta checked only the file path is kept in
' CantoTextBox and shown through fotoAve.ImageLocation, otherwise fotoAve.Image is bound to the
' Foto column of PajarosBindingSource. PictureBox5 and PictureBox16 are always toggled together as
' a shared marker: PictureBox16 showing means the picture changed and is not saved, and clicking
' it writes the change and flips the marker back. Menu items forward to the button handlers, and
' closing the form checks for unsaved changes and stores the grid's column order and widths.
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Printing
Imports System.Data.Sql
Imports System.Management

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores either the picture or the quality settings, tested in order: folder mode first,
    ''' then an unsaved change in database mode, otherwise the three track bars go back to their
    ''' defaults. Each of the first two cases exits early, so only one runs per click.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Try

            If Lgenecarpeta.Checked Then

                ' The row index is taken before Fill because refilling the table moves the grid's
                ' current row; it is reapplied afterwards so the same record stays selected.
                Dim positionrow As String = PajarosDataGridView.CurrentRow.Index
                Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
                ' In folder mode the picture comes from the path in CantoTextBox, so any binding
                ' to the Foto column is dropped before ImageLocation reloads it from disk.
                fotoAve.DataBindings.Clear()
                PajarosDataGridView.Rows(positionrow).Selected = True
                PajarosDataGridView.CurrentCell = PajarosDataGridView.Rows(positionrow).Cells(0)
                PictureBox5.Visible = True
                PictureBox16.Visible = False
                fotoAve.ImageLocation = (CantoTextBox.Text)
                tamañodeimagen()

                'sonido
                If ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
                Else
                End If
                Exit Sub
            End If

            ' PictureBox5 hidden means an unsaved picture change; rebinding fotoAve to the Foto
            ' column shows the stored image again and so discards that change.
            If PictureBox5.Visible = False Then
                fotoAve.DataBindings.Clear()
                fotoAve.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))
                PictureBox5.Visible = True
                PictureBox16.Visible = False
                tamañodeimagen()

                'sonido
                If ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
                Else
                End If
                Exit Sub
            End If

            ' Defaults are JPEG quality 50, reduction step 5 (multiplied by 10 in Button20_Click,
            ' giving 50% of the original size) and resolution step 0, which keeps the original
            ' size.
            TrackBar1ave.Value = "50"
            Label37.Text = "Compresión: 50%"
            TrackBar3ave.Value = "5"
            Label35.Text = "Reducir: 50%"
            TrackBar2ave.Value = "0"
            Label38.Text = "Resolución original"

            ' SaveSetting writes these values under MyApp\FormSettings in the current user's VB
            ' program settings in the registry, so the defaults persist to the next run.
            SaveSetting("MyApp", "FormSettings", "compresionimageavex", TrackBar1ave.Value)
            SaveSetting("MyApp", "FormSettings", "resolucionimageavex", TrackBar2ave.Value)
            SaveSetting("MyApp", "FormSettings", "reducirimageavex", TrackBar3ave.Value)
            tamañodeimagen()

            'sonido
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\retroceso.wav", AudioPlayMode.Background)
            Else
            End If

        Catch ex As Exception
            ' Any failure here, such as a missing current row, is swallowed without a message.
            Err.Clear()
        End Try


    End Sub

    ''' <summary>
    ''' Scans the codecs from ImageCodecInfo.GetImageDecoders and returns the first whose FormatID
    ''' equals the Guid of the requested format, or Nothing when none matches; Button20_Click passes
    ''' the result straight to Bitmap.Save.
    ''' </summary>
    Private Function GetEncoder(ByVal format As ImageFormat) As ImageCodecInfo

        Dim codecs As ImageCodecInfo() = ImageCodecInfo.GetImageDecoders()

        Dim codec As ImageCodecInfo
        For Each codec In codecs
            If codec.FormatID = format.Guid Then
                Return codec
            End If
        Next codec
        Return Nothing

    End Function

    ''' <summary>
    ''' Loads a picture for the current record. Folder mode only stores and shows a path; otherwise
    ''' the track bars pick the route: show the file unchanged, re-encode at a JPEG quality, scale
    ''' by a percentage, or resize to a fixed resolution, the last three writing Provisional.Jpeg in
    ''' the startup folder and showing that file.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' With no rows there is no record to attach the picture to, so the handler stops before
        ' opening any dialog.
        If PajarosDataGridView.RowCount = 0 Then
            MsgBox("Imposible, no hay registros de conejos para <Insertar imagen> . .  Crea primero un registro del conejo", MsgBoxStyle.Information, ) : Exit Sub
        End If

        ' Puts the size label back to its placeholder text for the picture about to be chosen.
        Label4.Text = "X Y - Mb/Kb"

        Try

            If Lgenecarpeta.Checked Then


                OpenFileDialog2.Title = "Abrir imágenes . . . "
                OpenFileDialog2.FileName = ""
                OpenFileDialog2.RestoreDirectory = True
                If OpenFileDialog2.ShowDialog = DialogResult.Cancel Then Exit Sub

                CantoTextBox.Text = OpenFileDialog2.FileName

                ' Paths longer than 245 characters are rejected and the text box emptied, so only
                ' a path within that limit is kept for the record.
                If CantoTextBox.TextLength > 245 Then
                    MsgBox("La dirección de la imagen supera el máximo de caracteres permitidos, crea una carpeta para las imágenes en un lugar más accesible para facilitar su dirección. La imagen no ha sido admitida", vbInformation, "CuniCria, dirección no valida para la imágen. . .")
                    CantoTextBox.Text = ""
                    Exit Sub
                End If

                ' The file is shown directly from its path and PictureBox16 is made visible to
                ' mark the change as unsaved.
                fotoAve.ImageLocation = (OpenFileDialog2.FileName)
                PictureBox5.Visible = False
                PictureBox16.Visible = True

                'sonido
                If ActivaSonido.Checked = True Then
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                Else
                End If
                Exit Sub
            End If

            ' With all three track bars at zero the chosen file is shown as it is, with no
            ' re-encoding.
            If TrackBar1ave.Value = "0" And TrackBar3ave.Value = "0" And TrackBar2ave.Value = "0" Then
                Cursor = Cursors.WaitCursor
                OpenFileDialog1.Title = "Insertar imagen del conejo"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True

                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Cursor = Cursors.Default : Exit Sub

                fotoAve.ImageLocation = (OpenFileDialog1.FileName)

                PictureBox5.Visible = False
                PictureBox16.Visible = True
                Cursor = Cursors.Default
            End If

            ' The track bar values are compared with string literals, which VB converts for a
            ' numeric comparison, so > "0" means any positive setting. This branch changes quality
            ' only, keeping the picture's size.
            If TrackBar1ave.Value > "0" And TrackBar3ave.Value = "0" And TrackBar2ave.Value = "0" Then
                Cursor = Cursors.WaitCursor

                OpenFileDialog1.Title = "Insertar imagen del conejo"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True

                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Cursor = Cursors.Default : Exit Sub

                ' Copying into bm2 and disposing bm releases the lock GDI+ keeps on the source
                ' file for as long as a Bitmap loaded from it exists.
                Dim bm As New Bitmap(OpenFileDialog1.FileName)
                Dim bm2 As New Bitmap(bm)
                bm.Dispose()

                Dim myImageCodecInfo2 As ImageCodecInfo

                myImageCodecInfo2 = GetEncoder(ImageFormat.Jpeg)

                Dim myEncoder2 As System.Drawing.Imaging.Encoder
                myEncoder2 = System.Drawing.Imaging.Encoder.Quality

                Dim myEncoderParameters2 As New EncoderParameters(1)

                ' The quality parameter takes the track bar value directly, so a setting of 50
                ' saves at JPEG quality 50.
                Dim myEncoderParameter2 As New EncoderParameter(myEncoder2, CLng(TrackBar1ave.Value))

                myEncoderParameters2.Param(0) = myEncoderParameter2
                ' Every re-encoding route overwrites the same Provisional.Jpeg in the startup
                ' folder, and fotoAve then loads that file by path.
                bm2.Save(IO.Path.Combine(Application.StartupPath, "Provisional.Jpeg"), myImageCodecInfo2, myEncoderParameters2)
                bm2.Dispose()

                fotoAve.ImageLocation = (IO.Path.Combine(Application.StartupPath, "Provisional.Jpeg"))
                PictureBox5.Visible = False
                PictureBox16.Visible = True

                Cursor = Cursors.Default
            End If

            ' This block and the resolution block below are separate If statements, not ElseIf, so
            ' with both a reduction and a resolution set the file dialog opens twice and the
            ' second result overwrites Provisional.Jpeg.
            If TrackBar3ave.Value > "0" Then
                Cursor = Cursors.WaitCursor

                OpenFileDialog1.Title = "Insertar imagen del conejo"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True

                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Cursor = Cursors.Default : Exit Sub

                Dim bm As New Bitmap(OpenFileDialog1.FileName)
                ' multi is a percentage of the original size: step 5 gives 50, so a 4000x3000
                ' picture becomes 2000x1500. The / is floating division and the result is rounded
                ' when stored in the Integer.
                Dim multi As Integer = TrackBar3ave.Value * 10
                Dim anchom As Integer
                Dim altura As Integer

                If TrackBar3ave.Value = "0" Then
                    altura = bm.Height
                    anchom = bm.Width
                Else
                    altura = bm.Height * multi / 100
                    anchom = bm.Width * multi / 100
                End If

                Dim bm2 As New Bitmap(bm, anchom, altura)
                bm.Dispose()

                Dim myImageCodecInfo2 As ImageCodecInfo

                myImageCodecInfo2 = GetEncoder(ImageFormat.Jpeg)

                Dim myEncoder2 As System.Drawing.Imaging.Encoder
                myEncoder2 = System.Drawing.Imaging.Encoder.Quality

                Dim nCompression2 As Long
                Dim myEncoderParameters2 As New EncoderParameters(1)

                ' A quality setting of 0 means no compression was asked for, so 100 is used; for
                ' example compression 0 with reduction 5 saves a half-size picture at quality 100.
                If TrackBar1ave.Value = "0" Then
                    nCompression2 = 100
                Else
                    nCompression2 = TrackBar1ave.Value
                End If

                Dim myEncoderParameter2 As New EncoderParameter(myEncoder2, nCompression2)

                myEncoderParameters2.Param(0) = myEncoderParameter2
                bm2.Save(IO.Path.Combine(Application.StartupPath, "Provisional.Jpeg"), myImageCodecInfo2, myEncoderParameters2)
                bm2.Dispose()

                fotoAve.ImageLocation = (IO.Path.Combine(Application.StartupPath, "Provisional.Jpeg"))
                PictureBox5.Visible = False
                PictureBox16.Visible = True

                Cursor = Cursors.Default
            End If


            If TrackBar2ave.Value > "0" Then
                Cursor = Cursors.WaitCursor

                OpenFileDialog1.Title = "Insertar imagen del conejo"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True

                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Cursor = Cursors.Default : Exit Sub

                ' Steps 1 to 5 map to 1024x768, 800x600, 640x480, 460x340 and 320x240, regardless
                ' of the source's aspect ratio. Any other value leaves both sizes at zero, so the
                ' Bitmap constructor throws and the outer Catch shows the error.
                Dim Anchox As Long
                Dim alturay As Long
                If TrackBar2ave.Value = "1" Then
                    Anchox = 1024
                    alturay = 768
                End If
                If TrackBar2ave.Value = "2" Then
                    Anchox = 800
                    alturay = 600
                End If
                If TrackBar2ave.Value = "3" Then
                    Anchox = 640
                    alturay = 480
                End If
                If TrackBar2ave.Value = "4" Then
                    Anchox = 460
                    alturay = 340
                End If
                If TrackBar2ave.Value = "5" Then
                    Anchox = 320
                    alturay = 240
                End If

                Dim bm As New Bitmap(OpenFileDialog1.FileName)
                Dim bm2 As New Bitmap(bm, CInt(Anchox), CInt(alturay))
                bm.Dispose()

                Dim myImageCodecInfo2 As ImageCodecInfo

                myImageCodecInfo2 = GetEncoder(ImageFormat.Jpeg)

                Dim myEncoder2 As System.Drawing.Imaging.Encoder
                myEncoder2 = System.Drawing.Imaging.Encoder.Quality

                Dim nCompression2 As Long
                Dim myEncoderParameters2 As New EncoderParameters(1)

                ' Same quality rule as the reduction branch: 0 becomes 100, any other value is
                ' used as given.
                If TrackBar1ave.Value = "0" Then
                    nCompression2 = 100
                Else
                    nCompression2 = TrackBar1ave.Value
                End If

                Dim myEncoderParameter2 As New EncoderParameter(myEncoder2, nCompression2)

                myEncoderParameters2.Param(0) = myEncoderParameter2
                bm2.Save(IO.Path.Combine(Application.StartupPath, "Provisional.Jpeg"), myImageCodecInfo2, myEncoderParameters2)
                bm2.Dispose()

                fotoAve.ImageLocation = (IO.Path.Combine(Application.StartupPath, "Provisional.Jpeg"))
                Cursor = Cursors.Default
            End If

            ' Whatever route ran, the marker now shows an unsaved change until PictureBox16_Click
            ' saves it.
            PictureBox5.Visible = False
            PictureBox16.Visible = True


            'sonido
            If ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            Else
            End If

        Catch ex As Exception
            ' Shows the error text followed by its number and restores the default cursor, which a
            ' failing branch may have left as the wait cursor.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .") : Err.Clear()
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Saves pending changes: Validate and EndEdit push the controls' values into the current row,
    ''' Update writes the Pajaros table to the database and Fill reloads it. The grid row index B is
    ''' captured first and reselected after the reload, and the markers return to the saved state.
    ''' </summary>
    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click

        Try
            Dim B As Integer
            If PajarosDataGridView.RowCount = 0 Then Exit Sub

            If PajarosDataGridView.RowCount <> 0 Then
                B = PajarosDataGridView.CurrentCell.RowIndex
            End If


            Cursor = Cursors.WaitCursor
            Me.Validate()
            Me.PajarosBindingSource.EndEdit()
            Me.PajarosTableAdapter.Update(Me.AviCDatosDataSet.Pajaros)
            Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
            ' AcceptChanges marks the rows of the Parejas table as unchanged without writing them
            ' to the database.
            Me.AviCDatosDataSet.Tables("Parejas").AcceptChanges()
            PictureBox5.Visible = True
            PictureBox16.Visible = False
            Cursor = Cursors.Default

            ' If the reload returns fewer rows than B + 1, Rows(B) throws and the Catch reports
            ' the error after the data has already been written.
            If PajarosDataGridView.RowCount <> 0 Then
                PajarosDataGridView.Rows(B).Selected = True
                PajarosDataGridView.CurrentCell = PajarosDataGridView.Rows(B).Cells(0)
            End If
            tamañodeimagen()

            'sonido
            If ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            Else
            End If

        Catch ex As Exception
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Critical, "CuniCria Error . . .")
            Err.Clear() : Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Clears the picture in fotoAve and marks it unsaved; nothing reaches the database until
    ''' PictureBox16_Click saves. With no picture loaded the handler does nothing.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            If fotoAve.Image IsNot Nothing Then

                ' The image is disposed before the reference is dropped so its GDI+ resources are
                ' freed at once rather than at collection.
                fotoAve.Image.Dispose()
                fotoAve.Image = Nothing
                PictureBox5.Visible = False
                PictureBox16.Visible = True

                If Lgenecarpeta.Checked = True Then
                    ' In folder mode the path is emptied too, so saving leaves the record with no
                    ' picture path.
                    CantoTextBox.Text = ""
                Else
                End If
                Label4.Text = "X Y - Mb/Kb"

                'sonido
                If ActivaSonido.Checked = True Then
                    Try
                        My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                Else
                End If
            End If
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Forwards to PictureBox16_Click so the menu item and the marker picture save the same way;
    ''' the next three menu items forward to their buttons likewise.
    ''' </summary>
    Private Sub GuardarCambiosEnLasFotosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarCambiosEnLasFotosToolStripMenuItem.Click
        PictureBox16_Click(sender, e)
    End Sub

    Private Sub AToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AToolStripMenuItem1.Click
        Button20_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Button14_Click(sender, e)
    End Sub

    Private Sub RestablecerCalidadDeImagenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestablecerCalidadDeImagenToolStripMenuItem.Click
        Button33_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Restores the picture like Button33_Click but takes the mode from Laágenesdatos: checked
    ''' rebinds fotoAve to the Foto column, unchecked refills the table, reselects the current row
    ''' and reloads the picture from the path in CantoTextBox. Both arms set the markers to the
    ''' saved state.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Try

            If Laágenesdatos.Checked Then
                fotoAve.DataBindings.Clear()
                fotoAve.DataBindings.Add(New System.Windows.Forms.Binding("IMAGE", Me.PajarosBindingSource, "Foto", True))
                PictureBox5.Visible = True
                PictureBox16.Visible = False
            Else
            End If

            If Laágenesdatos.Checked = False Then
                ' The row index is kept across Fill because refilling moves the grid's current
                ' row.
                Dim positionrow As String = PajarosDataGridView.CurrentRow.Index
                Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
                PajarosDataGridView.Rows(positionrow).Selected = True
                PajarosDataGridView.CurrentCell = PajarosDataGridView.Rows(positionrow).Cells(0)

                PictureBox5.Visible = True
                PictureBox16.Visible = False
                fotoAve.ImageLocation = (CantoTextBox.Text)
                tamañodeimagen()
            Else
            End If
            'sonido
            If ActivaSonido.Checked = True Then
                My.Computer.Audio.Play(Application.StartupPath & "\Resource\borrar.wav", AudioPlayMode.Background)
            Else
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Shows a hand cursor while the picture's context menu is open.
    ''' </summary>
    Private Sub fotosAve_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles fotosAve.Opening
        fotosAve.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This and the following MouseMove handlers put help text for the control under the pointer
    ''' into ayudas.
    ''' </summary>
    Private Sub Button33_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button33.MouseMove
        ayudas.Text = ("Restablecer valores de origen y deshacer cambios no guadados en la imagen")
    End Sub

    Private Sub Button20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button20.MouseMove
        ayudas.Text = ("Insertar imagen del conejo")
    End Sub

    Private Sub Button14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseMove
        ayudas.Text = ("Eliminar imagen del conejo")
    End Sub

    ''' <summary>
    ''' Clicking the saved marker saves nothing; it only calls tamañodeimagen.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        tamañodeimagen()
    End Sub

    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        ayudas.Text = ("Guardar cambios en la imagen")
    End Sub

    Private Sub PictureBox16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseMove
        ayudas.Text = ("Guardar cambios en la imagen")
    End Sub

    ''' <summary>
    ''' Copies the shown picture to the clipboard and enables the paste item; with no picture
    ''' nothing happens.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Try
            If fotoAve.Image IsNot Nothing Then
                Clipboard.SetImage(fotoAve.Image)
                ToolStripMenuItem23.Enabled = True
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Paste replaces fotoAve's picture with the clipboard image and marks it unsaved, then
    ''' disables the paste item again, so each copy made here allows one paste. If the clipboard
    ''' holds no image, GetImage returns Nothing and the picture is cleared.
    ''' </summary>
    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Try
            fotoAve.Image = Clipboard.GetImage
            PictureBox5.Visible = False
            PictureBox16.Visible = True
            ToolStripMenuItem23.Enabled = False
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripButton21 being enabled is taken as a sign of unsaved changes; answering No sets
    ''' e.Cancel so the form stays open.
    ''' </summary>
    Private Sub Form1Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If ToolStripButton21.Enabled = True Then
            If MessageBox.Show("Hay cambios sin guardar deseas salir de todas formas?", "CuniCria información ", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If

        ' The column layout is saved whether or not the close was cancelled. Display order is
        ' stored for columns 0 to 9 and widths for columns 0 to 10; if any column index is
        ' missing, the exception skips the remaining saves and is swallowed.
        If ConserPosición.Checked = True Then
            Try
                SaveSetting("MyApp", "FormSettings", "colnacriadorx", PajarosDataGridView.Columns(0).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnajaulax", PajarosDataGridView.Columns(1).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnapajarox", PajarosDataGridView.Columns(2).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnaanillax", PajarosDataGridView.Columns(3).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnaañox", PajarosDataGridView.Columns(4).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnasexox", PajarosDataGridView.Columns(5).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnavariedadx", PajarosDataGridView.Columns(6).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnaestadox", PajarosDataGridView.Columns(7).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnacostox", PajarosDataGridView.Columns(8).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "colnapadresx", PajarosDataGridView.Columns(9).DisplayIndex)
                SaveSetting("MyApp", "FormSettings", "anchocriadorx", PajarosDataGridView.Columns(0).Width)
                SaveSetting("MyApp", "FormSettings", "anchojaulax", PajarosDataGridView.Columns(1).Width)
                SaveSetting("MyApp", "FormSettings", "anchopajarox", PajarosDataGridView.Columns(2).Width)
                SaveSetting("MyApp", "FormSettings", "anchoanillax", PajarosDataGridView.Columns(3).Width)
                SaveSetting("MyApp", "FormSettings", "anchoañox", PajarosDataGridView.Columns(4).Width)
                SaveSetting("MyApp", "FormSettings", "anchosexox", PajarosDataGridView.Columns(5).Width)
                SaveSetting("MyApp", "FormSettings", "anchovariedadx", PajarosDataGridView.Columns(6).Width)
                SaveSetting("MyApp", "FormSettings", "anchoestadox", PajarosDataGridView.Columns(7).Width)
                SaveSetting("MyApp", "FormSettings", "anchocostox", PajarosDataGridView.Columns(8).Width)
                SaveSetting("MyApp", "FormSettings", "anchopadresx", PajarosDataGridView.Columns(9).Width)
                SaveSetting("MyApp", "FormSettings", "anchomarcarx", PajarosDataGridView.Columns(10).Width)
            Catch ex As Exception
                Err.Clear()
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Does nothing; the closing checks run in Form1Closing.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
