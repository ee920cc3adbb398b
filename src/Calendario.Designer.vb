<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calendario
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calendario))
        Me.controlfechacalendario = New System.Windows.Forms.TextBox
        Me.AxMonthView1 = New AxMSComCtl2.AxMonthView
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'controlfechacalendario
        '
        Me.controlfechacalendario.Location = New System.Drawing.Point(22, 210)
        Me.controlfechacalendario.Name = "controlfechacalendario"
        Me.controlfechacalendario.Size = New System.Drawing.Size(61, 20)
        Me.controlfechacalendario.TabIndex = 3
        '
        'AxMonthView1
        '
        Me.AxMonthView1.Location = New System.Drawing.Point(2, 1)
        Me.AxMonthView1.Name = "AxMonthView1"
        Me.AxMonthView1.OcxState = CType(resources.GetObject("AxMonthView1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView1.Size = New System.Drawing.Size(166, 158)
        Me.AxMonthView1.TabIndex = 4
        '
        'Calendario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(170, 160)
        Me.Controls.Add(Me.AxMonthView1)
        Me.Controls.Add(Me.controlfechacalendario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Calendario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calendario"
        Me.TopMost = True
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents controlfechacalendario As System.Windows.Forms.TextBox
    Friend WithEvents AxMonthView1 As AxMSComCtl2.AxMonthView
End Class
