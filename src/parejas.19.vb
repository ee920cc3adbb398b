Partial Public Class parejas

    ' Under Mono a BindingSource forgets its relation (DataMember) while its parent BindingSource lists no rows of
    ' a table (a new database has no season yet); it is set again once the parent does, as .NET keeps it.
    Private Sub Relaciones_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ParejasBindingSource.ListChanged, PuestasBindingSource.ListChanged
        If TypeOf ParejasBindingSource.List Is DataView And PuestasBindingSource.DataMember = "" Then PuestasBindingSource.DataMember = "Parejas_Puestas"
        If TypeOf PuestasBindingSource.List Is DataView And CriasBindingSource.DataMember = "" Then CriasBindingSource.DataMember = "Parejas_Crias"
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

    ' Mono's ContainerControl.Validate does nothing and its EndEdit reads no control, so what the bound controls
    ' show is written into their rows here, as .NET's Validate and EndEdit do before each save.
    Public Shadows Function Validate() As Boolean
        Escribir(Me)
        Return True
    End Function

    Private Sub Escribir(ByVal c As Control)
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
        For Each h As Control In c.Controls
            Escribir(h)
        Next
    End Sub

End Class
