Partial Public Class Variedades

    ' Mono's Validate does nothing and its EndEdit reads no control: what the boxes bound to the breeds show
    ' is written into the current row before each save, as .NET's Validate and EndEdit do.
    Public Shadows Function Validate() As Boolean
        EscribirEnlaces(BindingContext(EspeciesBindingSource))
        Return True
    End Function

    ' Mono's AddNew stays on the row that was current, where .NET's moves to the new row: the new row is made
    ' current here, so that what is typed next goes into it.
    Private Sub Nuevo_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles EspeciesBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(EspeciesBindingSource(e.NewIndex), DataRowView).IsNew Then EspeciesBindingSource.Position = e.NewIndex
    End Sub

End Class
