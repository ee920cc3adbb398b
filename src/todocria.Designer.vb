<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class todocria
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
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet()
        Me.CriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CriasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.CriasTableAdapter()
        Me.CriasDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CriasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AviCDatosDataSet
        '
        Me.AviCDatosDataSet.DataSetName = "AviCDatosDataSet"
        Me.AviCDatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CriasBindingSource
        '
        Me.CriasBindingSource.DataMember = "Crias"
        Me.CriasBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'CriasTableAdapter
        '
        Me.CriasTableAdapter.ClearBeforeFill = True
        '
        'CriasDataGridView
        '
        Me.CriasDataGridView.AllowUserToAddRows = False
        Me.CriasDataGridView.AllowUserToDeleteRows = False
        Me.CriasDataGridView.DataSource = Me.CriasBindingSource
        Me.CriasDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CriasDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CriasDataGridView.Name = "CriasDataGridView"
        Me.CriasDataGridView.ReadOnly = True
        Me.CriasDataGridView.Size = New System.Drawing.Size(784, 461)
        Me.CriasDataGridView.TabIndex = 0
        '
        'todocria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.CriasDataGridView)
        Me.Name = "todocria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Todas las crías"
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AviCDatosDataSet As CuniCriav1.AviCDatosDataSet
    Friend WithEvents CriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CriasTableAdapter As CuniCriav1.AviCDatosDataSetTableAdapters.CriasTableAdapter
    Friend WithEvents CriasDataGridView As System.Windows.Forms.DataGridView
End Class
