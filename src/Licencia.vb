''' <summary>
''' Licence window, opened when a trial limit is reached and from Form1's licence button and menu.
''' It only tells that the program runs in trial mode and where a licence is obtained; it takes no
''' key and unlocks nothing.
''' </summary>
Public Class Licencia
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
