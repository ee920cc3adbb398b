<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class visorsolo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(visorsolo))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SalirDePantallaCompletaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Girar90ªALaDerechaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvertirHorizontalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(726, 493)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirDePantallaCompletaToolStripMenuItem, Me.Girar90ªALaDerechaToolStripMenuItem, Me.InvertirHorizontalToolStripMenuItem1, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(194, 120)
        '
        'SalirDePantallaCompletaToolStripMenuItem
        '
        Me.SalirDePantallaCompletaToolStripMenuItem.Image = CType(resources.GetObject("SalirDePantallaCompletaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirDePantallaCompletaToolStripMenuItem.Name = "SalirDePantallaCompletaToolStripMenuItem"
        Me.SalirDePantallaCompletaToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SalirDePantallaCompletaToolStripMenuItem.Text = "Salir de modo pantalla "
        '
        'Girar90ªALaDerechaToolStripMenuItem
        '
        Me.Girar90ªALaDerechaToolStripMenuItem.Image = CType(resources.GetObject("Girar90ªALaDerechaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Girar90ªALaDerechaToolStripMenuItem.Name = "Girar90ªALaDerechaToolStripMenuItem"
        Me.Girar90ªALaDerechaToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.Girar90ªALaDerechaToolStripMenuItem.Text = "Girar 90ª a la derecha"
        '
        'InvertirHorizontalToolStripMenuItem1
        '
        Me.InvertirHorizontalToolStripMenuItem1.Image = CType(resources.GetObject("InvertirHorizontalToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.InvertirHorizontalToolStripMenuItem1.Name = "InvertirHorizontalToolStripMenuItem1"
        Me.InvertirHorizontalToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.InvertirHorizontalToolStripMenuItem1.Text = "Invertir horizontal"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem1.Text = "Invertir verical"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(190, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem2.Text = "Copiar"
        '
        'visorsolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 494)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "visorsolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SalirDePantallaCompletaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Girar90ªALaDerechaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvertirHorizontalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
End Class
