Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ActualizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AmpliarRegistroAvesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiaDeSeguridadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VisorDeImagenesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculadoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CantoÓVideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AviarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PadresToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirFichaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpcionesParaImprimirElRegistroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox16 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TodolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriadorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PájaroToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JaulaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnillaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AñoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SexoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VariedadToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstadoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PadresToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstadoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
End Class
