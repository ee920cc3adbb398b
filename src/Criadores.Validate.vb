Partial Public Class Criadores

    ' Mono's Validate does nothing and its EndEdit reads no control: what the boxes bound to the breeders show
    ' is written into the current row before each save, as .NET's Validate and EndEdit do.
    Public Shadows Function Validate() As Boolean
        EscribirEnlaces(BindingContext(CriadoresBindingSource))
        Return True
    End Function

    ' Mono's AddNew stays on the row that was current, where .NET's moves to the new row: the new row is made
    ' current here, so that what is typed next goes into it.
    Private Sub Nuevo_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CriadoresBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(CriadoresBindingSource(e.NewIndex), DataRowView).IsNew Then CriadoresBindingSource.Position = e.NewIndex
    End Sub

End Class
