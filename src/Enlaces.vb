''' <summary>
''' Mono's ContainerControl.Validate does nothing and its CurrencyManager.EndCurrentEdit reads no control, where
''' .NET's read what the bound controls show into the current row before a save. This does it for the controls
''' bound to one list that show another value than the row's. A column the program changed in the row since it
''' was read (a grid cell set by a picker) is left alone: Mono does not show such a change in the bound control.
''' </summary>
Module Enlaces
    Sub EscribirEnlaces(ByVal lista As BindingManagerBase)
        If lista.Position < 0 Then Exit Sub
        Dim fila As DataRow = CType(lista.Current, DataRowView).Row
        For Each b As Binding In lista.Bindings
            Dim campo As String = b.BindingMemberInfo.BindingField
            If fila.HasVersion(DataRowVersion.Original) AndAlso Not Object.Equals(fila(campo, DataRowVersion.Original), fila(campo)) Then Continue For
            If Convert.ToString(CallByName(b.Control, b.PropertyName, CallType.Get)) <> Convert.ToString(fila(campo)) Then b.WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' Deletes the row of the list a grid row shows, the other selected rows staying selected: so does .NET's
    ''' DataGridView.Rows.Remove for a bound grid, while Mono's only takes the row off the grid (and Mono's grid
    ''' clears its selection when the current row goes). A cell being edited is ended first: Mono deletes another row
    ''' than the one being edited.
    ''' </summary>
    Sub Quitar(ByVal fila As DataGridViewRow)
        Dim grid As DataGridView = fila.DataGridView
        grid.EndEdit()
        Dim otras = grid.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) CType(r.DataBoundItem, DataRowView).Row).ToList()
        CType(fila.DataBoundItem, DataRowView).Delete()
        For Each r As DataGridViewRow In grid.Rows
            If otras.Contains(CType(r.DataBoundItem, DataRowView).Row) Then r.Selected = True
        Next
    End Sub

    ''' <summary>
    ''' A picture bound to an image column. For a NULL, Mono's Binding (which ignores formattingEnabled) fails to
    ''' convert DBNull to an Image and keeps failing on every later move, where .NET shows no picture; this one
    ''' shows no picture then.
    ''' </summary>
    Class ImagenEnlace
        Inherits Binding

        Sub New(ByVal dataSource As Object, ByVal dataMember As String)
            MyBase.New("Image", dataSource, dataMember, True)
            FormattingEnabled = True
        End Sub

        Protected Overrides Sub OnBindingComplete(ByVal e As BindingCompleteEventArgs)
            If e.Exception IsNot Nothing Then CType(Control, PictureBox).Image = Nothing
            MyBase.OnBindingComplete(e)
        End Sub
    End Class
End Module
