<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bajas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bajas))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim PadresLabel1 As System.Windows.Forms.Label
        Dim VariedadLabel As System.Windows.Forms.Label
        Dim SexoLabel1 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim F_NacimientoLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Nuevo300Label As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet()
        Me.NodrizasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NodrizasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.NodrizasTableAdapter()
        Me.TableAdapterManager = New CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager()
        Me.NodrizasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.GastosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.NodrizasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fecha1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datos2100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tatoo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datos1100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nuevo300 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marcar1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.registro = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Contcausas = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MueteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DanaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdopciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BuscarOrCausaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EspeciesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.foto = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InsertarFotoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarFotoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.InsertarGenotipoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarGenotipoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Datos2100TextBox = New System.Windows.Forms.TextBox()
        Me.TatooTextBox = New System.Windows.Forms.TextBox()
        Me.EdadTextBox = New System.Windows.Forms.TextBox()
        Me.edaddelconejo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CalcularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Fecha2TextBox = New System.Windows.Forms.TextBox()
        Me.Nombre300TextBox = New System.Windows.Forms.TextBox()
        Me.Criadorpropie300TextBox = New System.Windows.Forms.TextBox()
        Me.Datos1100TextBox = New System.Windows.Forms.TextBox()
        Me.SexoTextBox1 = New System.Windows.Forms.TextBox()
        Me.Sexo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Otros200TextBox = New System.Windows.Forms.TextBox()
        Me.FotoTextBox = New System.Windows.Forms.TextBox()
        Me.Datos3100TextBox = New System.Windows.Forms.TextBox()
        Me.Datos4200TextBox = New System.Windows.Forms.TextBox()
        Me.Nuevo300TextBox = New System.Windows.Forms.TextBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        PadresLabel1 = New System.Windows.Forms.Label()
        VariedadLabel = New System.Windows.Forms.Label()
        SexoLabel1 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        F_NacimientoLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Nuevo300Label = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NodrizasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NodrizasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NodrizasBindingNavigator.SuspendLayout()
        CType(Me.NodrizasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.registro.SuspendLayout()
        Me.Contcausas.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.EspeciesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EspeciesBindingNavigator.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.foto.SuspendLayout()
        Me.edaddelconejo.SuspendLayout()
        Me.Sexo.SuspendLayout()
        Me.SuspendLayout()
        '
        'PadresLabel1
        '
        PadresLabel1.AutoSize = True
        PadresLabel1.Location = New System.Drawing.Point(316, 98)
        PadresLabel1.Name = "PadresLabel1"
        PadresLabel1.Size = New System.Drawing.Size(40, 13)
        PadresLabel1.TabIndex = 116
        PadresLabel1.Text = "Padres"
        '
        'VariedadLabel
        '
        VariedadLabel.AutoSize = True
        VariedadLabel.Location = New System.Drawing.Point(316, 52)
        VariedadLabel.Name = "VariedadLabel"
        VariedadLabel.Size = New System.Drawing.Size(32, 13)
        VariedadLabel.TabIndex = 115
        VariedadLabel.Text = "Raza"
        '
        'SexoLabel1
        '
        SexoLabel1.AutoSize = True
        SexoLabel1.Location = New System.Drawing.Point(316, 121)
        SexoLabel1.Name = "SexoLabel1"
        SexoLabel1.Size = New System.Drawing.Size(31, 13)
        SexoLabel1.TabIndex = 113
        SexoLabel1.Text = "Sexo"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(15, 98)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(32, 13)
        Label1.TabIndex = 107
        Label1.Text = "Edad"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(15, 121)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(80, 13)
        Label2.TabIndex = 108
        Label2.Text = "Nombre Conejo"
        '
        'F_NacimientoLabel
        '
        F_NacimientoLabel.AutoSize = True
        F_NacimientoLabel.Location = New System.Drawing.Point(196, 98)
        F_NacimientoLabel.Name = "F_NacimientoLabel"
        F_NacimientoLabel.Size = New System.Drawing.Size(30, 13)
        F_NacimientoLabel.TabIndex = 127
        F_NacimientoLabel.Text = "F. N."
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(15, 52)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(57, 13)
        Label4.TabIndex = 128
        Label4.Text = "MicroChip "
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(15, 75)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(35, 13)
        Label5.TabIndex = 130
        Label5.Text = "Tatoo"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(315, 167)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(30, 13)
        Label3.TabIndex = 143
        Label3.Text = "Nota"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(15, 167)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(37, 13)
        Label6.TabIndex = 146
        Label6.Text = "Causa"
        '
        'Nuevo300Label
        '
        Nuevo300Label.AutoSize = True
        Nuevo300Label.Location = New System.Drawing.Point(315, 75)
        Nuevo300Label.Name = "Nuevo300Label"
        Nuevo300Label.Size = New System.Drawing.Size(50, 13)
        Nuevo300Label.TabIndex = 147
        Nuevo300Label.Text = "Genotipo"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(15, 144)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(62, 13)
        Label8.TabIndex = 152
        Label8.Text = "Afijo-criador"
        '
        'AviCDatosDataSet
        '
        Me.AviCDatosDataSet.DataSetName = "AviCDatosDataSet"
        Me.AviCDatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NodrizasBindingSource
        '
        Me.NodrizasBindingSource.DataMember = "Nodrizas"
        Me.NodrizasBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'NodrizasTableAdapter
        '
        Me.NodrizasTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.NodrizasTableAdapter = Me.NodrizasTableAdapter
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
        'NodrizasBindingNavigator
        '
        Me.NodrizasBindingNavigator.AddNewItem = Nothing
        Me.NodrizasBindingNavigator.BindingSource = Me.NodrizasBindingSource
        Me.NodrizasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.NodrizasBindingNavigator.DeleteItem = Nothing
        Me.NodrizasBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.NodrizasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1, Me.GastosBindingNavigatorSaveItem, Me.ToolStripButton21, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.NodrizasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.NodrizasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.NodrizasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.NodrizasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.NodrizasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.NodrizasBindingNavigator.Name = "NodrizasBindingNavigator"
        Me.NodrizasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.NodrizasBindingNavigator.Size = New System.Drawing.Size(864, 39)
        Me.NodrizasBindingNavigator.TabIndex = 0
        Me.NodrizasBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(98, 36)
        Me.ToolStripButton1.Text = "Nueva Baja"
        '
        'GastosBindingNavigatorSaveItem
        '
        Me.GastosBindingNavigatorSaveItem.Image = CType(resources.GetObject("GastosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.GastosBindingNavigatorSaveItem.Name = "GastosBindingNavigatorSaveItem"
        Me.GastosBindingNavigatorSaveItem.Size = New System.Drawing.Size(82, 36)
        Me.GastosBindingNavigatorSaveItem.Text = "Guardar"
        Me.GastosBindingNavigatorSaveItem.ToolTipText = "Guardar cambios"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.Enabled = False
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(88, 36)
        Me.ToolStripButton21.Text = "Deshacer"
        Me.ToolStripButton21.ToolTipText = "Deshacer cambios sin guardar"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(90, 36)
        Me.ToolStripButton2.Text = "Actualizar"
        Me.ToolStripButton2.ToolTipText = "Actualizar registro"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(79, 36)
        Me.ToolStripButton3.Text = "Eliminar"
        '
        'NodrizasDataGridView
        '
        Me.NodrizasDataGridView.AllowUserToAddRows = False
        Me.NodrizasDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NodrizasDataGridView.AutoGenerateColumns = False
        Me.NodrizasDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.NodrizasDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NodrizasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.NodrizasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NodrizasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.fecha1, Me.datos2100, Me.tatoo, Me.datos1100, Me.nuevo300, Me.marcar1})
        Me.NodrizasDataGridView.ContextMenuStrip = Me.registro
        Me.NodrizasDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NodrizasDataGridView.DataSource = Me.NodrizasBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NodrizasDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.NodrizasDataGridView.Location = New System.Drawing.Point(6, 39)
        Me.NodrizasDataGridView.Name = "NodrizasDataGridView"
        Me.NodrizasDataGridView.RowHeadersWidth = 26
        Me.NodrizasDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NodrizasDataGridView.Size = New System.Drawing.Size(828, 360)
        Me.NodrizasDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDnodrizas"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'fecha1
        '
        Me.fecha1.DataPropertyName = "fecha1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Green
        Me.fecha1.DefaultCellStyle = DataGridViewCellStyle3
        Me.fecha1.HeaderText = "Fecha Baja"
        Me.fecha1.Name = "fecha1"
        '
        'datos2100
        '
        Me.datos2100.DataPropertyName = "datos2100"
        Me.datos2100.HeaderText = "MicroChip"
        Me.datos2100.Name = "datos2100"
        '
        'tatoo
        '
        Me.tatoo.DataPropertyName = "tatoo"
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tatoo.DefaultCellStyle = DataGridViewCellStyle4
        Me.tatoo.HeaderText = "Tatoo"
        Me.tatoo.Name = "tatoo"
        '
        'datos1100
        '
        Me.datos1100.DataPropertyName = "datos1100"
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Green
        Me.datos1100.DefaultCellStyle = DataGridViewCellStyle5
        Me.datos1100.HeaderText = "Raza"
        Me.datos1100.Name = "datos1100"
        '
        'nuevo300
        '
        Me.nuevo300.DataPropertyName = "nuevo300"
        Me.nuevo300.HeaderText = "Genotipo"
        Me.nuevo300.Name = "nuevo300"
        '
        'marcar1
        '
        Me.marcar1.DataPropertyName = "marcar1"
        Me.marcar1.HeaderText = "M"
        Me.marcar1.Name = "marcar1"
        Me.marcar1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'registro
        '
        Me.registro.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoToolStripMenuItem, Me.GuardarToolStripMenuItem, Me.ActualizarToolStripMenuItem, Me.EliminarToolStripMenuItem})
        Me.registro.Name = "registro"
        Me.registro.Size = New System.Drawing.Size(133, 92)
        '
        'NuevoToolStripMenuItem
        '
        Me.NuevoToolStripMenuItem.Image = CType(resources.GetObject("NuevoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NuevoToolStripMenuItem.Name = "NuevoToolStripMenuItem"
        Me.NuevoToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.NuevoToolStripMenuItem.Text = "Nuevo"
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Image = CType(resources.GetObject("GuardarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.GuardarToolStripMenuItem.Text = "Guardar"
        '
        'ActualizarToolStripMenuItem
        '
        Me.ActualizarToolStripMenuItem.Image = CType(resources.GetObject("ActualizarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ActualizarToolStripMenuItem.Name = "ActualizarToolStripMenuItem"
        Me.ActualizarToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.ActualizarToolStripMenuItem.Text = "Actualizar"
        '
        'EliminarToolStripMenuItem
        '
        Me.EliminarToolStripMenuItem.Image = CType(resources.GetObject("EliminarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.EliminarToolStripMenuItem.Text = "Eliminar"
        '
        'Contcausas
        '
        Me.Contcausas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MueteToolStripMenuItem, Me.DanaciónToolStripMenuItem, Me.AdopciónToolStripMenuItem, Me.ToolStripSeparator2, Me.BuscarOrCausaToolStripMenuItem})
        Me.Contcausas.Name = "Contcausas"
        Me.Contcausas.Size = New System.Drawing.Size(168, 98)
        '
        'MueteToolStripMenuItem
        '
        Me.MueteToolStripMenuItem.Name = "MueteToolStripMenuItem"
        Me.MueteToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.MueteToolStripMenuItem.Text = "Muerte"
        '
        'DanaciónToolStripMenuItem
        '
        Me.DanaciónToolStripMenuItem.Name = "DanaciónToolStripMenuItem"
        Me.DanaciónToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.DanaciónToolStripMenuItem.Text = "Danación"
        '
        'AdopciónToolStripMenuItem
        '
        Me.AdopciónToolStripMenuItem.Name = "AdopciónToolStripMenuItem"
        Me.AdopciónToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AdopciónToolStripMenuItem.Text = "Adopción"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(164, 6)
        '
        'BuscarOrCausaToolStripMenuItem
        '
        Me.BuscarOrCausaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox2})
        Me.BuscarOrCausaToolStripMenuItem.Image = CType(resources.GetObject("BuscarOrCausaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BuscarOrCausaToolStripMenuItem.Name = "BuscarOrCausaToolStripMenuItem"
        Me.BuscarOrCausaToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.BuscarOrCausaToolStripMenuItem.Text = "Buscar por causa"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 21)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 597)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(864, 22)
        Me.StatusStrip1.TabIndex = 104
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel2.Image = CType(resources.GetObject("ToolStripStatusLabel2.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(97, 17)
        Me.ToolStripStatusLabel2.Text = "CuniCria"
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
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.DarkRed
        Me.ToolStripStatusLabel1.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(60, 17)
        Me.ToolStripStatusLabel1.Text = "Selección"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.EspeciesBindingNavigator)
        Me.GroupBox1.Controls.Add(Me.NodrizasDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 189)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(840, 405)
        Me.GroupBox1.TabIndex = 105
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'EspeciesBindingNavigator
        '
        Me.EspeciesBindingNavigator.AddNewItem = Nothing
        Me.EspeciesBindingNavigator.BindingSource = Me.NodrizasBindingSource
        Me.EspeciesBindingNavigator.CountItem = Nothing
        Me.EspeciesBindingNavigator.DeleteItem = Nothing
        Me.EspeciesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel6, Me.ToolStripLabel2, Me.ToolStripTextBox6, Me.ToolStripLabel4, Me.ToolStripTextBox7, Me.ToolStripLabel3, Me.ToolStripTextBox8, Me.ToolStripLabel5, Me.ToolStripTextBox9, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton14})
        Me.EspeciesBindingNavigator.Location = New System.Drawing.Point(3, 16)
        Me.EspeciesBindingNavigator.MoveFirstItem = Nothing
        Me.EspeciesBindingNavigator.MoveLastItem = Nothing
        Me.EspeciesBindingNavigator.MoveNextItem = Nothing
        Me.EspeciesBindingNavigator.MovePreviousItem = Nothing
        Me.EspeciesBindingNavigator.Name = "EspeciesBindingNavigator"
        Me.EspeciesBindingNavigator.PositionItem = Nothing
        Me.EspeciesBindingNavigator.Size = New System.Drawing.Size(834, 25)
        Me.EspeciesBindingNavigator.TabIndex = 20
        Me.EspeciesBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLabel6.Image = CType(resources.GetObject("ToolStripLabel6.Image"), System.Drawing.Image)
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(16, 22)
        Me.ToolStripLabel6.Text = "ToolStripLabel6"
        Me.ToolStripLabel6.ToolTipText = "Buscar por ..."
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripLabel2.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel2.Text = "Fecha"
        Me.ToolStripLabel2.ToolTipText = "Busca por fecha"
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(70, 25)
        Me.ToolStripTextBox6.TextBox.MinimumSize = New System.Drawing.Size(70, 0)
        Me.ToolStripTextBox6.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(53, 22)
        Me.ToolStripLabel4.Text = "MicroChip"
        Me.ToolStripLabel4.ToolTipText = "Busca por chip"
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(70, 25)
        Me.ToolStripTextBox7.TextBox.MinimumSize = New System.Drawing.Size(70, 0)
        Me.ToolStripTextBox7.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel3.Text = "Tatoo"
        Me.ToolStripLabel3.ToolTipText = "Busca por tatoo"
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(70, 25)
        Me.ToolStripTextBox8.TextBox.MinimumSize = New System.Drawing.Size(70, 0)
        Me.ToolStripTextBox8.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel5.Text = "Raza"
        Me.ToolStripLabel5.ToolTipText = "Busca por raza"
        '
        'ToolStripTextBox9
        '
        Me.ToolStripTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox9.Name = "ToolStripTextBox9"
        Me.ToolStripTextBox9.Size = New System.Drawing.Size(70, 25)
        Me.ToolStripTextBox9.TextBox.MinimumSize = New System.Drawing.Size(70, 0)
        Me.ToolStripTextBox9.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel1.Text = "Genotipo"
        Me.ToolStripLabel1.ToolTipText = "Buscar por genotipo"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(70, 25)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(70, 0)
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.ToolTipText = "Actualizar devuelve el  registro a su estado original"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton9.ForeColor = System.Drawing.Color.Green
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(38, 22)
        Me.ToolStripButton9.Text = "M"
        Me.ToolStripButton9.ToolTipText = "Machos"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton10.ForeColor = System.Drawing.Color.Peru
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton10.Text = "H"
        Me.ToolStripButton10.ToolTipText = "Hembras"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton14.ForeColor = System.Drawing.Color.MediumOrchid
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.ToolTipText = "Marcados"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.ContextMenuStrip = Me.foto
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(662, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 138)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 132
        Me.PictureBox1.TabStop = False
        '
        'foto
        '
        Me.foto.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertarFotoToolStripMenuItem, Me.EliminarFotoToolStripMenuItem, Me.ToolStripSeparator1, Me.InsertarGenotipoToolStripMenuItem, Me.EliminarGenotipoToolStripMenuItem})
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(170, 98)
        '
        'InsertarFotoToolStripMenuItem
        '
        Me.InsertarFotoToolStripMenuItem.Image = CType(resources.GetObject("InsertarFotoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InsertarFotoToolStripMenuItem.Name = "InsertarFotoToolStripMenuItem"
        Me.InsertarFotoToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.InsertarFotoToolStripMenuItem.Text = "Insertar foto"
        '
        'EliminarFotoToolStripMenuItem
        '
        Me.EliminarFotoToolStripMenuItem.Image = CType(resources.GetObject("EliminarFotoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminarFotoToolStripMenuItem.Name = "EliminarFotoToolStripMenuItem"
        Me.EliminarFotoToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.EliminarFotoToolStripMenuItem.Text = "Eliminar foto"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(166, 6)
        '
        'InsertarGenotipoToolStripMenuItem
        '
        Me.InsertarGenotipoToolStripMenuItem.Image = CType(resources.GetObject("InsertarGenotipoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InsertarGenotipoToolStripMenuItem.Name = "InsertarGenotipoToolStripMenuItem"
        Me.InsertarGenotipoToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.InsertarGenotipoToolStripMenuItem.Text = "Insertar genotipo"
        '
        'EliminarGenotipoToolStripMenuItem
        '
        Me.EliminarGenotipoToolStripMenuItem.Image = CType(resources.GetObject("EliminarGenotipoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminarGenotipoToolStripMenuItem.Name = "EliminarGenotipoToolStripMenuItem"
        Me.EliminarGenotipoToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.EliminarGenotipoToolStripMenuItem.Text = "Eliminar genotipo"
        '
        'Datos2100TextBox
        '
        Me.Datos2100TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "datos2100", True))
        Me.Datos2100TextBox.Location = New System.Drawing.Point(94, 49)
        Me.Datos2100TextBox.Name = "Datos2100TextBox"
        Me.Datos2100TextBox.Size = New System.Drawing.Size(215, 20)
        Me.Datos2100TextBox.TabIndex = 133
        '
        'TatooTextBox
        '
        Me.TatooTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "tatoo", True))
        Me.TatooTextBox.Location = New System.Drawing.Point(94, 72)
        Me.TatooTextBox.Name = "TatooTextBox"
        Me.TatooTextBox.Size = New System.Drawing.Size(215, 20)
        Me.TatooTextBox.TabIndex = 134
        '
        'EdadTextBox
        '
        Me.EdadTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.EdadTextBox.ContextMenuStrip = Me.edaddelconejo
        Me.EdadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "edad", True))
        Me.EdadTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EdadTextBox.Location = New System.Drawing.Point(94, 95)
        Me.EdadTextBox.Name = "EdadTextBox"
        Me.EdadTextBox.Size = New System.Drawing.Size(96, 20)
        Me.EdadTextBox.TabIndex = 135
        Me.EdadTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'edaddelconejo
        '
        Me.edaddelconejo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalcularToolStripMenuItem, Me.BorrarToolStripMenuItem})
        Me.edaddelconejo.Name = "edaddelconejo"
        Me.edaddelconejo.Size = New System.Drawing.Size(151, 48)
        '
        'CalcularToolStripMenuItem
        '
        Me.CalcularToolStripMenuItem.Image = CType(resources.GetObject("CalcularToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CalcularToolStripMenuItem.Name = "CalcularToolStripMenuItem"
        Me.CalcularToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CalcularToolStripMenuItem.Text = "Calcular edad"
        '
        'BorrarToolStripMenuItem
        '
        Me.BorrarToolStripMenuItem.Image = CType(resources.GetObject("BorrarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BorrarToolStripMenuItem.Name = "BorrarToolStripMenuItem"
        Me.BorrarToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.BorrarToolStripMenuItem.Text = "Borrar edad"
        '
        'Fecha2TextBox
        '
        Me.Fecha2TextBox.ContextMenuStrip = Me.edaddelconejo
        Me.Fecha2TextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fecha2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "fecha2", True))
        Me.Fecha2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha2TextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Fecha2TextBox.Location = New System.Drawing.Point(232, 95)
        Me.Fecha2TextBox.Name = "Fecha2TextBox"
        Me.Fecha2TextBox.ReadOnly = True
        Me.Fecha2TextBox.Size = New System.Drawing.Size(77, 20)
        Me.Fecha2TextBox.TabIndex = 136
        Me.Fecha2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nombre300TextBox
        '
        Me.Nombre300TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "nombre300", True))
        Me.Nombre300TextBox.Location = New System.Drawing.Point(94, 118)
        Me.Nombre300TextBox.Name = "Nombre300TextBox"
        Me.Nombre300TextBox.Size = New System.Drawing.Size(215, 20)
        Me.Nombre300TextBox.TabIndex = 137
        '
        'Criadorpropie300TextBox
        '
        Me.Criadorpropie300TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "criadorpropie300", True))
        Me.Criadorpropie300TextBox.Location = New System.Drawing.Point(94, 141)
        Me.Criadorpropie300TextBox.Name = "Criadorpropie300TextBox"
        Me.Criadorpropie300TextBox.Size = New System.Drawing.Size(215, 20)
        Me.Criadorpropie300TextBox.TabIndex = 138
        '
        'Datos1100TextBox
        '
        Me.Datos1100TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "datos1100", True))
        Me.Datos1100TextBox.Location = New System.Drawing.Point(364, 49)
        Me.Datos1100TextBox.Name = "Datos1100TextBox"
        Me.Datos1100TextBox.Size = New System.Drawing.Size(269, 20)
        Me.Datos1100TextBox.TabIndex = 139
        '
        'SexoTextBox1
        '
        Me.SexoTextBox1.ContextMenuStrip = Me.Sexo
        Me.SexoTextBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SexoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "sexo", True))
        Me.SexoTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SexoTextBox1.Location = New System.Drawing.Point(364, 118)
        Me.SexoTextBox1.Name = "SexoTextBox1"
        Me.SexoTextBox1.ReadOnly = True
        Me.SexoTextBox1.Size = New System.Drawing.Size(28, 20)
        Me.SexoTextBox1.TabIndex = 140
        Me.SexoTextBox1.Text = "M"
        Me.SexoTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sexo
        '
        Me.Sexo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem9, Me.ToolStripMenuItem15})
        Me.Sexo.Name = "Sexo"
        Me.Sexo.Size = New System.Drawing.Size(144, 70)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem5.Text = "Macho = M"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem9.Text = "Hembra = H"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem15.Text = "Vacío"
        '
        'Otros200TextBox
        '
        Me.Otros200TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "otros200", True))
        Me.Otros200TextBox.Location = New System.Drawing.Point(364, 95)
        Me.Otros200TextBox.Name = "Otros200TextBox"
        Me.Otros200TextBox.Size = New System.Drawing.Size(215, 20)
        Me.Otros200TextBox.TabIndex = 141
        '
        'FotoTextBox
        '
        Me.FotoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "foto", True))
        Me.FotoTextBox.Location = New System.Drawing.Point(387, 154)
        Me.FotoTextBox.Name = "FotoTextBox"
        Me.FotoTextBox.Size = New System.Drawing.Size(40, 20)
        Me.FotoTextBox.TabIndex = 144
        '
        'Datos3100TextBox
        '
        Me.Datos3100TextBox.ContextMenuStrip = Me.Contcausas
        Me.Datos3100TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "datos3100", True))
        Me.Datos3100TextBox.Location = New System.Drawing.Point(94, 164)
        Me.Datos3100TextBox.Name = "Datos3100TextBox"
        Me.Datos3100TextBox.Size = New System.Drawing.Size(215, 20)
        Me.Datos3100TextBox.TabIndex = 145
        '
        'Datos4200TextBox
        '
        Me.Datos4200TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "datos4200", True))
        Me.Datos4200TextBox.Location = New System.Drawing.Point(364, 141)
        Me.Datos4200TextBox.MaxLength = 195
        Me.Datos4200TextBox.Multiline = True
        Me.Datos4200TextBox.Name = "Datos4200TextBox"
        Me.Datos4200TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Datos4200TextBox.Size = New System.Drawing.Size(215, 43)
        Me.Datos4200TextBox.TabIndex = 147
        '
        'Nuevo300TextBox
        '
        Me.Nuevo300TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NodrizasBindingSource, "nuevo300", True))
        Me.Nuevo300TextBox.Location = New System.Drawing.Point(364, 72)
        Me.Nuevo300TextBox.Name = "Nuevo300TextBox"
        Me.Nuevo300TextBox.Size = New System.Drawing.Size(269, 20)
        Me.Nuevo300TextBox.TabIndex = 148
        '
        'Button39
        '
        Me.Button39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.Location = New System.Drawing.Point(612, 144)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(44, 39)
        Me.Button39.TabIndex = 150
        Me.ToolTip1.SetToolTip(Me.Button39, "Alternar entre imagen y genotipo")
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label7.Location = New System.Drawing.Point(612, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 151
        Me.Label7.Text = "Imagen"
        '
        'Bajas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 619)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.Nuevo300TextBox)
        Me.Controls.Add(Me.SexoTextBox1)
        Me.Controls.Add(SexoLabel1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Nuevo300Label)
        Me.Controls.Add(Me.Otros200TextBox)
        Me.Controls.Add(Me.Datos1100TextBox)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Datos3100TextBox)
        Me.Controls.Add(Me.Criadorpropie300TextBox)
        Me.Controls.Add(Me.Datos4200TextBox)
        Me.Controls.Add(Me.Nombre300TextBox)
        Me.Controls.Add(Me.Fecha2TextBox)
        Me.Controls.Add(Me.EdadTextBox)
        Me.Controls.Add(Me.TatooTextBox)
        Me.Controls.Add(Me.Datos2100TextBox)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(F_NacimientoLabel)
        Me.Controls.Add(PadresLabel1)
        Me.Controls.Add(VariedadLabel)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.NodrizasBindingNavigator)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.FotoTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Bajas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registro de Bajas"
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NodrizasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NodrizasBindingSource.Sort = "IDnodrizas"
        CType(Me.NodrizasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NodrizasBindingNavigator.ResumeLayout(False)
        Me.NodrizasBindingNavigator.PerformLayout()
        CType(Me.NodrizasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.registro.ResumeLayout(False)
        Me.Contcausas.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.EspeciesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EspeciesBindingNavigator.ResumeLayout(False)
        Me.EspeciesBindingNavigator.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.foto.ResumeLayout(False)
        Me.edaddelconejo.ResumeLayout(False)
        Me.Sexo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AviCDatosDataSet As CuniCriav1.AviCDatosDataSet
    Friend WithEvents NodrizasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NodrizasTableAdapter As CuniCriav1.AviCDatosDataSetTableAdapters.NodrizasTableAdapter
    Friend WithEvents TableAdapterManager As CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NodrizasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NodrizasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GastosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Contcausas As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MueteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DanaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdopciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents EspeciesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox6 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox7 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox8 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox9 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Datos2100TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TatooTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EdadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fecha2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nombre300TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Criadorpropie300TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Datos1100TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SexoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Otros200TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FotoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Datos3100TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Datos4200TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nuevo300TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents foto As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InsertarFotoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarFotoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InsertarGenotipoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarGenotipoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sexo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents edaddelconejo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CalcularToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents registro As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActualizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fecha1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents datos2100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tatoo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents datos1100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nuevo300 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents marcar1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BuscarOrCausaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
End Class
