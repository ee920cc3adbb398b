''' <summary>
''' Shows one image full screen in PictureBox1 and lets the user turn, mirror or copy it from a
''' context menu, while a double-click or the exit menu item closes the form. Rotations and flips
''' change the image object itself and are followed by a repaint. Each flip first replaces the shown
''' image with a copy of it.
''' </summary>
Public Class visorsolo

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sets the result to OK before closing, so a caller that opened the form with ShowDialog
        ' receives OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        Me.Close()

    End Sub

    Private Sub SalirDePantallaCompletaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalirDePantallaCompletaToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Girar90ªALaDerechaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Girar90ªALaDerechaToolStripMenuItem.Click
        On Error Resume Next
        ' Turns the shown image in place by 90 degrees clockwise, so four turns bring it back;
        ' with no image, On Error Resume Next skips the failure.
        PictureBox1.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
        ' RotateFlip alters the bitmap without notifying the picture box, so it is repainted by
        ' hand.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Mirrors left to right; repeating it restores the original. libgdiplus leaves an image that has been drawn
    ''' unflipped, so the flips work on a copy of the shown image.
    ''' </summary>
    Private Sub InvertirHorizontalToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvertirHorizontalToolStripMenuItem1.Click
        On Error Resume Next
        PictureBox1.Image = PictureBox1.Image.Clone()
        PictureBox1.Image.RotateFlip(Drawing.RotateFlipType.RotateNoneFlipX)
        PictureBox1.Refresh()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        On Error Resume Next
        PictureBox1.Image = PictureBox1.Image.Clone()
        ' A 180-degree turn followed by a left-to-right mirror comes to a top-to-bottom flip, so
        ' using it twice restores the original.
        PictureBox1.Image.RotateFlip(Drawing.RotateFlipType.Rotate180FlipX)
        PictureBox1.Refresh()
    End Sub


    Private Function fnClipboard()

        ' Passing True keeps the image on the clipboard after the application exits; the bitmap is
        ' then read back and returned.
        Clipboard.SetDataObject(PictureBox1.Image, True)
        Dim iData As IDataObject = Clipboard.GetDataObject
        Return iData.GetData(DataFormats.Bitmap)

    End Function

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If PictureBox1.Image IsNot Nothing Then
            fnClipboard()
        End If

    End Sub

    Private Sub ContextMenuStrip2_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' Switches to the hand cursor over the menu each time it opens.
        ContextMenuStrip2.Cursor = System.Windows.Forms.Cursors.Hand

    End Sub

    Private Sub visorsolo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
