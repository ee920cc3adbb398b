Partial Class facturas
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(facturas))
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim NumFacturaLabel As System.Windows.Forms.Label
        Dim FechaLabel As System.Windows.Forms.Label
        Dim ClienteLabel As System.Windows.Forms.Label
        Dim NumCriadorLabel As System.Windows.Forms.Label
        Dim DireccionLabel As System.Windows.Forms.Label
        Dim MunicipioLabel As System.Windows.Forms.Label
        Dim LocalidadLabel As System.Windows.Forms.Label
        Dim Telefono_Label As System.Windows.Forms.Label
        Dim NifLabel As System.Windows.Forms.Label
        Dim TotalFacturaLabel As System.Windows.Forms.Label
        Dim SubtotalLabel As System.Windows.Forms.Label
        Dim NotaLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.ConcursosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ConcursosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ConcursosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.registro = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevaFacturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActualizarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarFacturaEnFormatoDeImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalFactura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ConcursoAvesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.editfacturas = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AñadirNuevoCanceptoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarUnConceptoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CalcularYGuardarLaFacturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprovarErroresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BorrarTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VistaPreviaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConcursoAvesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Otrodatocliente100TextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OtrototalTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.NotaTextBox = New System.Windows.Forms.TextBox()
        Me.TotalFacturaTextBox = New System.Windows.Forms.TextBox()
        Me.NifTextBox = New System.Windows.Forms.TextBox()
        Me.Telefono_TextBox = New System.Windows.Forms.TextBox()
        Me.LocalidadTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipioTextBox = New System.Windows.Forms.TextBox()
        Me.DireccionTextBox = New System.Windows.Forms.TextBox()
        Me.NumCriadorTextBox = New System.Windows.Forms.TextBox()
        Me.ClienteTextBox = New System.Windows.Forms.TextBox()
        Me.FechaTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PonerLaFech2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlCrearNu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalcularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoLosCoem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopiasAImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.GuardarToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpuestoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiarElValorDelImpuestoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.AplicarCambioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EdiciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NúmeroDeFacturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.ClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox()
        Me.CriaderoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.TotalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox()
        Me.SeleccionadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.TotalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.AxMonthView1 = New AxMSComCtl2.AxMonthView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.AxMonthView2 = New AxMSComCtl2.AxMonthView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.AxMonthView3 = New AxMSComCtl2.AxMonthView()
        Me.ConcursosTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.ConcursosTableAdapter()
        Me.ConcursoAvesTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.ConcursoAvesTableAdapter()
        Me.TableAdapterManager = New CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager()
        NumFacturaLabel = New System.Windows.Forms.Label()
        FechaLabel = New System.Windows.Forms.Label()
        ClienteLabel = New System.Windows.Forms.Label()
        NumCriadorLabel = New System.Windows.Forms.Label()
        DireccionLabel = New System.Windows.Forms.Label()
        MunicipioLabel = New System.Windows.Forms.Label()
        LocalidadLabel = New System.Windows.Forms.Label()
        Telefono_Label = New System.Windows.Forms.Label()
        NifLabel = New System.Windows.Forms.Label()
        TotalFacturaLabel = New System.Windows.Forms.Label()
        SubtotalLabel = New System.Windows.Forms.Label()
        NotaLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.ConcursosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConcursosBindingNavigator.SuspendLayout()
        CType(Me.ConcursosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConcursosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.registro.SuspendLayout()
        CType(Me.ConcursoAvesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.editfacturas.SuspendLayout()
        CType(Me.ConcursoAvesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMonthView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.AxMonthView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumFacturaLabel
        '
        NumFacturaLabel.AutoSize = True
        NumFacturaLabel.Location = New System.Drawing.Point(344, 38)
        NumFacturaLabel.Name = "NumFacturaLabel"
        NumFacturaLabel.Size = New System.Drawing.Size(58, 13)
        NumFacturaLabel.TabIndex = 3
        NumFacturaLabel.Text = "NºFactura:"
        '
        'FechaLabel
        '
        FechaLabel.AutoSize = True
        FechaLabel.Location = New System.Drawing.Point(344, 64)
        FechaLabel.Name = "FechaLabel"
        FechaLabel.Size = New System.Drawing.Size(40, 13)
        FechaLabel.TabIndex = 4
        FechaLabel.Text = "Fecha:"
        '
        'ClienteLabel
        '
        ClienteLabel.AutoSize = True
        ClienteLabel.Location = New System.Drawing.Point(6, 12)
        ClienteLabel.Name = "ClienteLabel"
        ClienteLabel.Size = New System.Drawing.Size(42, 13)
        ClienteLabel.TabIndex = 6
        ClienteLabel.Text = "Cliente:"
        '
        'NumCriadorLabel
        '
        NumCriadorLabel.AutoSize = True
        NumCriadorLabel.Location = New System.Drawing.Point(6, 142)
        NumCriadorLabel.Name = "NumCriadorLabel"
        NumCriadorLabel.Size = New System.Drawing.Size(49, 13)
        NumCriadorLabel.TabIndex = 8
        NumCriadorLabel.Text = "Criadero:"
        '
        'DireccionLabel
        '
        DireccionLabel.AutoSize = True
        DireccionLabel.Location = New System.Drawing.Point(6, 38)
        DireccionLabel.Name = "DireccionLabel"
        DireccionLabel.Size = New System.Drawing.Size(55, 13)
        DireccionLabel.TabIndex = 10
        DireccionLabel.Text = "Direccion:"
        '
        'MunicipioLabel
        '
        MunicipioLabel.AutoSize = True
        MunicipioLabel.Location = New System.Drawing.Point(6, 64)
        MunicipioLabel.Name = "MunicipioLabel"
        MunicipioLabel.Size = New System.Drawing.Size(55, 13)
        MunicipioLabel.TabIndex = 12
        MunicipioLabel.Text = "Municipio:"
        '
        'LocalidadLabel
        '
        LocalidadLabel.AutoSize = True
        LocalidadLabel.Location = New System.Drawing.Point(6, 90)
        LocalidadLabel.Name = "LocalidadLabel"
        LocalidadLabel.Size = New System.Drawing.Size(56, 13)
        LocalidadLabel.TabIndex = 14
        LocalidadLabel.Text = "Localidad:"
        '
        'Telefono_Label
        '
        Telefono_Label.AutoSize = True
        Telefono_Label.Location = New System.Drawing.Point(3, 116)
        Telefono_Label.Name = "Telefono_Label"
        Telefono_Label.Size = New System.Drawing.Size(55, 13)
        Telefono_Label.TabIndex = 16
        Telefono_Label.Text = "Telefono :"
        '
        'NifLabel
        '
        NifLabel.AutoSize = True
        NifLabel.Location = New System.Drawing.Point(181, 116)
        NifLabel.Name = "NifLabel"
        NifLabel.Size = New System.Drawing.Size(23, 13)
        NifLabel.TabIndex = 18
        NifLabel.Text = "Nif:"
        '
        'TotalFacturaLabel
        '
        TotalFacturaLabel.AutoSize = True
        TotalFacturaLabel.Location = New System.Drawing.Point(328, 555)
        TotalFacturaLabel.Name = "TotalFacturaLabel"
        TotalFacturaLabel.Size = New System.Drawing.Size(73, 13)
        TotalFacturaLabel.TabIndex = 20
        TotalFacturaLabel.Text = "Total Factura:"
        '
        'SubtotalLabel
        '
        SubtotalLabel.AutoSize = True
        SubtotalLabel.Location = New System.Drawing.Point(354, 498)
        SubtotalLabel.Name = "SubtotalLabel"
        SubtotalLabel.Size = New System.Drawing.Size(49, 13)
        SubtotalLabel.TabIndex = 22
        SubtotalLabel.Text = "Subtotal:"
        '
        'NotaLabel
        '
        NotaLabel.AutoSize = True
        NotaLabel.Location = New System.Drawing.Point(22, 495)
        NotaLabel.Name = "NotaLabel"
        NotaLabel.Size = New System.Drawing.Size(84, 13)
        NotaLabel.TabIndex = 79
        NotaLabel.Text = "Nota de factura:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(418, 113)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(42, 13)
        Label1.TabIndex = 98
        Label1.Text = "Copias:"
        '
        'ConcursosBindingNavigator
        '
        Me.ConcursosBindingNavigator.AddNewItem = Nothing
        Me.ConcursosBindingNavigator.BindingSource = Me.ConcursosBindingSource
        Me.ConcursosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ConcursosBindingNavigator.DeleteItem = Nothing
        Me.ConcursosBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ConcursosBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ConcursosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1, Me.ToolStripButton6, Me.ToolStripButton3, Me.ToolStripButton2, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.ConcursosBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.ConcursosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ConcursosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ConcursosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ConcursosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ConcursosBindingNavigator.Name = "ConcursosBindingNavigator"
        Me.ConcursosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ConcursosBindingNavigator.Size = New System.Drawing.Size(1018, 39)
        Me.ConcursosBindingNavigator.TabIndex = 0
        Me.ConcursosBindingNavigator.Text = "BindingNavigator1"
        '
        'ConcursosBindingSource
        '
        Me.ConcursosBindingSource.DataMember = "Concursos"
        Me.ConcursosBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'AviCDatosDataSet
        '
        Me.AviCDatosDataSet.DataSetName = "AviCDatosDataSet"
        Me.AviCDatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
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
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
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
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoToolTip = False
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(114, 36)
        Me.ToolStripButton1.Text = "Nueva Factura"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(82, 36)
        Me.ToolStripButton6.Text = "Guardar"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AutoToolTip = False
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(88, 36)
        Me.ToolStripButton3.Text = "Deshacer"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoToolTip = False
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(79, 36)
        Me.ToolStripButton2.Text = "Eliminar"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.AutoToolTip = False
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(90, 36)
        Me.ToolStripButton4.Text = "Actualizar"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.AutoToolTip = False
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(99, 36)
        Me.ToolStripButton5.Text = "Ver Factura"
        '
        'ConcursosDataGridView
        '
        Me.ConcursosDataGridView.AllowUserToAddRows = False
        Me.ConcursosDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ConcursosDataGridView.AutoGenerateColumns = False
        Me.ConcursosDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ConcursosDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ConcursosDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.ConcursosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ConcursosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn3, Me.TotalFactura, Me.DataGridViewCheckBoxColumn1})
        Me.ConcursosDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ConcursosDataGridView.DataSource = Me.ConcursosBindingSource
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ConcursosDataGridView.DefaultCellStyle = DataGridViewCellStyle66
        Me.ConcursosDataGridView.Location = New System.Drawing.Point(6, 48)
        Me.ConcursosDataGridView.Name = "ConcursosDataGridView"
        Me.ConcursosDataGridView.RowHeadersVisible = False
        Me.ConcursosDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ConcursosDataGridView.Size = New System.Drawing.Size(475, 541)
        Me.ConcursosDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.ContextMenuStrip = Me.registro
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDconcurso"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle57.Format = "0000000"
        DataGridViewCellStyle57.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn1.HeaderText = "Nº--"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.ToolTipText = "Numero de factura"
        '
        'registro
        '
        Me.registro.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevaFacturaToolStripMenuItem, Me.ToolStripMenuItem5, Me.GuardarToolStripMenuItem, Me.ToolStripSeparator3, Me.EliminarToolStripMenuItem, Me.ActualizarToolStripMenuItem1, Me.ToolStripMenuItem3, Me.GuardarFacturaEnFormatoDeImagenToolStripMenuItem, Me.ToolStripSeparator4, Me.SalirToolStripMenuItem})
        Me.registro.Name = "registro"
        Me.registro.Size = New System.Drawing.Size(271, 192)
        '
        'NuevaFacturaToolStripMenuItem
        '
        Me.NuevaFacturaToolStripMenuItem.Image = CType(resources.GetObject("NuevaFacturaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NuevaFacturaToolStripMenuItem.Name = "NuevaFacturaToolStripMenuItem"
        Me.NuevaFacturaToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.NuevaFacturaToolStripMenuItem.Text = "Nueva factura"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(270, 22)
        Me.ToolStripMenuItem5.Text = "Añadir cliente"
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Image = CType(resources.GetObject("GuardarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.GuardarToolStripMenuItem.Text = "Guardar"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(267, 6)
        '
        'EliminarToolStripMenuItem
        '
        Me.EliminarToolStripMenuItem.Image = CType(resources.GetObject("EliminarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.EliminarToolStripMenuItem.Text = "Eliminar"
        '
        'ActualizarToolStripMenuItem1
        '
        Me.ActualizarToolStripMenuItem1.Image = CType(resources.GetObject("ActualizarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ActualizarToolStripMenuItem1.Name = "ActualizarToolStripMenuItem1"
        Me.ActualizarToolStripMenuItem1.Size = New System.Drawing.Size(270, 22)
        Me.ActualizarToolStripMenuItem1.Text = "Actualizar"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(270, 22)
        Me.ToolStripMenuItem3.Text = "Copiar"
        '
        'GuardarFacturaEnFormatoDeImagenToolStripMenuItem
        '
        Me.GuardarFacturaEnFormatoDeImagenToolStripMenuItem.Image = CType(resources.GetObject("GuardarFacturaEnFormatoDeImagenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarFacturaEnFormatoDeImagenToolStripMenuItem.Name = "GuardarFacturaEnFormatoDeImagenToolStripMenuItem"
        Me.GuardarFacturaEnFormatoDeImagenToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.GuardarFacturaEnFormatoDeImagenToolStripMenuItem.Text = "Guardar factura en formato de imagen"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(267, 6)
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.ContextMenuStrip = Me.registro
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Fecha"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewTextBoxColumn11.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.ContextMenuStrip = Me.registro
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cliente"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cliente"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'TotalFactura
        '
        Me.TotalFactura.ContextMenuStrip = Me.registro
        Me.TotalFactura.DataPropertyName = "TotalFactura"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle60.Format = "C2"
        DataGridViewCellStyle60.NullValue = Nothing
        Me.TotalFactura.DefaultCellStyle = DataGridViewCellStyle60
        Me.TotalFactura.HeaderText = "Total"
        Me.TotalFactura.Name = "TotalFactura"
        Me.TotalFactura.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.ContextMenuStrip = Me.registro
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "marcar"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "M"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'ConcursoAvesDataGridView
        '
        Me.ConcursoAvesDataGridView.AllowUserToAddRows = False
        Me.ConcursoAvesDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConcursoAvesDataGridView.AutoGenerateColumns = False
        Me.ConcursoAvesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ConcursoAvesDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ConcursoAvesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.ConcursoAvesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ConcursoAvesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.ConcursoAvesDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ConcursoAvesDataGridView.DataSource = Me.ConcursoAvesBindingSource
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ConcursoAvesDataGridView.DefaultCellStyle = DataGridViewCellStyle61
        Me.ConcursoAvesDataGridView.Location = New System.Drawing.Point(6, 202)
        Me.ConcursoAvesDataGridView.Name = "ConcursoAvesDataGridView"
        Me.ConcursoAvesDataGridView.RowHeadersVisible = False
        Me.ConcursoAvesDataGridView.Size = New System.Drawing.Size(501, 284)
        Me.ConcursoAvesDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.ContextMenuStrip = Me.editfacturas
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "unidad"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewTextBoxColumn19.HeaderText = "UD"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.ToolTipText = "Unidad de venta"
        '
        'editfacturas
        '
        Me.editfacturas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AñadirNuevoCanceptoToolStripMenuItem, Me.EliminarUnConceptoToolStripMenuItem, Me.ToolStripSeparator1, Me.CalcularYGuardarLaFacturaToolStripMenuItem, Me.ComprovarErroresToolStripMenuItem, Me.ToolStripSeparator2, Me.BorrarTodosToolStripMenuItem, Me.ActualizarToolStripMenuItem, Me.VistaPreviaToolStripMenuItem, Me.CopiarToolStripMenuItem})
        Me.editfacturas.Name = "editfacturas"
        Me.editfacturas.Size = New System.Drawing.Size(223, 192)
        '
        'AñadirNuevoCanceptoToolStripMenuItem
        '
        Me.AñadirNuevoCanceptoToolStripMenuItem.Image = CType(resources.GetObject("AñadirNuevoCanceptoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AñadirNuevoCanceptoToolStripMenuItem.Name = "AñadirNuevoCanceptoToolStripMenuItem"
        Me.AñadirNuevoCanceptoToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AñadirNuevoCanceptoToolStripMenuItem.Text = "Añadir nuevo concepto"
        '
        'EliminarUnConceptoToolStripMenuItem
        '
        Me.EliminarUnConceptoToolStripMenuItem.Image = CType(resources.GetObject("EliminarUnConceptoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminarUnConceptoToolStripMenuItem.Name = "EliminarUnConceptoToolStripMenuItem"
        Me.EliminarUnConceptoToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.EliminarUnConceptoToolStripMenuItem.Text = "Eliminar un concepto"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(219, 6)
        '
        'CalcularYGuardarLaFacturaToolStripMenuItem
        '
        Me.CalcularYGuardarLaFacturaToolStripMenuItem.Image = CType(resources.GetObject("CalcularYGuardarLaFacturaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CalcularYGuardarLaFacturaToolStripMenuItem.Name = "CalcularYGuardarLaFacturaToolStripMenuItem"
        Me.CalcularYGuardarLaFacturaToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CalcularYGuardarLaFacturaToolStripMenuItem.Text = "Calcular y guardar la factura"
        '
        'ComprovarErroresToolStripMenuItem
        '
        Me.ComprovarErroresToolStripMenuItem.Image = CType(resources.GetObject("ComprovarErroresToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ComprovarErroresToolStripMenuItem.Name = "ComprovarErroresToolStripMenuItem"
        Me.ComprovarErroresToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ComprovarErroresToolStripMenuItem.Text = "Comprobar errores"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(219, 6)
        '
        'BorrarTodosToolStripMenuItem
        '
        Me.BorrarTodosToolStripMenuItem.Image = CType(resources.GetObject("BorrarTodosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BorrarTodosToolStripMenuItem.Name = "BorrarTodosToolStripMenuItem"
        Me.BorrarTodosToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.BorrarTodosToolStripMenuItem.Text = "Borrar todos"
        '
        'ActualizarToolStripMenuItem
        '
        Me.ActualizarToolStripMenuItem.Image = CType(resources.GetObject("ActualizarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ActualizarToolStripMenuItem.Name = "ActualizarToolStripMenuItem"
        Me.ActualizarToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ActualizarToolStripMenuItem.Text = "Actualizar"
        '
        'VistaPreviaToolStripMenuItem
        '
        Me.VistaPreviaToolStripMenuItem.Image = CType(resources.GetObject("VistaPreviaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VistaPreviaToolStripMenuItem.Name = "VistaPreviaToolStripMenuItem"
        Me.VistaPreviaToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.VistaPreviaToolStripMenuItem.Text = "Vista previa"
        '
        'CopiarToolStripMenuItem
        '
        Me.CopiarToolStripMenuItem.Image = CType(resources.GetObject("CopiarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopiarToolStripMenuItem.Name = "CopiarToolStripMenuItem"
        Me.CopiarToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CopiarToolStripMenuItem.Text = "Copiar"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.ContextMenuStrip = Me.editfacturas
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "concepto"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Concepto/MicroChip"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.ToolTipText = "Concepto o microchip del conejo"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.ContextMenuStrip = Me.editfacturas
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "preciounidad"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn22.HeaderText = "Precio"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.ToolTipText = "Precio por unidad"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.ContextMenuStrip = Me.editfacturas
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "importe"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = "0"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn23.HeaderText = "Importe"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.ToolTipText = "Importe de la unidad por precio"
        '
        'ConcursoAvesBindingSource
        '
        Me.ConcursoAvesBindingSource.DataSource = Me.ConcursosBindingSource
        Me.ConcursoAvesBindingSource.DataMember = "Concursos_ConcursoAves"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.ControlText
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Help
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.Lime
        Me.TextBox11.Location = New System.Drawing.Point(471, 109)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(23, 20)
        Me.TextBox11.TabIndex = 100
        Me.TextBox11.Text = "1"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox11, "Numero de copias a imprimir")
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(210, 171)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(66, 25)
        Me.Button5.TabIndex = 96
        Me.ToolTip1.SetToolTip(Me.Button5, "Vista previa a la factura")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(30, 164)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Indica  cuando al modificar un importe no coinside  la unidad por el precio o hay" & _
        " errores en los totales")
        Me.PictureBox2.Visible = False
        '
        'Otrodatocliente100TextBox
        '
        Me.Otrodatocliente100TextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Otrodatocliente100TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "otrodatocliente100", True))
        Me.Otrodatocliente100TextBox.Location = New System.Drawing.Point(421, 495)
        Me.Otrodatocliente100TextBox.Name = "Otrodatocliente100TextBox"
        Me.Otrodatocliente100TextBox.ReadOnly = True
        Me.Otrodatocliente100TextBox.Size = New System.Drawing.Size(86, 20)
        Me.Otrodatocliente100TextBox.TabIndex = 94
        Me.Otrodatocliente100TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(441, 171)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 25)
        Me.Button2.TabIndex = 93
        Me.ToolTip1.SetToolTip(Me.Button2, "Revisar errores en  la factura")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OtrototalTextBox
        '
        Me.OtrototalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "otrototal", True))
        Me.OtrototalTextBox.Location = New System.Drawing.Point(471, 523)
        Me.OtrototalTextBox.Name = "OtrototalTextBox"
        Me.OtrototalTextBox.Size = New System.Drawing.Size(36, 20)
        Me.OtrototalTextBox.TabIndex = 92
        Me.OtrototalTextBox.Text = "0"
        Me.OtrototalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Help
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox1.Location = New System.Drawing.Point(408, 35)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(86, 20)
        Me.TextBox1.TabIndex = 89
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.Location = New System.Drawing.Point(286, 171)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(30, 25)
        Me.Button18.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.Button18, "Añadir nuevo concepto de factura")
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.Location = New System.Drawing.Point(322, 171)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(30, 25)
        Me.Button16.TabIndex = 84
        Me.ToolTip1.SetToolTip(Me.Button16, "Eliminar concepto seleccionado de factura")
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(477, 171)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 25)
        Me.Button3.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Button3, "Calcular y guardar  la factura")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(358, 171)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(30, 25)
        Me.Button9.TabIndex = 82
        Me.ToolTip1.SetToolTip(Me.Button9, "Borrar todos los conceptos")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'NotaTextBox
        '
        Me.NotaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursoAvesBindingSource, "nota", True))
        Me.NotaTextBox.Location = New System.Drawing.Point(6, 514)
        Me.NotaTextBox.Multiline = True
        Me.NotaTextBox.Name = "NotaTextBox"
        Me.NotaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotaTextBox.Size = New System.Drawing.Size(272, 58)
        Me.NotaTextBox.TabIndex = 80
        '
        'TotalFacturaTextBox
        '
        Me.TotalFacturaTextBox.BackColor = System.Drawing.Color.SeaShell
        Me.TotalFacturaTextBox.CausesValidation = False
        Me.TotalFacturaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "TotalFactura", True))
        Me.TotalFacturaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalFacturaTextBox.ForeColor = System.Drawing.Color.Black
        Me.TotalFacturaTextBox.Location = New System.Drawing.Point(408, 552)
        Me.TotalFacturaTextBox.Name = "TotalFacturaTextBox"
        Me.TotalFacturaTextBox.ReadOnly = True
        Me.TotalFacturaTextBox.Size = New System.Drawing.Size(99, 21)
        Me.TotalFacturaTextBox.TabIndex = 21
        Me.TotalFacturaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NifTextBox
        '
        Me.NifTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "Nif", True))
        Me.NifTextBox.Location = New System.Drawing.Point(210, 113)
        Me.NifTextBox.Name = "NifTextBox"
        Me.NifTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NifTextBox.TabIndex = 19
        '
        'Telefono_TextBox
        '
        Me.Telefono_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "Telefono ", True))
        Me.Telefono_TextBox.Location = New System.Drawing.Point(64, 113)
        Me.Telefono_TextBox.Name = "Telefono_TextBox"
        Me.Telefono_TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Telefono_TextBox.TabIndex = 17
        '
        'LocalidadTextBox
        '
        Me.LocalidadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "Localidad", True))
        Me.LocalidadTextBox.Location = New System.Drawing.Point(64, 87)
        Me.LocalidadTextBox.Name = "LocalidadTextBox"
        Me.LocalidadTextBox.Size = New System.Drawing.Size(246, 20)
        Me.LocalidadTextBox.TabIndex = 15
        '
        'MunicipioTextBox
        '
        Me.MunicipioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "Municipio", True))
        Me.MunicipioTextBox.Location = New System.Drawing.Point(64, 61)
        Me.MunicipioTextBox.Name = "MunicipioTextBox"
        Me.MunicipioTextBox.Size = New System.Drawing.Size(246, 20)
        Me.MunicipioTextBox.TabIndex = 13
        '
        'DireccionTextBox
        '
        Me.DireccionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "Direccion", True))
        Me.DireccionTextBox.Location = New System.Drawing.Point(64, 35)
        Me.DireccionTextBox.Name = "DireccionTextBox"
        Me.DireccionTextBox.Size = New System.Drawing.Size(246, 20)
        Me.DireccionTextBox.TabIndex = 11
        '
        'NumCriadorTextBox
        '
        Me.NumCriadorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "NumCriador", True))
        Me.NumCriadorTextBox.Location = New System.Drawing.Point(64, 139)
        Me.NumCriadorTextBox.Name = "NumCriadorTextBox"
        Me.NumCriadorTextBox.Size = New System.Drawing.Size(159, 20)
        Me.NumCriadorTextBox.TabIndex = 9
        '
        'ClienteTextBox
        '
        Me.ClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "Cliente", True))
        Me.ClienteTextBox.Location = New System.Drawing.Point(64, 9)
        Me.ClienteTextBox.Name = "ClienteTextBox"
        Me.ClienteTextBox.Size = New System.Drawing.Size(246, 20)
        Me.ClienteTextBox.TabIndex = 7
        '
        'FechaTextBox
        '
        Me.FechaTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.FechaTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FechaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConcursosBindingSource, "Fecha", True))
        Me.FechaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaTextBox.Location = New System.Drawing.Point(408, 61)
        Me.FechaTextBox.Name = "FechaTextBox"
        Me.FechaTextBox.ReadOnly = True
        Me.FechaTextBox.Size = New System.Drawing.Size(86, 20)
        Me.FechaTextBox.TabIndex = 5
        Me.FechaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(394, 171)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 25)
        Me.Button1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button1, "Actualizar registro de conceptos")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 683)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1018, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel5.Enabled = False
        Me.ToolStripStatusLabel5.Image = CType(resources.GetObject("ToolStripStatusLabel5.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel5.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(78, 17)
        Me.ToolStripStatusLabel5.Text = "Sin cambios"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.OpcionesToolStripMenuItem, Me.ImpuestoToolStripMenuItem, Me.EdiciónToolStripMenuItem, Me.ToolStripMenuItem4})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1018, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'OpcionesToolStripMenuItem
        '
        Me.OpcionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PonerLaFech2, Me.AlCrearNu3, Me.CalcularToolStripMenuItem, Me.MoLosCoem, Me.ToolStripSeparator5, Me.CopiasAImprimirToolStripMenuItem})
        Me.OpcionesToolStripMenuItem.Name = "OpcionesToolStripMenuItem"
        Me.OpcionesToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.OpcionesToolStripMenuItem.Text = "Opciones"
        '
        'PonerLaFech2
        '
        Me.PonerLaFech2.Checked = True
        Me.PonerLaFech2.CheckOnClick = True
        Me.PonerLaFech2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PonerLaFech2.Name = "PonerLaFech2"
        Me.PonerLaFech2.Size = New System.Drawing.Size(429, 22)
        Me.PonerLaFech2.Text = "Al crear nueva factura poner la fecha automáticamente (recomendable)"
        '
        'AlCrearNu3
        '
        Me.AlCrearNu3.Checked = True
        Me.AlCrearNu3.CheckOnClick = True
        Me.AlCrearNu3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AlCrearNu3.Name = "AlCrearNu3"
        Me.AlCrearNu3.Size = New System.Drawing.Size(429, 22)
        Me.AlCrearNu3.Text = "Al crear nueva factura agregar el primer concepto (recomendable)"
        '
        'CalcularToolStripMenuItem
        '
        Me.CalcularToolStripMenuItem.Checked = True
        Me.CalcularToolStripMenuItem.CheckOnClick = True
        Me.CalcularToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CalcularToolStripMenuItem.Name = "CalcularToolStripMenuItem"
        Me.CalcularToolStripMenuItem.Size = New System.Drawing.Size(429, 22)
        Me.CalcularToolStripMenuItem.Text = "Calcular la factura cuando se este editando"
        '
        'MoLosCoem
        '
        Me.MoLosCoem.Checked = True
        Me.MoLosCoem.CheckOnClick = True
        Me.MoLosCoem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MoLosCoem.Name = "MoLosCoem"
        Me.MoLosCoem.Size = New System.Drawing.Size(429, 22)
        Me.MoLosCoem.Text = "Mostar todas las filas de conceptos al agregar nueva factura"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(426, 6)
        '
        'CopiasAImprimirToolStripMenuItem
        '
        Me.CopiasAImprimirToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox5, Me.GuardarToolStripMenuItem2})
        Me.CopiasAImprimirToolStripMenuItem.Image = CType(resources.GetObject("CopiasAImprimirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopiasAImprimirToolStripMenuItem.Name = "CopiasAImprimirToolStripMenuItem"
        Me.CopiasAImprimirToolStripMenuItem.Size = New System.Drawing.Size(429, 22)
        Me.CopiasAImprimirToolStripMenuItem.Text = "Copias a imprimir"
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(30, 21)
        Me.ToolStripTextBox5.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GuardarToolStripMenuItem2
        '
        Me.GuardarToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GuardarToolStripMenuItem2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GuardarToolStripMenuItem2.Image = CType(resources.GetObject("GuardarToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.GuardarToolStripMenuItem2.Name = "GuardarToolStripMenuItem2"
        Me.GuardarToolStripMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.GuardarToolStripMenuItem2.Text = "Guardar"
        Me.GuardarToolStripMenuItem2.ToolTipText = "Guardar la configuración (paginas a imprimir)"
        '
        'ImpuestoToolStripMenuItem
        '
        Me.ImpuestoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CambiarElValorDelImpuestoToolStripMenuItem})
        Me.ImpuestoToolStripMenuItem.Name = "ImpuestoToolStripMenuItem"
        Me.ImpuestoToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.ImpuestoToolStripMenuItem.Text = "Impuesto"
        '
        'CambiarElValorDelImpuestoToolStripMenuItem
        '
        Me.CambiarElValorDelImpuestoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.AplicarCambioToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.CambiarElValorDelImpuestoToolStripMenuItem.Name = "CambiarElValorDelImpuestoToolStripMenuItem"
        Me.CambiarElValorDelImpuestoToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.CambiarElValorDelImpuestoToolStripMenuItem.Text = "Cambiar el valor del impuesto"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AplicarCambioToolStripMenuItem
        '
        Me.AplicarCambioToolStripMenuItem.Image = CType(resources.GetObject("AplicarCambioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AplicarCambioToolStripMenuItem.Name = "AplicarCambioToolStripMenuItem"
        Me.AplicarCambioToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AplicarCambioToolStripMenuItem.Text = "Aplicar cambio"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem1.Text = "Poner impuesto a  0"
        '
        'EdiciónToolStripMenuItem
        '
        Me.EdiciónToolStripMenuItem.Name = "EdiciónToolStripMenuItem"
        Me.EdiciónToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.EdiciónToolStripMenuItem.Text = "Edición"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NúmeroDeFacturaToolStripMenuItem, Me.ClienteToolStripMenuItem, Me.CriaderoToolStripMenuItem, Me.TotalToolStripMenuItem1, Me.SeleccionadosToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(51, 20)
        Me.ToolStripMenuItem4.Text = "Buscar"
        '
        'NúmeroDeFacturaToolStripMenuItem
        '
        Me.NúmeroDeFacturaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox6})
        Me.NúmeroDeFacturaToolStripMenuItem.Image = CType(resources.GetObject("NúmeroDeFacturaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NúmeroDeFacturaToolStripMenuItem.Name = "NúmeroDeFacturaToolStripMenuItem"
        Me.NúmeroDeFacturaToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.NúmeroDeFacturaToolStripMenuItem.Text = "Número de factura"
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(100, 21)
        Me.ToolStripTextBox6.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ClienteToolStripMenuItem
        '
        Me.ClienteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox8})
        Me.ClienteToolStripMenuItem.Image = CType(resources.GetObject("ClienteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClienteToolStripMenuItem.Name = "ClienteToolStripMenuItem"
        Me.ClienteToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ClienteToolStripMenuItem.Text = "Cliente"
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(100, 21)
        Me.ToolStripTextBox8.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CriaderoToolStripMenuItem
        '
        Me.CriaderoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox7})
        Me.CriaderoToolStripMenuItem.Image = CType(resources.GetObject("CriaderoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CriaderoToolStripMenuItem.Name = "CriaderoToolStripMenuItem"
        Me.CriaderoToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.CriaderoToolStripMenuItem.Text = "Criadero"
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(100, 21)
        Me.ToolStripTextBox7.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalToolStripMenuItem1
        '
        Me.TotalToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox9})
        Me.TotalToolStripMenuItem1.Image = CType(resources.GetObject("TotalToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.TotalToolStripMenuItem1.Name = "TotalToolStripMenuItem1"
        Me.TotalToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.TotalToolStripMenuItem1.Text = "Total"
        '
        'ToolStripTextBox9
        '
        Me.ToolStripTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox9.Name = "ToolStripTextBox9"
        Me.ToolStripTextBox9.Size = New System.Drawing.Size(100, 21)
        Me.ToolStripTextBox9.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SeleccionadosToolStripMenuItem
        '
        Me.SeleccionadosToolStripMenuItem.Image = CType(resources.GetObject("SeleccionadosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SeleccionadosToolStripMenuItem.Name = "SeleccionadosToolStripMenuItem"
        Me.SeleccionadosToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.SeleccionadosToolStripMenuItem.Text = "Seleccionados"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ConcursosDataGridView)
        Me.GroupBox2.Controls.Add(Me.MenuStrip2)
        Me.GroupBox2.Controls.Add(Me.AxMonthView1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(487, 599)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Registro de facturas "
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripTextBox4, Me.ToolStripMenuItem6, Me.ToolStripTextBox2, Me.TotalToolStripMenuItem, Me.ToolStripTextBox3})
        Me.MenuStrip2.Location = New System.Drawing.Point(3, 16)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(481, 26)
        Me.MenuStrip2.TabIndex = 2
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.AutoToolTip = True
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(58, 22)
        Me.ToolStripMenuItem2.Text = "T.Selec."
        Me.ToolStripMenuItem2.ToolTipText = "Total de los registros seleccionados"
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.AutoToolTip = True
        Me.ToolStripTextBox4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox4.ForeColor = System.Drawing.Color.Lime
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.ReadOnly = True
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripTextBox4.Text = "0,00"
        Me.ToolStripTextBox4.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolStripTextBox4.ToolTipText = "Total de los registros seleccionados"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(76, 22)
        Me.ToolStripMenuItem6.Text = "T.Búsqueda"
        Me.ToolStripMenuItem6.ToolTipText = "Total de los registors cuando se reliza una busqueda"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox2.ForeColor = System.Drawing.Color.Lime
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.ReadOnly = True
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripTextBox2.Text = "0,00"
        Me.ToolStripTextBox2.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolStripTextBox2.ToolTipText = "Total de los registors cuando se reliza una busqueda"
        '
        'TotalToolStripMenuItem
        '
        Me.TotalToolStripMenuItem.Name = "TotalToolStripMenuItem"
        Me.TotalToolStripMenuItem.Size = New System.Drawing.Size(53, 22)
        Me.TotalToolStripMenuItem.Text = "S.Total"
        Me.TotalToolStripMenuItem.ToolTipText = "Importe (suma) de todos los registros de facturas"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox3.ForeColor = System.Drawing.Color.Lime
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.ReadOnly = True
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripTextBox3.Text = "0,00"
        Me.ToolStripTextBox3.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolStripTextBox3.ToolTipText = "Importe (suma) de todos los registros de facturas"
        '
        'AxMonthView1
        '
        Me.AxMonthView1.Location = New System.Drawing.Point(236, 126)
        Me.AxMonthView1.Name = "AxMonthView1"
        Me.AxMonthView1.OcxState = CType(resources.GetObject("AxMonthView1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView1.Size = New System.Drawing.Size(164, 154)
        Me.AxMonthView1.TabIndex = 60
        '
        'Button13
        '
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(70, 228)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 40)
        Me.Button13.TabIndex = 123
        Me.ToolTip1.SetToolTip(Me.Button13, "Actualizar todo el registro")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(415, 228)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 40)
        Me.Button12.TabIndex = 111
        Me.ToolTip1.SetToolTip(Me.Button12, "Buscar fechas ")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(36, 193)
        Me.ComboBox2.MaxDropDownItems = 20
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox2.TabIndex = 110
        Me.ComboBox2.Text = "Todo"
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "Acceso rápido a fechas")
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(383, 192)
        Me.DateTimePicker4.MinDate = New Date(2000, 12, 1, 0, 0, 0, 0)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(95, 20)
        Me.DateTimePicker4.TabIndex = 106
        Me.ToolTip1.SetToolTip(Me.DateTimePicker4, "Fecha final de la búsqueda")
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(227, 192)
        Me.DateTimePicker3.MinDate = New Date(2000, 12, 1, 0, 0, 0, 0)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(95, 20)
        Me.DateTimePicker3.TabIndex = 107
        Me.ToolTip1.SetToolTip(Me.DateTimePicker3, "Fecha comienzo de la búsqueda")
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(428, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(66, 25)
        Me.Button4.TabIndex = 103
        Me.ToolTip1.SetToolTip(Me.Button4, "Diálogo clientes")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(36, 44)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(39, 38)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 67
        Me.PictureBox3.TabStop = False
        '
        'PrintDocument1
        '
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.Location = New System.Drawing.Point(495, 66)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 609)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.NumCriadorTextBox)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.ConcursoAvesDataGridView)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(NumFacturaLabel)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.FechaTextBox)
        Me.TabPage1.Controls.Add(Me.Otrodatocliente100TextBox)
        Me.TabPage1.Controls.Add(FechaLabel)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.ClienteTextBox)
        Me.TabPage1.Controls.Add(Me.OtrototalTextBox)
        Me.TabPage1.Controls.Add(ClienteLabel)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(NumCriadorLabel)
        Me.TabPage1.Controls.Add(Me.Button18)
        Me.TabPage1.Controls.Add(Me.DireccionTextBox)
        Me.TabPage1.Controls.Add(Me.Button16)
        Me.TabPage1.Controls.Add(DireccionLabel)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.MunicipioTextBox)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(MunicipioLabel)
        Me.TabPage1.Controls.Add(NotaLabel)
        Me.TabPage1.Controls.Add(Me.LocalidadTextBox)
        Me.TabPage1.Controls.Add(Me.NotaTextBox)
        Me.TabPage1.Controls.Add(LocalidadLabel)
        Me.TabPage1.Controls.Add(Me.Telefono_TextBox)
        Me.TabPage1.Controls.Add(SubtotalLabel)
        Me.TabPage1.Controls.Add(Telefono_Label)
        Me.TabPage1.Controls.Add(TotalFacturaLabel)
        Me.TabPage1.Controls.Add(Me.NifTextBox)
        Me.TabPage1.Controls.Add(Me.TotalFacturaTextBox)
        Me.TabPage1.Controls.Add(NifLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(512, 583)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Factura"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(405, 526)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 102
        Me.Label10.Text = "IVA %:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Controls.Add(Me.DateTimePicker4)
        Me.TabPage2.Controls.Add(Me.DateTimePicker3)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.ShapeContainer1)
        Me.TabPage2.Controls.Add(Me.AxMonthView2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(512, 583)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ver por fechas"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(42, 321)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 13)
        Me.Label7.TabIndex = 125
        Me.Label7.Text = "Ver por año, mes o día"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(406, 400)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(49, 20)
        Me.TextBox4.TabIndex = 121
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(406, 369)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(49, 20)
        Me.TextBox5.TabIndex = 122
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(308, 403)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "Ir al mes:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(308, 372)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "Ir al año:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(42, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Ver por fechas"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(340, 195)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(17, 16)
        Me.PictureBox1.TabIndex = 108
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lime
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(360, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Lime
        Me.Label8.Location = New System.Drawing.Point(301, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 13)
        Me.Label8.TabIndex = 119
        Me.Label8.Text = "Dias:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lime
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(360, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 113
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Lime
        Me.Label6.Location = New System.Drawing.Point(298, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "Total:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape1, Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(506, 577)
        Me.ShapeContainer1.TabIndex = 68
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape3.BorderWidth = 2
        Me.RectangleShape3.CornerRadius = 4
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape3.FillColor = System.Drawing.Color.Orange
        Me.RectangleShape3.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Horizontal
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(20, 339)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape3.Size = New System.Drawing.Size(469, 199)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 4
        Me.RectangleShape1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape1.FillColor = System.Drawing.Color.Thistle
        Me.RectangleShape1.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Horizontal
        Me.RectangleShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape1.Location = New System.Drawing.Point(18, 155)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape1.Size = New System.Drawing.Size(472, 137)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 4
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape2.FillColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape2.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Horizontal
        Me.RectangleShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(285, 29)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape2.Size = New System.Drawing.Size(203, 76)
        '
        'AxMonthView2
        '
        Me.AxMonthView2.Location = New System.Drawing.Point(45, 365)
        Me.AxMonthView2.Name = "AxMonthView2"
        Me.AxMonthView2.OcxState = CType(resources.GetObject("AxMonthView2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView2.Size = New System.Drawing.Size(164, 154)
        Me.AxMonthView2.TabIndex = 60
        Me.AxMonthView2.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.AxMonthView3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(512, 583)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Calendario"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'AxMonthView3
        '
        Me.AxMonthView3.Location = New System.Drawing.Point(7, -2)
        Me.AxMonthView3.Name = "AxMonthView3"
        Me.AxMonthView3.OcxState = CType(resources.GetObject("AxMonthView3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView3.Size = New System.Drawing.Size(498, 583)
        Me.AxMonthView3.TabIndex = 1
        '
        'ConcursosTableAdapter
        '
        Me.ConcursosTableAdapter.ClearBeforeFill = True
        '
        'ConcursoAvesTableAdapter
        '
        Me.ConcursoAvesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoriasTableAdapter = Nothing
        Me.TableAdapterManager.CientesTableAdapter = Nothing
        Me.TableAdapterManager.ConcursoAvesTableAdapter = Nothing
        Me.TableAdapterManager.ConcursosTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.CriadoresTableAdapter = Nothing
        Me.TableAdapterManager.CriasTableAdapter = Nothing
        Me.TableAdapterManager.EspeciesTableAdapter = Nothing
        Me.TableAdapterManager.GastosTableAdapter = Nothing
        Me.TableAdapterManager.logotipoTableAdapter = Nothing
        Me.TableAdapterManager.NodrizasTableAdapter = Nothing
        Me.TableAdapterManager.NuevaTableAdapter = Nothing
        Me.TableAdapterManager.PajarosTableAdapter = Nothing
        Me.TableAdapterManager.ParejasTableAdapter = Nothing
        Me.TableAdapterManager.PuestasTableAdapter = Nothing
        Me.TableAdapterManager.SbcategoriaTableAdapter = Nothing
        Me.TableAdapterManager.temporadaTableAdapter = Nothing
        Me.TableAdapterManager.TratamientosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VariedadesTableAdapter = Nothing
        Me.TableAdapterManager.VentasTableAdapter = Nothing
        '
        'facturas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1018, 705)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ConcursosBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "facturas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Facturación"
        CType(Me.ConcursosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConcursosBindingNavigator.ResumeLayout(False)
        Me.ConcursosBindingNavigator.PerformLayout()
        CType(Me.ConcursosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConcursosBindingSource.Sort = "IDconcurso"
        CType(Me.ConcursosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.registro.ResumeLayout(False)
        CType(Me.ConcursoAvesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.editfacturas.ResumeLayout(False)
        CType(Me.ConcursoAvesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMonthView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.AxMonthView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
