Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mono leaves bound boxes showing the old values when a grid cell of the current sale changes, and the
    ''' save would write those back over the cell; each box reads its value again (Mono's ResetCurrentItem reaches the
    ''' boxes only while their list manager is editing, which left a second sale's boxes stale).
    ''' </summary>
    Private Sub VentasDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VentasDataGridView.CellValueChanged
        For Each b As Binding In BindingContext(VentasBindingSource).Bindings : b.ReadValue() : Next
    End Sub
End Class
