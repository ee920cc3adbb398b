Imports System.Drawing.Printing
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintDocument1 As PrintDocument
    Friend WithEvents estado As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PersonalizadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox6 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PropioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompradoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CedidoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegaladoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesconozidoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CapturadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsSkin1 As SkinSoft.OSSkin.OSSkin
    Friend WithEvents LogotipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LogotipoTableAdapter As CuniCriav1.AviCDatosDataSetTableAdapters.logotipoTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivaSonido As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlternarCol As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents geraimpriclolr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformeCentrado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrientaciónVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MostAvesC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlIniciar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsuarFmoneda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox12 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EuroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DolarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Guasimmoneda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripestaña As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SinSkinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents XPAzulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XPOlivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XPROYALEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OfficeAzulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
