Partial Public Class Bajas

    ' Mono's Validate does nothing and its EndEdit reads no control: what the boxes bound to the register show
    ' is written into the current row before each save, as .NET's Validate and EndEdit do.
    Public Shadows Function Validate() As Boolean
        EscribirEnlaces(BindingContext(NodrizasBindingSource))
        Return True
    End Function

End Class
