Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mono leaves bound boxes showing the old values when a grid cell of the current sale changes, and the
    ''' save would write those back over the cell; this shows the new values in the detail panel.
    ''' </summary>
    Private Sub VentasDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VentasDataGridView.CellValueChanged
        VentasBindingSource.ResetCurrentItem()
    End Sub
End Class
