Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The "print row colours" option of the Opciones menu, the item geraimpriclolr (saved under
    ''' gereraimprimex). While it is unchecked, the other forms print alternate rows on white.
    ''' </summary>
    Friend ReadOnly Property ActivaImprimirColormenu() As System.Windows.Forms.ToolStripMenuItem
        Get
            Return geraimpriclolr
        End Get
    End Property

    ''' <summary>
    ''' Opens the register's context menu with this submenu (males, females, undetermined, all)
    ''' dropped down, as ToolStripMenuItem29 keeps it open. ToolStripMenuItem63 does the same.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        RegistroContext.Show()
        ToolStripMenuItem4.ShowDropDown()
    End Sub
End Class
