Partial Public Class Ampliar
    Inherits System.Windows.Forms.Form

    Private Sub CantoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CantoTextBox.TextChanged
        Try
            ' The two tests are exact opposites, so direfoto mirrors the canto text only while
            ' GroupBox1 is shown and Form1.Lgenecarpeta is checked, and is blanked in every other
            ' case.
            If GroupBox1.Visible = True AndAlso Form1.Lgenecarpeta.Checked = True Then
                direfoto.Text = Me.CantoTextBox.Text
            End If
            If GroupBox1.Visible = False Or Form1.Lgenecarpeta.Checked = False Then
                direfoto.Text = ""
            End If
        Catch ex As Exception
            ' Any exception here is discarded, so direfoto keeps whatever value it held before.
            Err.Clear()
        End Try
    End Sub


    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        If PajarosDataGridView.RowCount = 0 Then Exit Sub
        My.Computer.Clipboard.Clear()

        ' Selecting every cell is what makes GetClipboardContent export the whole grid, and the
        ' grid stays fully selected afterwards.
        PajarosDataGridView.SelectAll()         '  Selecciona todas las celdas del  DataGrid
        If PajarosDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(PajarosDataGridView.GetClipboardContent())
                If Form1.ActivaSonido.Checked = True Then
                    ' The sound plays only after the clipboard write succeeded, and a playback
                    ' failure is swallowed separately so it never reaches the outer message box.
                    Try : My.Computer.Audio.Play(Application.StartupPath & "\Resource\guardar.wav", AudioPlayMode.Background) : Catch ex As Exception : Err.Clear()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        If PajarosDataGridView.RowCount = 0 Then Exit Sub
        Try
            Clipboard.Clear()
            ' If there is no current cell or its value is Nothing, the exception is swallowed and
            ' the clipboard stays empty from the Clear above.
            Clipboard.SetText(PajarosDataGridView.CurrentCell.Value.ToString)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub ToolStripMenuItem14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        If PajarosDataGridView.RowCount = 0 Then Exit Sub
        My.Computer.Clipboard.Clear()

        ' Unlike the copy-all handler, only the user's existing selection is exported; with
        ' nothing selected the clipboard is left cleared and no sound plays.
        If PajarosDataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(PajarosDataGridView.GetClipboardContent())
                If Form1.ActivaSonido.Checked = True Then
                    Try : My.Computer.Audio.Play(Application.StartupPath & "\Resource\avanceNuevo.wav", AudioPlayMode.Background) : Catch ex As Exception : Err.Clear()
                    End Try
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

End Class
