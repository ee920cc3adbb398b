' Handles the facturas form's menu and navigator events. Four menu items share one handler that
' puts the cursor in the text box of the clicked item's drop-down and selects all of its text. The
' other handlers have empty bodies and do nothing when their events fire.
Partial Public Class facturas
    Inherits System.Windows.Forms.Form

    Private Sub ArchivoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArchivoToolStripMenuItem.Click

    End Sub

    Private Sub OpcionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpcionesToolStripMenuItem.Click

    End Sub

    Private Sub ImpuestoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpuestoToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Each item puts the cursor in the box of its drop-down with the text selected, so the next keystrokes replace it.
    ''' </summary>
    Private Sub CambiarElValorDelImpuestoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiarElValorDelImpuestoToolStripMenuItem.Click, NúmeroDeFacturaToolStripMenuItem.Click, ClienteToolStripMenuItem.Click, TotalToolStripMenuItem1.Click
        ' The clicked item's first drop-down entry must be a ToolStripTextBox, because the
        ' assignment narrows a ToolStripItem to it. Any other first entry throws
        ' InvalidCastException, and an item with no drop-down entries throws
        ' ArgumentOutOfRangeException.
        Dim caja As ToolStripTextBox = CType(sender, ToolStripMenuItem).DropDownItems(0)
        caja.Focus()
        caja.SelectionStart = 0
        ' Len gives 0 for a Nothing text, so a box with no text gets an empty selection rather
        ' than an error.
        caja.SelectionLength = Len(caja.Text)
    End Sub

    Private Sub BindingNavigatorPositionItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.Click

    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged

    End Sub

End Class
