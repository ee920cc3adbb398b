Partial Public Class parejas

    ' Under Mono a BindingSource forgets its relation (DataMember) while its parent BindingSource lists no rows of
    ' a table (a new database has no season yet); it is set again once the parent does, as .NET keeps it. And when
    ' the pair changes Mono asks the kits' parent for the litter at the old position of the new litters' list,
    ' so that position is first put on the first litter, where .NET puts it.
    Private Sub Parejas_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ParejasBindingSource.CurrentChanged
        If PuestasBindingSource.Count > 0 Then PuestasBindingSource.Position = 0
    End Sub

    Private Sub Relaciones_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ParejasBindingSource.ListChanged, PuestasBindingSource.ListChanged, CriasBindingSource.ListChanged
        If e.ListChangedType <> System.ComponentModel.ListChangedType.Reset Then Exit Sub
        If TypeOf ParejasBindingSource.List Is DataView And PuestasBindingSource.DataMember = "" Then PuestasBindingSource.DataMember = "Parejas_Puestas"
        If TypeOf PuestasBindingSource.List Is DataView And CriasBindingSource.DataMember = "" Then CriasBindingSource.DataMember = "Parejas_Crias"
        Enlazar(ParejasBindingSource, ParejasDataGridView)
        Enlazar(PuestasBindingSource, PuestasDataGridView)
        Enlazar(CriasBindingSource, CriasDataGridView)
    End Sub

    ' Mono's grid looks up its columns' fields only when it is bound; bound to a list without them, it is bound
    ' again once the list is a table's.
    Private ReadOnly enlazadas As New List(Of DataGridView)

    Private Sub Enlazar(ByVal lista As BindingSource, ByVal rejilla As DataGridView)
        If TypeOf lista.List Is DataView And Not enlazadas.Contains(rejilla) Then
            enlazadas.Add(rejilla)
            rejilla.DataSource = Nothing
            rejilla.DataSource = lista
        End If
    End Sub

    ' Mono's grid is told of the move to its list's first row before it has that row, so it keeps no current row
    ' where .NET has the new one: it takes it when the row comes.
    Private Sub Bajas_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles NodrizasBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded And NodrizasDataGridView.CurrentCell Is Nothing Then NodrizasDataGridView.CurrentCell = NodrizasDataGridView(0, e.NewIndex)
    End Sub

    ' Mono binds a control only once its window exists and makes none for tab pages not yet shown, while .NET
    ' binds them all: so every window is made when the form loads.
    Private Sub Ventanas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Crear(Me)
    End Sub

    Private Sub Crear(ByVal c As Control)
        For Each h As Control In c.Controls
            h.Handle.ToString()
            Crear(h)
        Next
    End Sub

    ' Mono's Validate does nothing and its EndEdit reads no control: what the boxes bound to the registers
    ' show is written into their current rows before each save, as .NET's Validate and EndEdit do.
    Public Shadows Function Validate() As Boolean
        For Each lista In {TemporadaBindingSource, ParejasBindingSource, PuestasBindingSource, CriasBindingSource, NodrizasBindingSource}
            EscribirEnlaces(BindingContext(lista))
        Next
        Return True
    End Function

End Class
