' Form code for a photo viewer bound to the Pajaros table. On load it fills that table, sets both
' timers from NumericUpDown2 and can jump to a record chosen on Form1 or Ampliar. Toolbar buttons
' mirror the shown image or fit it into Panel1 by stretching or zooming. Each fit button lights
' one of PictureBox10, PictureBox2 and PictureBox3 as a mode marker. A status-bar routine reports
' the image's size.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO
Imports System.Data.SqlServerCe
Partial Public Class Visor
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Shows the photo's width, height and file size in the status bar. The size is measured by
  ''' saving the image to Provisional.Jpeg in the startup folder and reading that file's length, so
  ''' it is the size of the re-saved file. When that save fails, the status shows only the width
  ''' and height.
  ''' </summary>
  Function tamañodeimagen() As Integer
    Dim Altoimagen As String
    Dim Anchoimagen As String
    Try
      If FotoPictureBox.Image Is Nothing Then
        ' With no image, the label shows a placeholder instead of a size.
        ToolStripStatusLabel3.Text = "X Y - Mb/Kb"
      End If
      If FotoPictureBox.Image Is Nothing = False Then
        Dim bm As Image
        Dim tamañoenmb As Double
        Dim archivobuscado As FileInfo


        bm = FotoPictureBox.Image

        Anchoimagen = FotoPictureBox.Image.Width.ToString
        Altoimagen = FotoPictureBox.Image.Height.ToString
        ToolStripStatusLabel3.Text = "Ancho: " & Anchoimagen & "  Alto: " & Altoimagen

        ' Provisional.Jpeg is overwritten on every call.
        bm.Save(Application.StartupPath & "\Provisional.Jpeg")


        archivobuscado = New FileInfo(Application.StartupPath & "\Provisional.Jpeg")

        ' The length is rounded to whole Kb before dividing again. For example, 2,621,440 bytes
        ' gives 2560 Kb and 2.50 Mb.
        tamañoenmb = CInt(archivobuscado.Length / 1024) / 1024



        ToolStripStatusLabel3.Text = "Ancho: " & Anchoimagen & "  Alto: " & Altoimagen & "    Tamaño: " & Format$(tamañoenmb, "###,###,##0.00") & " Mb  -  " & CInt(archivobuscado.Length / 1024).ToString & " Kb"

      End If
    Catch ex As Exception

    End Try
  End Function

  Private Sub Visor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    ' Both timers are stopped so their ticks do not keep running after the form has closed.
    Timer1.Enabled = False
    Timer2.Enabled = False
  End Sub

  Private Sub Visor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    pDoc = New PrintDocument
    psd = New PageSetupDialog
    ppd = New PrintPreviewDialog

    Me.PajarosTableAdapter.Fill(Me.AviCDatosDataSet.Pajaros)
    ' NumericUpDown2 holds seconds and Interval takes milliseconds, so a value of 3 gives 3000.
    Timer1.Interval = NumericUpDown2.Value * 1000
    Timer2.Interval = NumericUpDown2.Value * 1000
    cursorimage = False

    ' The value "1" means the record comes from Form1's IDpajaros and "2" means it comes from
    ' Ampliar's. It is reset to "0" so a later load does not jump again.
    If cargarposicionfoto = "1" Then
      cargarposicionfoto = "0"
      ' Any error from Find or from setting Position is ignored, and the binding keeps the
      ' position it had after Fill.
      On Error Resume Next
      Me.PajarosBindingSource.Position = Me.PajarosBindingSource.Find("IDpajaros", Form1.IDpajarosTextBox.Text)
    End If

    If cargarposicionfoto = "2" Then
      cargarposicionfoto = "0"
      On Error Resume Next
      Me.PajarosBindingSource.Position = Me.PajarosBindingSource.Find("IDpajaros", Ampliar.IDpajarosTextBox.Text)
    End If
  End Sub
  Private Sub PajarosBindingNavigator_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Me.Cursor = System.Windows.Forms.Cursors.Hand
  End Sub
  Private Function fnClipboard()

    ' Passing True keeps the image on the clipboard after the application exits. The bitmap is
    ' then read back from the clipboard and returned.
    Clipboard.SetDataObject(FotoPictureBox.Image, True)
    Dim objData As IDataObject = Clipboard.GetDataObject()
    Return (objData.GetData(DataFormats.Bitmap))

  End Function

  Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
    Try
      If FotoPictureBox.Image Is Nothing Then
        MsgBox("No se puede, no hay imagen", MsgBoxStyle.Information)
        Exit Sub
      End If

      If FotoPictureBox.Image Is Nothing = False Then
        ' RotateFlip changes the Image object itself. The PictureBox is not told about the change,
        ' so it must be refreshed to redraw. libgdiplus leaves an image that has been drawn
        ' unflipped, so the flip works on a copy of the shown image.
        FotoPictureBox.Image = FotoPictureBox.Image.Clone()
        FotoPictureBox.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
        FotoPictureBox.Refresh()
      End If
      If Form1.ActivaSonido.Checked = True Then
        ' Background play lets the click return without waiting for the sound.
        My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
      End If
    Catch ex As Exception
      Err.Clear()
    End Try
  End Sub
  Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
    If FotoPictureBox.Image Is Nothing Then
      Exit Sub
    End If
    Try
      PictureBox10.BackColor = Color.Transparent
      PictureBox2.BackColor = Color.Transparent
      ' PictureBox3 is lit to mark stretch mode.
      PictureBox3.BackColor = Color.Lime

      ' cursorimage is cleared when the fit changes, matching its state after Visor_Load.
      If cursorimage = True Then
        cursorimage = False
      End If
      ' Moving the picture to the panel's origin at the panel's size undoes any earlier offset or
      ' resizing before the fit is applied.
      FotoPictureBox.Top = 0
      FotoPictureBox.Left = 0
      FotoPictureBox.Size = Panel1.Size
      ' StretchImage fills the panel without keeping the aspect ratio.
      FotoPictureBox.SizeMode = PictureBoxSizeMode.StretchImage
      If Form1.ActivaSonido.Checked = True Then
        My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
      End If
    Catch ex As Exception
      Err.Clear()
    End Try
  End Sub

  Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
    If FotoPictureBox.Image Is Nothing Then
      Exit Sub
    End If
    Try
      ' PictureBox10 is lit to mark zoom mode.
      PictureBox10.BackColor = Color.Lime
      PictureBox2.BackColor = Color.Transparent
      PictureBox3.BackColor = Color.Transparent
      If cursorimage = True Then
        cursorimage = False
      End If
      FotoPictureBox.Top = 0
      FotoPictureBox.Left = 0
      FotoPictureBox.Size = Panel1.Size
      ' Zoom keeps the aspect ratio, so bars can show where the image and panel shapes differ.
      FotoPictureBox.SizeMode = PictureBoxSizeMode.Zoom
      If Form1.ActivaSonido.Checked = True Then
        My.Computer.Audio.Play(Application.StartupPath & "\Resource\Operadores.wav", AudioPlayMode.Background)
      End If
    Catch ex As Exception
      Err.Clear()
    End Try
  End Sub

End Class
