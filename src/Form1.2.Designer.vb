Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ayudas As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents NotaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrecioCompraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstadoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PadresTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VariedadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SexoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AñoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JaulaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CriadorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PajaroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FechaNacimientoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDpajarosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents AnillaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents FMadreOtro500TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FMadreAbueloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FMadreVariedadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FMadreAñoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FMadreAnillaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FMadreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents FPadreOtro500TextBox As System.Windows.Forms.TextBox
End Class
