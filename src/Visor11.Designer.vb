Partial Class Visor
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim PadresLabel As System.Windows.Forms.Label
        Dim PájaroLabel As System.Windows.Forms.Label
        Dim EstadoLabel As System.Windows.Forms.Label
        Dim VariedadLabel As System.Windows.Forms.Label
        Dim CriadorLabel As System.Windows.Forms.Label
        Dim AnillaLabel As System.Windows.Forms.Label
        Dim SexoLabel As System.Windows.Forms.Label
        Dim AñoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Visor))
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet
        Me.PajarosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PajarosTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.PajarosTableAdapter
        Me.TableAdapterManager = New CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SalirDePantallaCompletaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Girar90ºALaDerechaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvertirHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvertirVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.PajarosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripDropDownButton
        Me.MargenS = New System.Windows.Forms.ToolStripMenuItem
        Me.CentarI = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.Timer1 = New System.Timers.Timer
        Me.Timer3 = New System.Timers.Timer
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.VariedadTextBox = New System.Windows.Forms.TextBox
        Me.PájaroTextBox = New System.Windows.Forms.TextBox
        Me.PadresTextBox = New System.Windows.Forms.TextBox
        Me.EstadoTextBox = New System.Windows.Forms.TextBox
        Me.AnillaTextBox = New System.Windows.Forms.TextBox
        Me.CriadorTextBox = New System.Windows.Forms.TextBox
        Me.AñoTextBox = New System.Windows.Forms.TextBox
        Me.SexoTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog
        Me.Timer2 = New System.Timers.Timer
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AbrirImagenesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuardarComoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ModoPantallaCompletaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Girar90ªALaDerechaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvertirHorizontalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AjustarAlTamañoDelMarcoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TamañoNormalDeLaImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AjustarALaVentanaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CentrarLaImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.VistaPreliminarParaImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.SalirDelVisorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.FotoPictureBox = New System.Windows.Forms.PictureBox
        Me.CantoTextBox = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        IDLabel = New System.Windows.Forms.Label
        PadresLabel = New System.Windows.Forms.Label
        PájaroLabel = New System.Windows.Forms.Label
        EstadoLabel = New System.Windows.Forms.Label
        VariedadLabel = New System.Windows.Forms.Label
        CriadorLabel = New System.Windows.Forms.Label
        AnillaLabel = New System.Windows.Forms.Label
        SexoLabel = New System.Windows.Forms.Label
        AñoLabel = New System.Windows.Forms.Label
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PajarosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PajarosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PajarosBindingNavigator.SuspendLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.FotoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(76, 22)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 59
        IDLabel.Text = "ID:"
        '
        'PadresLabel
        '
        PadresLabel.AutoSize = True
        PadresLabel.Location = New System.Drawing.Point(4, 256)
        PadresLabel.Name = "PadresLabel"
        PadresLabel.Size = New System.Drawing.Size(43, 13)
        PadresLabel.TabIndex = 58
        PadresLabel.Text = "Padres:"
        '
        'PájaroLabel
        '
        PájaroLabel.AutoSize = True
        PájaroLabel.Location = New System.Drawing.Point(36, 74)
        PájaroLabel.Name = "PájaroLabel"
        PájaroLabel.Size = New System.Drawing.Size(43, 13)
        PájaroLabel.TabIndex = 51
        PájaroLabel.Text = "Conejo:"
        '
        'EstadoLabel
        '
        EstadoLabel.AutoSize = True
        EstadoLabel.Location = New System.Drawing.Point(4, 230)
        EstadoLabel.Name = "EstadoLabel"
        EstadoLabel.Size = New System.Drawing.Size(43, 13)
        EstadoLabel.TabIndex = 57
        EstadoLabel.Text = "Estado:"
        '
        'VariedadLabel
        '
        VariedadLabel.AutoSize = True
        VariedadLabel.Location = New System.Drawing.Point(4, 89)
        VariedadLabel.Name = "VariedadLabel"
        VariedadLabel.Size = New System.Drawing.Size(35, 13)
        VariedadLabel.TabIndex = 52
        VariedadLabel.Text = "Raza:"
        '
        'CriadorLabel
        '
        CriadorLabel.AutoSize = True
        CriadorLabel.Location = New System.Drawing.Point(4, 29)
        CriadorLabel.Name = "CriadorLabel"
        CriadorLabel.Size = New System.Drawing.Size(43, 13)
        CriadorLabel.TabIndex = 56
        CriadorLabel.Text = "Criador:"
        '
        'AnillaLabel
        '
        AnillaLabel.AutoSize = True
        AnillaLabel.Location = New System.Drawing.Point(4, 133)
        AnillaLabel.Name = "AnillaLabel"
        AnillaLabel.Size = New System.Drawing.Size(57, 13)
        AnillaLabel.TabIndex = 53
        AnillaLabel.Text = "MicroChip:"
        '
        'SexoLabel
        '
        SexoLabel.AutoSize = True
        SexoLabel.Location = New System.Drawing.Point(103, 204)
        SexoLabel.Name = "SexoLabel"
        SexoLabel.Size = New System.Drawing.Size(34, 13)
        SexoLabel.TabIndex = 55
        SexoLabel.Text = "Sexo:"
        '
        'AñoLabel
        '
        AñoLabel.AutoSize = True
        AñoLabel.Location = New System.Drawing.Point(70, 178)
        AñoLabel.Name = "AñoLabel"
        AñoLabel.Size = New System.Drawing.Size(29, 13)
        AñoLabel.TabIndex = 54
        AñoLabel.Text = "Año:"
        '
        'AviCDatosDataSet
        '
        Me.AviCDatosDataSet.DataSetName = "AviCDatosDataSet"
        Me.AviCDatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PajarosBindingSource
        '
        Me.PajarosBindingSource.DataMember = "Pajaros"
        Me.PajarosBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'PajarosTableAdapter
        '
        Me.PajarosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoriasTableAdapter = Nothing
        Me.TableAdapterManager.CientesTableAdapter = Nothing
        Me.TableAdapterManager.ConcursoAvesTableAdapter = Nothing
        Me.TableAdapterManager.ConcursosTableAdapter = Nothing
        Me.TableAdapterManager.CriadoresTableAdapter = Nothing
        Me.TableAdapterManager.CriasTableAdapter = Nothing
        Me.TableAdapterManager.EspeciesTableAdapter = Nothing
        Me.TableAdapterManager.GastosTableAdapter = Nothing
        Me.TableAdapterManager.logotipoTableAdapter = Nothing
        Me.TableAdapterManager.NodrizasTableAdapter = Nothing
        Me.TableAdapterManager.PajarosTableAdapter = Me.PajarosTableAdapter
        Me.TableAdapterManager.ParejasTableAdapter = Nothing
        Me.TableAdapterManager.PuestasTableAdapter = Nothing
        Me.TableAdapterManager.SbcategoriaTableAdapter = Nothing
        Me.TableAdapterManager.temporadaTableAdapter = Nothing
        Me.TableAdapterManager.TratamientosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VariedadesTableAdapter = Nothing
        Me.TableAdapterManager.VentasTableAdapter = Nothing
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Margin = New System.Windows.Forms.Padding(2, 1, 0, 2)
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton16.Text = "Pantalla completa"
        Me.ToolStripButton16.ToolTipText = "Modo pantalla completa"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Margin = New System.Windows.Forms.Padding(5, 1, 0, 2)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(74, 36)
        Me.ToolStripButton5.Text = "Copiar"
        Me.ToolStripButton5.ToolTipText = "Copiar al portapapeles"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Margin = New System.Windows.Forms.Padding(2, 1, 0, 2)
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton14.Text = "Voltear"
        Me.ToolStripButton14.ToolTipText = "Rotar/Voltear imagen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Margin = New System.Windows.Forms.Padding(5, 1, 0, 2)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(82, 36)
        Me.ToolStripButton3.Text = "Guardar"
        Me.ToolStripButton3.ToolTipText = "Guardar como ..."
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Margin = New System.Windows.Forms.Padding(2, 1, 0, 2)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton6.Text = "Horizontal"
        Me.ToolStripButton6.ToolTipText = "Invertir horizontal"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Margin = New System.Windows.Forms.Padding(5, 1, 0, 2)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(66, 36)
        Me.ToolStripButton15.Text = "Abrir"
        Me.ToolStripButton15.ToolTipText = "Abrir archivos de imagen"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Margin = New System.Windows.Forms.Padding(2, 1, 0, 2)
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton17.Text = "Vertical"
        Me.ToolStripButton17.ToolTipText = "Invertir vertical"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox1.Location = New System.Drawing.Point(35, 272)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(28, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 71
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirDePantallaCompletaToolStripMenuItem, Me.ToolStripSeparator2, Me.Girar90ºALaDerechaToolStripMenuItem, Me.InvertirHorizontalToolStripMenuItem, Me.InvertirVerticalToolStripMenuItem, Me.ToolStripSeparator8, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(237, 126)
        '
        'SalirDePantallaCompletaToolStripMenuItem
        '
        Me.SalirDePantallaCompletaToolStripMenuItem.Image = CType(resources.GetObject("SalirDePantallaCompletaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirDePantallaCompletaToolStripMenuItem.Name = "SalirDePantallaCompletaToolStripMenuItem"
        Me.SalirDePantallaCompletaToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SalirDePantallaCompletaToolStripMenuItem.Text = "Salir de modo pantalla completa"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(233, 6)
        '
        'Girar90ºALaDerechaToolStripMenuItem
        '
        Me.Girar90ºALaDerechaToolStripMenuItem.Image = CType(resources.GetObject("Girar90ºALaDerechaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Girar90ºALaDerechaToolStripMenuItem.Name = "Girar90ºALaDerechaToolStripMenuItem"
        Me.Girar90ºALaDerechaToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.Girar90ºALaDerechaToolStripMenuItem.Text = "Girar 90º a la derecha"
        '
        'InvertirHorizontalToolStripMenuItem
        '
        Me.InvertirHorizontalToolStripMenuItem.Image = CType(resources.GetObject("InvertirHorizontalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InvertirHorizontalToolStripMenuItem.Name = "InvertirHorizontalToolStripMenuItem"
        Me.InvertirHorizontalToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.InvertirHorizontalToolStripMenuItem.Text = "Invertir horizontal"
        '
        'InvertirVerticalToolStripMenuItem
        '
        Me.InvertirVerticalToolStripMenuItem.Image = CType(resources.GetObject("InvertirVerticalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InvertirVerticalToolStripMenuItem.Name = "InvertirVerticalToolStripMenuItem"
        Me.InvertirVerticalToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.InvertirVerticalToolStripMenuItem.Text = "Invertir vertical"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(233, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripMenuItem2.Text = "Copiar"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Margin = New System.Windows.Forms.Padding(15, 1, 0, 2)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton9.Text = "Ajustar"
        Me.ToolStripButton9.ToolTipText = "Ajustar al tamaño del marco"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Margin = New System.Windows.Forms.Padding(2, 1, 0, 2)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton7.Text = "Tamaño"
        Me.ToolStripButton7.ToolTipText = "Tamaño normal de la imagen"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Margin = New System.Windows.Forms.Padding(2, 1, 0, 2)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton10.Text = "Centrar"
        Me.ToolStripButton10.ToolTipText = "Centrar la imagen"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton1.Text = "Iniciar"
        Me.ToolStripButton1.ToolTipText = "Activar (Play) Conejos registrados en el criadero"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Margin = New System.Windows.Forms.Padding(2, 1, 0, 2)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton8.Text = "Ajustar "
        Me.ToolStripButton8.ToolTipText = "Ajustar a la ventana"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton4.Text = "Pausar"
        Me.ToolStripButton4.ToolTipText = "Pausar "
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton2.Text = "Detener"
        Me.ToolStripButton2.ToolTipText = "Detener  (Play) Conejos registrados en el criadero"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(40, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'PajarosBindingNavigator
        '
        Me.PajarosBindingNavigator.AddNewItem = Nothing
        Me.PajarosBindingNavigator.BindingSource = Me.PajarosBindingSource
        Me.PajarosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PajarosBindingNavigator.DeleteItem = Nothing
        Me.PajarosBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PajarosBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.PajarosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator1, Me.ToolStripButton2, Me.ToolStripButton4, Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton15, Me.ToolStripButton3, Me.ToolStripButton5, Me.ToolStripButton16, Me.ToolStripButton14, Me.ToolStripButton6, Me.ToolStripButton17, Me.ToolStripButton9, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton10, Me.ToolStripButton13, Me.ToolStripButton12, Me.ToolStripButton11})
        Me.PajarosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PajarosBindingNavigator.MoveFirstItem = Nothing
        Me.PajarosBindingNavigator.MoveLastItem = Nothing
        Me.PajarosBindingNavigator.MoveNextItem = Nothing
        Me.PajarosBindingNavigator.MovePreviousItem = Nothing
        Me.PajarosBindingNavigator.Name = "PajarosBindingNavigator"
        Me.PajarosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PajarosBindingNavigator.Size = New System.Drawing.Size(991, 39)
        Me.PajarosBindingNavigator.TabIndex = 68
        Me.PajarosBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MargenS, Me.CentarI})
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripButton13.Text = "Opciones"
        Me.ToolStripButton13.ToolTipText = "Situación de la imagen para imprimir"
        '
        'MargenS
        '
        Me.MargenS.Checked = True
        Me.MargenS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MargenS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MargenS.Name = "MargenS"
        Me.MargenS.Size = New System.Drawing.Size(229, 22)
        Me.MargenS.Text = "Centrar en el margen superior"
        '
        'CentarI
        '
        Me.CentarI.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CentarI.Name = "CentarI"
        Me.CentarI.Size = New System.Drawing.Size(229, 22)
        Me.CentarI.Text = "Centrar en el papel"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton12.Text = "Imprimir"
        Me.ToolStripButton12.ToolTipText = "Vista preliminar para imprimir"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton11.Text = "Impresora"
        Me.ToolStripButton11.ToolTipText = "Impresoras"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        Me.Timer1.SynchronizingObject = Me
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        Me.Timer3.SynchronizingObject = Me
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDown2.Location = New System.Drawing.Point(113, 45)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(41, 20)
        Me.NumericUpDown2.TabIndex = 72
        Me.NumericUpDown2.TabStop = False
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Velocidad en seg."
        '
        'Label3
        '
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(160, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 19)
        Me.Label3.TabIndex = 73
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(IDLabel)
        Me.GroupBox3.Controls.Add(Me.IDTextBox)
        Me.GroupBox3.Controls.Add(Me.VariedadTextBox)
        Me.GroupBox3.Controls.Add(PadresLabel)
        Me.GroupBox3.Controls.Add(Me.PájaroTextBox)
        Me.GroupBox3.Controls.Add(Me.PadresTextBox)
        Me.GroupBox3.Controls.Add(PájaroLabel)
        Me.GroupBox3.Controls.Add(EstadoLabel)
        Me.GroupBox3.Controls.Add(VariedadLabel)
        Me.GroupBox3.Controls.Add(Me.EstadoTextBox)
        Me.GroupBox3.Controls.Add(Me.AnillaTextBox)
        Me.GroupBox3.Controls.Add(CriadorLabel)
        Me.GroupBox3.Controls.Add(AnillaLabel)
        Me.GroupBox3.Controls.Add(Me.CriadorTextBox)
        Me.GroupBox3.Controls.Add(Me.AñoTextBox)
        Me.GroupBox3.Controls.Add(SexoLabel)
        Me.GroupBox3.Controls.Add(AñoLabel)
        Me.GroupBox3.Controls.Add(Me.SexoTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 71)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(191, 281)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Conejo "
        '
        'IDTextBox
        '
        Me.IDTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "IDpajaros", True))
        Me.IDTextBox.Location = New System.Drawing.Point(106, 19)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(75, 20)
        Me.IDTextBox.TabIndex = 60
        Me.IDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VariedadTextBox
        '
        Me.VariedadTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.VariedadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Variedad", True))
        Me.VariedadTextBox.Location = New System.Drawing.Point(7, 105)
        Me.VariedadTextBox.Name = "VariedadTextBox"
        Me.VariedadTextBox.ReadOnly = True
        Me.VariedadTextBox.Size = New System.Drawing.Size(175, 20)
        Me.VariedadTextBox.TabIndex = 53
        '
        'PájaroTextBox
        '
        Me.PájaroTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.PájaroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Pajaro", True))
        Me.PájaroTextBox.Location = New System.Drawing.Point(79, 71)
        Me.PájaroTextBox.Name = "PájaroTextBox"
        Me.PájaroTextBox.ReadOnly = True
        Me.PájaroTextBox.Size = New System.Drawing.Size(102, 20)
        Me.PájaroTextBox.TabIndex = 52
        Me.PájaroTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PadresTextBox
        '
        Me.PadresTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.PadresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Padres", True))
        Me.PadresTextBox.Location = New System.Drawing.Point(53, 253)
        Me.PadresTextBox.Name = "PadresTextBox"
        Me.PadresTextBox.ReadOnly = True
        Me.PadresTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PadresTextBox.TabIndex = 59
        Me.PadresTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EstadoTextBox
        '
        Me.EstadoTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.EstadoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Estado", True))
        Me.EstadoTextBox.Location = New System.Drawing.Point(53, 227)
        Me.EstadoTextBox.Name = "EstadoTextBox"
        Me.EstadoTextBox.ReadOnly = True
        Me.EstadoTextBox.Size = New System.Drawing.Size(130, 20)
        Me.EstadoTextBox.TabIndex = 58
        Me.EstadoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnillaTextBox
        '
        Me.AnillaTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.AnillaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Anilla", True))
        Me.AnillaTextBox.Location = New System.Drawing.Point(7, 149)
        Me.AnillaTextBox.Name = "AnillaTextBox"
        Me.AnillaTextBox.ReadOnly = True
        Me.AnillaTextBox.Size = New System.Drawing.Size(175, 20)
        Me.AnillaTextBox.TabIndex = 54
        Me.AnillaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CriadorTextBox
        '
        Me.CriadorTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.CriadorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Criador", True))
        Me.CriadorTextBox.Location = New System.Drawing.Point(7, 45)
        Me.CriadorTextBox.Name = "CriadorTextBox"
        Me.CriadorTextBox.ReadOnly = True
        Me.CriadorTextBox.Size = New System.Drawing.Size(175, 20)
        Me.CriadorTextBox.TabIndex = 57
        '
        'AñoTextBox
        '
        Me.AñoTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.AñoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Año", True))
        Me.AñoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AñoTextBox.ForeColor = System.Drawing.Color.Navy
        Me.AñoTextBox.Location = New System.Drawing.Point(106, 175)
        Me.AñoTextBox.Name = "AñoTextBox"
        Me.AñoTextBox.ReadOnly = True
        Me.AñoTextBox.Size = New System.Drawing.Size(75, 20)
        Me.AñoTextBox.TabIndex = 55
        Me.AñoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexoTextBox
        '
        Me.SexoTextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.SexoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Sexo", True))
        Me.SexoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SexoTextBox.Location = New System.Drawing.Point(145, 201)
        Me.SexoTextBox.Name = "SexoTextBox"
        Me.SexoTextBox.ReadOnly = True
        Me.SexoTextBox.Size = New System.Drawing.Size(37, 20)
        Me.SexoTextBox.TabIndex = 56
        Me.SexoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.ListBox1)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button20)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 355)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(191, 314)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Lista de imagenes"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(7, 58)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 32)
        Me.Button2.TabIndex = 68
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Location = New System.Drawing.Point(5, 97)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(182, 212)
        Me.ListBox1.TabIndex = 67
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(118, 18)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(31, 32)
        Me.Button11.TabIndex = 42
        Me.Button11.TabStop = False
        Me.Button11.Text = "        "
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(44, 18)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(31, 32)
        Me.Button8.TabIndex = 39
        Me.Button8.TabStop = False
        Me.Button8.Text = "        "
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(81, 18)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(31, 32)
        Me.Button9.TabIndex = 41
        Me.Button9.TabStop = False
        Me.Button9.Text = "        "
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(155, 18)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(31, 32)
        Me.Button12.TabIndex = 43
        Me.Button12.TabStop = False
        Me.Button12.Text = "        "
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(7, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(31, 32)
        Me.Button3.TabIndex = 44
        Me.Button3.TabStop = False
        Me.Button3.Text = "        "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(118, 58)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(68, 32)
        Me.Button6.TabIndex = 46
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(81, 106)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 32)
        Me.Button4.TabIndex = 47
        Me.Button4.TabStop = False
        Me.Button4.Text = "        "
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.Location = New System.Drawing.Point(44, 106)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(31, 32)
        Me.Button20.TabIndex = 36
        Me.Button20.TabStop = False
        Me.Button20.Text = "        "
        Me.Button20.UseVisualStyleBackColor = True
        Me.Button20.Visible = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(9, 106)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(31, 32)
        Me.Button10.TabIndex = 35
        Me.Button10.TabStop = False
        Me.Button10.Text = "        "
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        Me.Timer2.SynchronizingObject = Me
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbrirImagenesToolStripMenuItem, Me.GuardarComoToolStripMenuItem, Me.ToolStripSeparator4, Me.ModoPantallaCompletaToolStripMenuItem, Me.Girar90ªALaDerechaToolStripMenuItem, Me.InvertirHorizontalToolStripMenuItem1, Me.ToolStripMenuItem1, Me.ToolStripSeparator5, Me.AjustarAlTamañoDelMarcoToolStripMenuItem, Me.TamañoNormalDeLaImagenToolStripMenuItem, Me.AjustarALaVentanaToolStripMenuItem, Me.CentrarLaImagenToolStripMenuItem, Me.ToolStripSeparator6, Me.VistaPreliminarParaImprimirToolStripMenuItem, Me.ToolStripSeparator7, Me.SalirDelVisorToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(240, 292)
        '
        'AbrirImagenesToolStripMenuItem
        '
        Me.AbrirImagenesToolStripMenuItem.Image = CType(resources.GetObject("AbrirImagenesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AbrirImagenesToolStripMenuItem.Name = "AbrirImagenesToolStripMenuItem"
        Me.AbrirImagenesToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.AbrirImagenesToolStripMenuItem.Text = "Abrir imagen ó lista de imágenes"
        '
        'GuardarComoToolStripMenuItem
        '
        Me.GuardarComoToolStripMenuItem.Image = CType(resources.GetObject("GuardarComoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarComoToolStripMenuItem.Name = "GuardarComoToolStripMenuItem"
        Me.GuardarComoToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.GuardarComoToolStripMenuItem.Text = "Guardar como . . ."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(236, 6)
        '
        'ModoPantallaCompletaToolStripMenuItem
        '
        Me.ModoPantallaCompletaToolStripMenuItem.Image = CType(resources.GetObject("ModoPantallaCompletaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ModoPantallaCompletaToolStripMenuItem.Name = "ModoPantallaCompletaToolStripMenuItem"
        Me.ModoPantallaCompletaToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ModoPantallaCompletaToolStripMenuItem.Text = "Modo pantalla completa"
        '
        'Girar90ªALaDerechaToolStripMenuItem
        '
        Me.Girar90ªALaDerechaToolStripMenuItem.Image = CType(resources.GetObject("Girar90ªALaDerechaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Girar90ªALaDerechaToolStripMenuItem.Name = "Girar90ªALaDerechaToolStripMenuItem"
        Me.Girar90ªALaDerechaToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.Girar90ªALaDerechaToolStripMenuItem.Text = "Girar 90ª a la derecha"
        '
        'InvertirHorizontalToolStripMenuItem1
        '
        Me.InvertirHorizontalToolStripMenuItem1.Image = CType(resources.GetObject("InvertirHorizontalToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.InvertirHorizontalToolStripMenuItem1.Name = "InvertirHorizontalToolStripMenuItem1"
        Me.InvertirHorizontalToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.InvertirHorizontalToolStripMenuItem1.Text = "Invertir horizontal"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.ToolStripMenuItem1.Text = "Invertir verical"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(236, 6)
        '
        'AjustarAlTamañoDelMarcoToolStripMenuItem
        '
        Me.AjustarAlTamañoDelMarcoToolStripMenuItem.Image = CType(resources.GetObject("AjustarAlTamañoDelMarcoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AjustarAlTamañoDelMarcoToolStripMenuItem.Name = "AjustarAlTamañoDelMarcoToolStripMenuItem"
        Me.AjustarAlTamañoDelMarcoToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.AjustarAlTamañoDelMarcoToolStripMenuItem.Text = "Ajustar al tamaño del marco"
        '
        'TamañoNormalDeLaImagenToolStripMenuItem
        '
        Me.TamañoNormalDeLaImagenToolStripMenuItem.Image = CType(resources.GetObject("TamañoNormalDeLaImagenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TamañoNormalDeLaImagenToolStripMenuItem.Name = "TamañoNormalDeLaImagenToolStripMenuItem"
        Me.TamañoNormalDeLaImagenToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.TamañoNormalDeLaImagenToolStripMenuItem.Text = "Tamaño normal de la imagen"
        '
        'AjustarALaVentanaToolStripMenuItem
        '
        Me.AjustarALaVentanaToolStripMenuItem.Image = CType(resources.GetObject("AjustarALaVentanaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AjustarALaVentanaToolStripMenuItem.Name = "AjustarALaVentanaToolStripMenuItem"
        Me.AjustarALaVentanaToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.AjustarALaVentanaToolStripMenuItem.Text = "Ajustar a la ventana"
        '
        'CentrarLaImagenToolStripMenuItem
        '
        Me.CentrarLaImagenToolStripMenuItem.Image = CType(resources.GetObject("CentrarLaImagenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CentrarLaImagenToolStripMenuItem.Name = "CentrarLaImagenToolStripMenuItem"
        Me.CentrarLaImagenToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.CentrarLaImagenToolStripMenuItem.Text = "Centrar la imagen"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(236, 6)
        '
        'VistaPreliminarParaImprimirToolStripMenuItem
        '
        Me.VistaPreliminarParaImprimirToolStripMenuItem.Image = CType(resources.GetObject("VistaPreliminarParaImprimirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VistaPreliminarParaImprimirToolStripMenuItem.Name = "VistaPreliminarParaImprimirToolStripMenuItem"
        Me.VistaPreliminarParaImprimirToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.VistaPreliminarParaImprimirToolStripMenuItem.Text = "Vista preliminar para imprimir"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(236, 6)
        '
        'SalirDelVisorToolStripMenuItem
        '
        Me.SalirDelVisorToolStripMenuItem.Image = CType(resources.GetObject("SalirDelVisorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirDelVisorToolStripMenuItem.Name = "SalirDelVisorToolStripMenuItem"
        Me.SalirDelVisorToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.SalirDelVisorToolStripMenuItem.Text = "Salir del visor"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 672)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(991, 22)
        Me.StatusStrip1.TabIndex = 79
        Me.StatusStrip1.Text = "StatusStrip2"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(65, 17)
        Me.ToolStripStatusLabel3.Text = "Estado"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(47, 17)
        Me.ToolStripStatusLabel4.Text = "Info"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(204, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(775, 627)
        Me.GroupBox1.TabIndex = 80
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CuniCria"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox3.Location = New System.Drawing.Point(582, 10)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 10)
        Me.PictureBox3.TabIndex = 133
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox2.Location = New System.Drawing.Point(546, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 10)
        Me.PictureBox2.TabIndex = 133
        Me.PictureBox2.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Lime
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Help
        Me.PictureBox10.Location = New System.Drawing.Point(510, 10)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(30, 10)
        Me.PictureBox10.TabIndex = 132
        Me.PictureBox10.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.FotoPictureBox)
        Me.Panel1.Location = New System.Drawing.Point(14, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(748, 592)
        Me.Panel1.TabIndex = 3
        '
        'FotoPictureBox
        '
        Me.FotoPictureBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FotoPictureBox.ContextMenuStrip = Me.ContextMenuStrip2
        Me.FotoPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PajarosBindingSource, "Canto", True))
        Me.FotoPictureBox.Location = New System.Drawing.Point(1, 3)
        Me.FotoPictureBox.Name = "FotoPictureBox"
        Me.FotoPictureBox.Size = New System.Drawing.Size(742, 586)
        Me.FotoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FotoPictureBox.TabIndex = 1
        Me.FotoPictureBox.TabStop = False
        '
        'CantoTextBox
        '
        Me.CantoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Canto", True))
        Me.CantoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CantoTextBox.Location = New System.Drawing.Point(27, 255)
        Me.CantoTextBox.Name = "CantoTextBox"
        Me.CantoTextBox.Size = New System.Drawing.Size(69, 20)
        Me.CantoTextBox.TabIndex = 61
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(60, 272)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(62, 20)
        Me.TextBox1.TabIndex = 81
        '
        'Visor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(991, 694)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PajarosBindingNavigator)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CantoTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Visor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visor"
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PajarosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PajarosBindingSource.Sort = "IDpajaros"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PajarosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PajarosBindingNavigator.ResumeLayout(False)
        Me.PajarosBindingNavigator.PerformLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.FotoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
