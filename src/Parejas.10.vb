Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the report window from DataGridView3 and does nothing when that grid has no rows.
    ''' </summary>
    Private Sub Button60_Click(sender As System.Object, e As System.EventArgs) Handles Button60.Click
        If DataGridView3.RowCount = 0 Then
            Exit Sub
        End If
        ' With the VB default form instance, a closed form is created again on its next use, so an
        ' open report is replaced by a fresh window instead of being appended to.
        If Apliainforme.Visible = True Then
            Apliainforme.Close()
        End If

        Apliainforme.Show()
        Apliainforme.BringToFront()
        Apliainforme.GroupBox10.Visible = True
        Apliainforme.DataGridinforme.CellBorderStyle = DataGridView3.CellBorderStyle

        ' Widths are fractions of the report grid width adding up to about 78 percent (1/7 + 1/5 +
        ' 1/8 + 4/13). For a 910 pixel grid that gives 130, 182, 114 and four columns of 70; the
        ' Double results are rounded when stored in the Integer Width.
        Apliainforme.DataGridinforme.Columns(0).Width = Apliainforme.DataGridinforme.Width / 7
        Apliainforme.DataGridinforme.Columns(1).Width = Apliainforme.DataGridinforme.Width / 5
        Apliainforme.DataGridinforme.Columns(2).Width = Apliainforme.DataGridinforme.Width / 8
        Apliainforme.DataGridinforme.Columns(3).Width = Apliainforme.DataGridinforme.Width / 13
        Apliainforme.DataGridinforme.Columns(4).Width = Apliainforme.DataGridinforme.Width / 13
        Apliainforme.DataGridinforme.Columns(5).Width = Apliainforme.DataGridinforme.Width / 13
        Apliainforme.DataGridinforme.Columns(6).Width = Apliainforme.DataGridinforme.Width / 13
        Apliainforme.DataGridinforme.Rows.Clear()
        ' Copies only the first seven cells of each source row, matching the seven columns sized
        ' above.
        For Each fila As DataGridViewRow In DataGridView3.Rows
            Apliainforme.DataGridinforme.Rows.Add(fila.Cells(0).Value, fila.Cells(1).Value, fila.Cells(2).Value, fila.Cells(3).Value, fila.Cells(4).Value, fila.Cells(5).Value, fila.Cells(6).Value)
            ' Once On Error Resume Next runs, it stays active until the procedure ends, so from
            ' here on any failing statement is skipped, including the totals and the sound below.
            On Error Resume Next
            ' Moves the current cell down one row on each pass, and the next three lines copy the
            ' source row's back colour, fore colour and font onto whatever row is then current. If
            ' the target row does not exist, the error is skipped and the style lines act on the
            ' row that stayed current.
            Apliainforme.DataGridinforme.CurrentCell = Apliainforme.DataGridinforme(0, Apliainforme.DataGridinforme.CurrentCell.RowIndex + 1)
            Apliainforme.DataGridinforme.CurrentRow.DefaultCellStyle.BackColor = fila.DefaultCellStyle.BackColor
            Apliainforme.DataGridinforme.CurrentRow.DefaultCellStyle.ForeColor = fila.DefaultCellStyle.ForeColor
            Apliainforme.DataGridinforme.CurrentRow.DefaultCellStyle.Font = fila.DefaultCellStyle.Font
        Next
        ' Six total rows go after the data rows, with the caption in column 0 and the value in
        ' column 1; the remaining columns are left empty.
        Apliainforme.DataGridinforme.Rows.Add("T.Parejas :", TextBox8.Text)
        Apliainforme.DataGridinforme.Rows.Add("T.Camadas :", TextBox9.Text)
        Apliainforme.DataGridinforme.Rows.Add("T.Crías :", TextBox10.Text)
        Apliainforme.DataGridinforme.Rows.Add("T.Machos :", TextBox14.Text)
        Apliainforme.DataGridinforme.Rows.Add("T.Hembras :", TextBox15.Text)
        Apliainforme.DataGridinforme.Rows.Add("T.Muertos. :", TextBox16.Text)
        ' The same totals are also mirrored into the report form's own text boxes.
        Apliainforme.TextBox8.Text = TextBox8.Text
        Apliainforme.TextBox9.Text = TextBox9.Text
        Apliainforme.TextBox10.Text = TextBox10.Text
        Apliainforme.TextBox14.Text = TextBox14.Text
        Apliainforme.TextBox15.Text = TextBox15.Text
        Apliainforme.TextBox16.Text = TextBox16.Text
        ' Puts the report's selection back on the first row after the loop left it near the
        ' bottom.
        Apliainforme.DataGridinforme.CurrentCell = Apliainforme.DataGridinforme(0, 0)


        ' The sound plays only when the option on Form1 is checked, and a missing wav file is
        ' skipped by the error handling that is still active.
        If Form1.ActivaSonido.Checked = True Then
            On Error Resume Next
            My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub AñoTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles AñoTextBox.TextChanged
        ' Any edit of the year box sets cargainfopuesta to True; nothing in this handler ever sets
        ' it back to False.
        cargainfopuesta = True
    End Sub

    Private Sub Button66_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Writes a help message into the ayudas label while the pointer moves over the control.
        ayudas.Text = "Mostrar el registro en una ventana para mejor visualización "
    End Sub


    ''' <summary>
    ''' Searches the GDI+ codec list linearly for the entry whose FormatID equals the requested
    ''' format's Guid, and returns Nothing when no entry matches. The JPEG branches below pass the
    ''' result straight to Bitmap.Save.
    ''' </summary>
    Private Function GetEncoder(ByVal format As System.Drawing.Imaging.ImageFormat) As System.Drawing.Imaging.ImageCodecInfo
        Dim codecs As System.Drawing.Imaging.ImageCodecInfo() = System.Drawing.Imaging.ImageCodecInfo.GetImageDecoders()


        Dim codec As System.Drawing.Imaging.ImageCodecInfo
        For Each codec In codecs
            If codec.FormatID = format.Guid Then
                Return codec
            End If
        Next codec
        Return Nothing

    End Function


    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click

        ' A photo can only be inserted while the pairs grid has at least one record.
        If ParejasDataGridView.RowCount = 0 Then
            MsgBox("Imposible, no hay registros de parejas para <Insertar imagen> . .   ", MsgBoxStyle.Information)
            Exit Sub
        End If
        Try
            ' Folder mode stores only the file path in the record's text and ignores all three
            ' trackbars.
            If Form1.Lgenecarpeta.Checked = True Then
                Dim nombrearchivos() As String
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then

                    Exit Sub
                End If
                nombrearchivos = Tratamiento1TextBox.Lines
                ' ReDim Preserve forces exactly three elements. For a box holding just "a.jpg",
                ' the array becomes {"a.jpg", Nothing, Nothing}; any lines past the third are
                ' dropped.
                ReDim Preserve nombrearchivos(2)
                nombrearchivos(0) = OpenFileDialog1.FileName
                ' Paths over 245 characters are rejected before Tratamiento1TextBox is touched, so
                ' the stored paths stay as they were.
                If nombrearchivos(0).Length > 245 Then
                    MsgBox("La dirección de la imagen supera el máximo de caracteres permitidos, crea una carpeta para las imágenes en un lugar más accesible para facilitar su dirección. La imagen no ha sido admitida", MsgBoxStyle.Information, "CuniCria, dirección no valida para la imágen. . .")
                    Exit Sub

                End If
                ' Join writes the Nothing elements as empty lines, so the box always ends up with
                ' three lines: the father path, the mother path and a third line.
                Tratamiento1TextBox.Text = Join(nombrearchivos, vbNewLine)
                fotodelpadre.ImageLocation = nombrearchivos(0)
                ' Showing PictureBox16 in place of PictureBox5 marks an unsaved image change;
                ' PictureBox16_Click performs the save and swaps them back.
                PictureBox5.Visible = False
                PictureBox16.Visible = True


                Exit Sub
            End If

            ' The trackbar values are compared with strings, which VB converts to numbers. With
            ' all three at zero, the chosen file is shown as is, with no re-encoding.
            If TrackBar1.Value = "0" And TrackBar3.Value = "0" And TrackBar2.Value = "0" Then
                Me.Cursor = Cursors.WaitCursor
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                fotodelpadre.ImageLocation = OpenFileDialog1.FileName
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                Me.Cursor = Cursors.Default
            End If

            ' Quality only: the file is re-encoded at a JPEG quality equal to TrackBar1.Value,
            ' keeping its size.
            If TrackBar1.Value > "0" And TrackBar3.Value = "0" And TrackBar2.Value = "0" Then
                Me.Cursor = Cursors.WaitCursor
                Dim imagenEncode As System.Drawing.Bitmap
                Dim imagenOriginal As System.Drawing.Bitmap
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                imagenOriginal = New Bitmap(OpenFileDialog1.FileName)
                ' The copy is made so the original Bitmap, which holds its file open, can be
                ' disposed at once and the source file released.
                imagenEncode = New Bitmap(imagenOriginal)
                imagenOriginal.Dispose()
                Dim jgpEncoder As System.Drawing.Imaging.ImageCodecInfo = GetEncoder(System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim myEncoder1 As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.Quality
                Dim myEncoderParameters As New System.Drawing.Imaging.EncoderParameters(1)
                Dim myEncoderParameter As New System.Drawing.Imaging.EncoderParameter(myEncoder1, TrackBar1.Value)
                myEncoderParameters.Param(0) = myEncoderParameter

                ' Every re-encoding branch overwrites the same Provisional.Jpeg in the startup
                ' folder, and fotodelpadre then loads it from there.
                imagenEncode.Save(Application.StartupPath & "\Provisional.Jpeg", jgpEncoder, myEncoderParameters)
                imagenEncode.Dispose()
                fotodelpadre.ImageLocation = Application.StartupPath & "\Provisional.Jpeg"
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                Me.Cursor = Cursors.Default

            End If

            ' These blocks are separate If statements, not ElseIf. When TrackBar3 and TrackBar2
            ' are both above zero, the user picks a file twice, and the TrackBar2 result is the
            ' one left in fotodelpadre.
            If TrackBar3.Value > "0" Then

                Me.Cursor = Cursors.WaitCursor
                Dim imagenOriginal As Bitmap
                Dim width, height As Integer
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                imagenOriginal = New Bitmap(OpenFileDialog1.FileName)
                Dim indice As Integer = TrackBar3.Value
                ' porce is the percentage of the original size that is kept. TrackBar3 at 3 gives
                ' 30, so a 2000 x 1500 image becomes 600 x 450.
                Dim porce As Integer = indice * 10
                If TrackBar3.Value = "0" Then

                    height = imagenOriginal.Height
                    width = imagenOriginal.Width

                Else
                    ' The division yields a Double, which is rounded when assigned to the Integer,
                    ' for example 1001 * 30 / 100 = 300.3 becomes 300.
                    height = (imagenOriginal.Height * porce) / 100 'calcula el tamaño en nuevo (pixel)
                    width = (imagenOriginal.Width * porce) / 100
                End If

                'Al redimensionar puede producir cierta distorsión.
                Dim imgNV As New Bitmap(imagenOriginal, width, height)
                imagenOriginal.Dispose()


                Dim jgpEncoder As System.Drawing.Imaging.ImageCodecInfo = GetEncoder(System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim myEncoder1 As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.Quality
                Dim myEncoderParameters As New System.Drawing.Imaging.EncoderParameters(1)

                Dim calidad As Long
                ' A TrackBar1 value of zero means maximum quality 100 here, not the original
                ' file's quality.
                If TrackBar1.Value = "0" Then
                    calidad = 100
                Else
                    calidad = TrackBar1.Value
                End If

                Dim myEncoderParameter As New System.Drawing.Imaging.EncoderParameter(myEncoder1, calidad)
                myEncoderParameters.Param(0) = myEncoderParameter

                imgNV.Save(Application.StartupPath & "\Provisional.Jpeg", jgpEncoder, myEncoderParameters)
                imgNV.Dispose()
                fotodelpadre.ImageLocation = Application.StartupPath & "\Provisional.Jpeg"
                PictureBox5.Visible = False
                PictureBox16.Visible = True
                Me.Cursor = Cursors.Default

            End If
            If TrackBar2.Value > "0" Then
                Me.Cursor = Cursors.WaitCursor


                Dim imageOriginal As Bitmap
                Dim height As Long
                Dim width As Long
                OpenFileDialog1.Title = "Insertar imagen del macho"
                OpenFileDialog1.FileName = "CuniCria"
                OpenFileDialog1.RestoreDirectory = True
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then

                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                ' TrackBar2 selects one of five fixed sizes, which ignore the source's aspect
                ' ratio. A value outside 1 to 5 leaves width and height at 0, which the Bitmap
                ' constructor rejects, so control goes to the outer Catch.
                If TrackBar2.Value = "1" Then
                    width = 1024
                    height = 768
                End If
                If TrackBar2.Value = "2" Then
                    width = 800
                    height = 600
                End If
                If TrackBar2.Value = "3" Then
                    width = 640
                    height = 480
                End If
                If TrackBar2.Value = "4" Then
                    width = 460
                    height = 340
                End If

                If TrackBar2.Value = "5" Then
                    width = 320
                    height = 240
                End If
                ' Using disposes the source Bitmap right after scaling, so the chosen file is not
                ' left locked.
                Using origen As New Bitmap(OpenFileDialog1.FileName)
                    imageOriginal = New Bitmap(origen, width, height)
                End Using
                Dim jgpEncoder As System.Drawing.Imaging.ImageCodecInfo = GetEncoder(System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim myEncoder1 As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.Quality
                Dim myEncoderParameters As New System.Drawing.Imaging.EncoderParameters(1)
                Dim myEncoderParameter As System.Drawing.Imaging.EncoderParameter

                Dim calidad As Long
                If TrackBar1.Value = "0" Then
                    calidad = 100
                Else
                    calidad = TrackBar1.Value
                End If

                myEncoderParameter = New System.Drawing.Imaging.EncoderParameter(myEncoder1, calidad)
                myEncoderParameters.Param(0) = myEncoderParameter
                imageOriginal.Save(Application.StartupPath & "\Provisional.Jpeg", jgpEncoder, myEncoderParameters)
                imageOriginal.Dispose()
                fotodelpadre.ImageLocation = Application.StartupPath & "\Provisional.Jpeg"
                Me.Cursor = Cursors.Default

            End If

            ' Reached after every non-folder path that was not cancelled, so the save button is
            ' shown even when only the TrackBar2 branch ran.
            PictureBox5.Visible = False
            PictureBox16.Visible = True

            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

        Catch exc As Exception
            ' Reports the error number appended directly to its description and restores the
            ' cursor that a branch may have left as the wait cursor.
            MsgBox(Err.Description & Err.Number, MsgBoxStyle.Information, "CuniCria Error . . .")
            Err.Clear()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub TabControl2_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        Try
            ' Tab indexes are compared with strings. GetSetting uses the current text as its
            ' default, so a key that was never saved leaves the box unchanged.
            If TabControl2.SelectedIndex = "5" Then
                TextBox41.Text = GetSetting("MyApp", "FormSettings", "parefechabajaentex", TextBox41.Text)
                TextBox42.Text = GetSetting("MyApp", "FormSettings", "parecausabajaalorx", TextBox42.Text)
            End If
            If TabControl2.SelectedIndex = "5" Then
                ' Full-row selection on tab 5 lets whole litter rows be picked for removal, and
                ' the selection counter label restarts at 0.
                CriasDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                Label3.Text = "Gazapos seleccionados para dar de baja: 0"
            Else
                CriasDataGridView.SelectionMode = DataGridViewSelectionMode.CellSelect
            End If

            If TabControl2.SelectedIndex = "2" Then
                TextBox18.Text = GetSetting("MyApp", "FormSettings", "tratamientonota", TextBox18.Text)
                TextBox20.Text = GetSetting("MyApp", "FormSettings", "tratamientodias", TextBox20.Text)
                TextBox21.Text = GetSetting("MyApp", "FormSettings", "tratamientoinicio", TextBox21.Text)
                TextBox22.Text = GetSetting("MyApp", "FormSettings", "tratamientofinal", TextBox22.Text)
                ' An empty treatment end date is shown in blue as "Sin Fecha".
                If TextBox22.Text.ToString = "" Then
                    Label40.Text = "Sin Fecha"
                    Label40.ForeColor = Color.Blue
                End If
            End If

            If TabControl2.SelectedIndex = "1" Then
                FotosToolStripMenuItem.Enabled = True
                ' Each visit to tab 1 loads the magnifier cursor from the Resource folder. If the
                ' file is missing, New Cursor throws, and the outer Catch skips the rest of the
                ' photo setup without any message.
                fotodelpadre.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
                fotodelamadre.Cursor = New Cursor(Application.StartupPath & "\Resource\lupa.cur")
            Else
                FotosToolStripMenuItem.Enabled = False
            End If
            If TabControl2.SelectedIndex = "1" Then
                If Form1.Lgenecarpeta.Checked = True Then
                    ' Bindings are cleared first so that a data-bound Image does not override the
                    ' paths loaded below. Index 0 is the father and index 1 the mother, padded to
                    ' three elements as in Button20_Click.
                    fotodelpadre.DataBindings.Clear()
                    fotodelamadre.DataBindings.Clear()
                    Dim nuevona() As String
                    nuevona = Tratamiento1TextBox.Lines
                    ReDim Preserve nuevona(2)
                    Try
                        fotodelpadre.ImageLocation = nuevona(0)
                    Catch exc As Exception
                        fotodelpadre.Image = Nothing
                        Err.Clear()
                    End Try
                    Try
                        fotodelamadre.ImageLocation = nuevona(1)
                    Catch exc As Exception
                        fotodelamadre.Image = Nothing
                        Err.Clear()
                    End Try
                End If

                If Form1.Lgenecarpeta.Checked = False Then
                    ' In database mode, the Image property is bound to the FotoPadre and FotoMadre
                    ' columns with formatting enabled, so the stored bytes are converted to
                    ' images.
                    fotodelpadre.DataBindings.Add(New Binding("IMAGE", ParejasBindingSource, "FotoPadre", True))
                    fotodelamadre.DataBindings.Add(New Binding("IMAGE", ParejasBindingSource, "FotoMadre", True))



                End If
                ' The labels describe the current trackbar settings in the same terms the insert
                ' branches use: compression as TrackBar1 percent, the five fixed sizes, and
                ' reduction in steps of 10 percent up to 80.
                If Form1.Lgenecarpeta.Checked = False Then
                    If TrackBar1.Value = "0" Then
                        Label37.Text = "Compresión original "
                    Else
                        Label37.Text = "Compresión: " + TrackBar1.Value.ToString + "%"
                    End If

                    If TrackBar2.Value = "0" Then
                        Label38.Text = "Resolución original"
                    End If

                    If TrackBar2.Value = "1" Then
                        Label38.Text = "Resolución 1024 x 768"
                    End If
                    If TrackBar2.Value = "2" Then
                        Label38.Text = "Resolución 800 x 600"
                    End If
                    If TrackBar2.Value = "3" Then
                        Label38.Text = "Resolución 640 x 480"
                    End If

                    If TrackBar2.Value = "4" Then
                        Label38.Text = "Resolución 460 x 340"
                    End If


                    If TrackBar2.Value = "5" Then
                        Label38.Text = "Resolución 320 x 240"
                    End If

                    If TrackBar3.Value = "0" Then
                        Label35.Text = "Reducir: 0%"
                    End If

                    If TrackBar3.Value = "1" Then
                        Label35.Text = "Reducir: 10%"
                    End If

                    If TrackBar3.Value = "2" Then
                        Label35.Text = "Reducir: 20%"
                    End If

                    If TrackBar3.Value = "3" Then
                        Label35.Text = "Reducir: 30%"
                    End If

                    If TrackBar3.Value = "4" Then
                        Label35.Text = "Reducir: 40%"
                    End If
                    If TrackBar3.Value = "5" Then
                        Label35.Text = "Reducir: 50%"
                    End If
                    If TrackBar3.Value = "6" Then
                        Label35.Text = "Reducir: 60%"
                    End If
                    If TrackBar3.Value = "7" Then
                        Label35.Text = "Reducir: 70%"
                    End If
                    If TrackBar3.Value = "8" Then
                        Label35.Text = "Reducir: 80%"
                    End If

                    ' Leaves the handler once the photo tab is fully set up; only the database
                    ' mode reaches this line.
                    Exit Sub
                End If




            Else
                ' Leaving the photo tab removes the bindings, so re-entering it can add them again
                ' without binding the same property twice, which would throw.
                fotodelpadre.DataBindings.Clear()
                fotodelamadre.DataBindings.Clear()

            End If
        Catch exc As Exception
            ' Any error in tab switching is discarded without a message.
            Err.Clear()
        End Try
    End Sub
    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        Try
            ' TextBox24 holds 0 or 1 for the father and 2 for the mother, compared numerically.
            ' Non-numeric text throws, and the Catch below ignores that.
            If TextBox24.Text = 1 Or TextBox24.Text = 0 Then
                tamañodeimagenpadre()
                PictureBox18.Image = Button10.Image
            End If
            If TextBox24.Text = 2 Then

                PictureBox18.Image = Button13.Image
                tamañodeimagenmadre()

            End If

        Catch exc As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub PictureBox16_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox16.Click
        ' The current row indexes of both grids are kept because the Fill below reloads the table
        ' and moves the grid positions.
        Dim CelPa, CelPu As Integer
        Try
            If ParejasDataGridView.RowCount <> 0 Then
                CelPa = ParejasDataGridView.CurrentCell.RowIndex
            End If
            If PuestasDataGridView.RowCount <> 0 Then
                CelPu = PuestasDataGridView.CurrentCell.RowIndex
            End If

            Me.Cursor = Cursors.WaitCursor
            ' Validate and EndEdit push pending edits into the dataset before Update writes them.
            ' Fill then reloads the saved rows.
            Me.Validate()
            Me.ParejasBindingSource.EndEdit()
            Me.ParejasTableAdapter.Update(Me.AviCDatosDataSet.Parejas)
            Me.ParejasTableAdapter.Fill(Me.AviCDatosDataSet.Parejas)

            ' AcceptChanges marks the reloaded rows as unchanged, so a later Update does not send
            ' them again.
            Me.AviCDatosDataSet.Tables("Parejas").AcceptChanges()
            PictureBox5.Visible = True
            PictureBox16.Visible = False
            Me.Cursor = Cursors.Default
            If ParejasDataGridView.RowCount <> 0 Then
                ' The saved index is selected again. If the refill returned fewer rows, the index
                ' is out of range and control goes to the Catch.
                ParejasDataGridView.Rows.Item(CelPa).Selected = True
                ParejasDataGridView.CurrentCell = ParejasDataGridView.Rows(CelPa).Cells(0)
            End If
            If PuestasDataGridView.RowCount <> 0 Then
                PuestasDataGridView.Rows.Item(CelPu).Selected = True
                PuestasDataGridView.CurrentCell = PuestasDataGridView.Rows(CelPu).Cells(0)
            End If

            ' Restores the father or mother view according to TextBox24, using the same rule as
            ' PictureBox5_Click.
            If TextBox24.Text = 1 Or TextBox24.Text = 0 Then
                tamañodeimagenpadre()
                PictureBox18.Image = Button10.Image
            End If
            If TextBox24.Text = 2 Then

                PictureBox18.Image = Button13.Image
                tamañodeimagenmadre()
            End If
            If Form1.ActivaSonido.Checked = True Then
                Try
                    My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background)
                Catch ex As Exception
                    Err.Clear()
                End Try
            End If

        Catch exc As Exception
            ' PictureBox16 is still visible only if the failure happened before the boxes were
            ' swapped back, so save errors are shown while later reselection errors stay silent.
            If PictureBox16.Visible = True Then
                MsgBox(exc.Message, MsgBoxStyle.Information, "CuniCria Error . . .")
            End If
            Err.Clear()
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    Private Sub NodrizanotaTextBox_RightToLeftChanged(sender As Object, e As System.EventArgs)
    End Sub

    Private Sub NodrizanotaTextBox_TextChanged(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub PictureBox16_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseMove
        ' Help text shown in ayudas while the pointer is over the save button.
        ayudas.Text = "Guardar cambios en las imágenes"
    End Sub


End Class
