Partial Public Class facturas
    Inherits System.Windows.Forms.Form

    Private Sub ArchivoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArchivoToolStripMenuItem.Click

    End Sub

    Private Sub OpcionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpcionesToolStripMenuItem.Click

    End Sub

    Private Sub ImpuestoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpuestoToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Each item puts the cursor in its box with the text selected, so the next keystrokes replace it.
    ''' </summary>
    Private Sub CambiarElValorDelImpuestoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiarElValorDelImpuestoToolStripMenuItem.Click
        ToolStripTextBox1.Focus()
        ToolStripTextBox1.SelectionStart = 0
        ToolStripTextBox1.SelectionLength = Len(ToolStripTextBox1.Text)
    End Sub

    Private Sub NúmeroDeFacturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NúmeroDeFacturaToolStripMenuItem.Click
        ToolStripTextBox6.Focus()
        ToolStripTextBox6.SelectionStart = 0
        ToolStripTextBox6.SelectionLength = Len(ToolStripTextBox6.Text)
    End Sub

    Private Sub ClienteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClienteToolStripMenuItem.Click
        ToolStripTextBox8.Focus()
        ToolStripTextBox8.SelectionStart = 0
        ToolStripTextBox8.SelectionLength = Len(ToolStripTextBox8.Text)
    End Sub

    Private Sub TotalToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalToolStripMenuItem1.Click
        ToolStripTextBox9.Focus()
        ToolStripTextBox9.SelectionStart = 0
        ToolStripTextBox9.SelectionLength = Len(ToolStripTextBox9.Text)
    End Sub

    Private Sub BindingNavigatorPositionItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.Click

    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged

    End Sub

End Class
