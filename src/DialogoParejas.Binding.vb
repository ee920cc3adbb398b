Partial Public Class DialogoParejas

    ' Mono's grid looks up its columns' fields only when it is bound; bound before the seasons are read (to a
    ' list without those fields), it is bound again once the list is a season's pairs.
    Private enlazada As Boolean

    Private Sub Enlazar_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ParejasBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset And TypeOf ParejasBindingSource.List Is DataView And Not enlazada Then
            enlazada = True
            ParejasDataGridView.DataSource = Nothing
            ParejasDataGridView.DataSource = ParejasBindingSource
        End If
    End Sub

End Class
