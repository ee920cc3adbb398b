Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents OfficeNegroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficeSilverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VistaAzulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VistaNegroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VistaSilverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AeroAzulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AeroNegroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AeroSilverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MacOSXLeopardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MacOSXiTunesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MacOSXBrushedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriadoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CategoríasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VariedadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox7 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoCriador As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeshacerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NombreDelAviarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertarLogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorrarDatosDelCriadorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorrarLogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AxMonthView1 As AxMSComCtl2.AxMonthView
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
End Class
