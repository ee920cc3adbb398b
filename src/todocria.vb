''' <summary>
''' Read-only list of every litter chick (Crias) of all pairs and seasons, opened by parejas'
''' hidden "TodoCria" button (Button32).
''' </summary>
Public Class todocria
    Private Sub todocria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CriasTableAdapter.Fill(Me.AviCDatosDataSet.Crias)
    End Sub
End Class
