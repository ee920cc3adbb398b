Imports CuniCriav1

' The list of registered pairs (DialogoParejas) opened from Form1's menu to look, as a user does on a fresh program
' (the pickers that take a pair from it are tested in ParejasTests).
Public Class DialogoParejasTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Support.Reset()
    End Sub

    ''' <summary>Lets the window paint and settle for a moment, as it does on screen.</summary>
    Private Shared Sub Esperar()
        For k = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(30) : Next
    End Sub

    <Fact>
    Public Sub J27_TheRegisteredPairsListOpensFromTheMenu()
        Dim main = Support.Start()
        Support.OnUi(Sub()
                         main.ParejasToolStripMenuItem1.PerformClick()
                         Dim d = CuniCriav1.My.MyProject.Forms.DialogoParejas
                         Esperar()
                         d.ToolStripButton6.PerformClick()
                         Esperar()
                         Assert.True(d.Visible)
                         Assert.False(d.Button1.Enabled)
                     End Sub)
        Assert.Empty(Support.Messages)
    End Sub
End Class
