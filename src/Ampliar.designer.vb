Partial Class Ampliar
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ampliar))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet
        Me.PajarosBindingSource = New Form1.RegistroBindingSource(Me.components)
        Me.PajarosTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.PajarosTableAdapter
        Me.TableAdapterManager = New CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.DPajarosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.AnillaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.PájaroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox
        Me.VariedadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.AñoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.Criadorsdi = New System.Windows.Forms.ToolStripMenuItem
        Me.Buscarsdi = New System.Windows.Forms.ToolStripMenuItem
        Me.EstadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.CostoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.PadresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox10 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ActualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Actualxdf = New System.Windows.Forms.ToolStripMenuItem
        Me.ImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button5 = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.direfoto = New System.Windows.Forms.ToolStripStatusLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Imagen = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CerrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerEnElVisorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CantoTextBox = New System.Windows.Forms.TextBox
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox13 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.VerTodfxdf = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox12 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.VerSeleccionadoSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.BoorarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CambiarColor23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BorrarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BorrarLosTresColoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActualizarToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirTodoElRegistroDAvesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImrimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.BorracoanillaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.VerMachosxdf = New System.Windows.Forms.ToolStripMenuItem
        Me.VerHembrasfsdf = New System.Windows.Forms.ToolStripMenuItem
        Me.VerIndetermxdf = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.FechaNacimientoTextBox = New System.Windows.Forms.TextBox
        Me.PajarosDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FechaNacimiento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.IDpajarosTextBox = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PajarosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DPajarosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DPajarosBindingNavigator.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Imagen.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PajarosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TableAdapterManager.NuevaTableAdapter = Nothing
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
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(212, 22)
        '
        'DPajarosBindingNavigator
        '
        Me.DPajarosBindingNavigator.AddNewItem = Nothing
        Me.DPajarosBindingNavigator.BindingSource = Me.PajarosBindingSource
        Me.DPajarosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DPajarosBindingNavigator.DeleteItem = Nothing
        Me.DPajarosBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.DPajarosBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.DPajarosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripButton7, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.DPajarosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DPajarosBindingNavigator.MoveFirstItem = Nothing
        Me.DPajarosBindingNavigator.MoveLastItem = Nothing
        Me.DPajarosBindingNavigator.MoveNextItem = Nothing
        Me.DPajarosBindingNavigator.MovePreviousItem = Nothing
        Me.DPajarosBindingNavigator.Name = "DPajarosBindingNavigator"
        Me.DPajarosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DPajarosBindingNavigator.Size = New System.Drawing.Size(916, 39)
        Me.DPajarosBindingNavigator.TabIndex = 14
        Me.DPajarosBindingNavigator.Text = "BindingNavigator1"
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
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Avance continuo hacia arriba"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Avance continuo hacia abajo"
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
        Me.ToolStripButton3.Margin = New System.Windows.Forms.Padding(8, 1, 0, 2)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton3.ToolTipText = "Actualizar registro"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(79, 36)
        Me.ToolStripButton6.Text = "Imagen"
        Me.ToolStripButton6.ToolTipText = "Ver/ocultar  imagen del conejo"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLabel1.Image = CType(resources.GetObject("ToolStripLabel1.Image"), System.Drawing.Image)
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(32, 36)
        Me.ToolStripLabel1.ToolTipText = "Ver los conejos que están la jaula . . ."
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 39)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(60, 0)
        Me.ToolStripTextBox1.Text = "Ir a la jaula"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "Seleccionar los conejos que están en una jaula o conejera"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Enabled = False
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(75, 36)
        Me.ToolStripButton7.Text = "Pedigrí"
        Me.ToolStripButton7.ToolTipText = "Aplicar conejo seleccionado a pedigrí"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Vista preliminar para imprimir"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Impresora"
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.BackColor = System.Drawing.Color.GhostWhite
        Me.ToolStripTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(152, 21)
        Me.ToolStripTextBox4.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnillaToolStripMenuItem
        '
        Me.AnillaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox5, Me.ToolStripMenuItem4})
        Me.AnillaToolStripMenuItem.Image = CType(resources.GetObject("AnillaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AnillaToolStripMenuItem.Name = "AnillaToolStripMenuItem"
        Me.AnillaToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.AnillaToolStripMenuItem.Text = "MicroChip"
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.BackColor = System.Drawing.Color.GhostWhite
        Me.ToolStripTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(152, 21)
        Me.ToolStripTextBox5.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(212, 22)
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(150, 21)
        Me.ToolStripTextBox3.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PájaroToolStripMenuItem
        '
        Me.PájaroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox4, Me.ToolStripMenuItem3})
        Me.PájaroToolStripMenuItem.Image = CType(resources.GetObject("PájaroToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PájaroToolStripMenuItem.Name = "PájaroToolStripMenuItem"
        Me.PájaroToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.PájaroToolStripMenuItem.Text = "Conejo"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(210, 22)
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.BackColor = System.Drawing.Color.GhostWhite
        Me.ToolStripTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(152, 21)
        Me.ToolStripTextBox7.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VariedadToolStripMenuItem
        '
        Me.VariedadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox7, Me.ToolStripMenuItem6})
        Me.VariedadToolStripMenuItem.Image = CType(resources.GetObject("VariedadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VariedadToolStripMenuItem.Name = "VariedadToolStripMenuItem"
        Me.VariedadToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.VariedadToolStripMenuItem.Text = "Raza"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(212, 22)
        '
        'AñoToolStripMenuItem
        '
        Me.AñoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox6, Me.ToolStripMenuItem5})
        Me.AñoToolStripMenuItem.Image = CType(resources.GetObject("AñoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AñoToolStripMenuItem.Name = "AñoToolStripMenuItem"
        Me.AñoToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.AñoToolStripMenuItem.Text = "Tatoo"
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.BackColor = System.Drawing.Color.GhostWhite
        Me.ToolStripTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(152, 21)
        Me.ToolStripTextBox6.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(212, 22)
        '
        'Criadorsdi
        '
        Me.Criadorsdi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox3, Me.ToolStripMenuItem2})
        Me.Criadorsdi.Image = CType(resources.GetObject("Criadorsdi.Image"), System.Drawing.Image)
        Me.Criadorsdi.Name = "Criadorsdi"
        Me.Criadorsdi.Size = New System.Drawing.Size(132, 22)
        Me.Criadorsdi.Text = "Criador"
        '
        'Buscarsdi
        '
        Me.Buscarsdi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Criadorsdi, Me.PájaroToolStripMenuItem, Me.AnillaToolStripMenuItem, Me.AñoToolStripMenuItem, Me.VariedadToolStripMenuItem, Me.EstadoToolStripMenuItem, Me.CostoToolStripMenuItem, Me.PadresToolStripMenuItem, Me.ToolStripSeparator15, Me.ActualizarToolStripMenuItem})
        Me.Buscarsdi.Image = CType(resources.GetObject("Buscarsdi.Image"), System.Drawing.Image)
        Me.Buscarsdi.Name = "Buscarsdi"
        Me.Buscarsdi.Size = New System.Drawing.Size(67, 23)
        Me.Buscarsdi.Text = "Buscar"
        '
        'EstadoToolStripMenuItem
        '
        Me.EstadoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox8, Me.ToolStripMenuItem7})
        Me.EstadoToolStripMenuItem.Image = CType(resources.GetObject("EstadoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EstadoToolStripMenuItem.Name = "EstadoToolStripMenuItem"
        Me.EstadoToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.EstadoToolStripMenuItem.Text = "Estado"
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.BackColor = System.Drawing.Color.GhostWhite
        Me.ToolStripTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(152, 21)
        Me.ToolStripTextBox8.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(212, 22)
        '
        'CostoToolStripMenuItem
        '
        Me.CostoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox9, Me.ToolStripMenuItem8})
        Me.CostoToolStripMenuItem.Image = CType(resources.GetObject("CostoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CostoToolStripMenuItem.Name = "CostoToolStripMenuItem"
        Me.CostoToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.CostoToolStripMenuItem.Text = "Costo"
        '
        'ToolStripTextBox9
        '
        Me.ToolStripTextBox9.BackColor = System.Drawing.Color.GhostWhite
        Me.ToolStripTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ToolStripTextBox9.Name = "ToolStripTextBox9"
        Me.ToolStripTextBox9.Size = New System.Drawing.Size(152, 21)
        Me.ToolStripTextBox9.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(212, 22)
        '
        'PadresToolStripMenuItem
        '
        Me.PadresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox10, Me.ToolStripMenuItem9})
        Me.PadresToolStripMenuItem.Image = CType(resources.GetObject("PadresToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PadresToolStripMenuItem.Name = "PadresToolStripMenuItem"
        Me.PadresToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.PadresToolStripMenuItem.Text = "Padres"
        '
        'ToolStripTextBox10
        '
        Me.ToolStripTextBox10.BackColor = System.Drawing.Color.GhostWhite
        Me.ToolStripTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ToolStripTextBox10.Name = "ToolStripTextBox10"
        Me.ToolStripTextBox10.Size = New System.Drawing.Size(152, 21)
        Me.ToolStripTextBox10.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(212, 22)
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(129, 6)
        '
        'ActualizarToolStripMenuItem
        '
        Me.ActualizarToolStripMenuItem.Image = CType(resources.GetObject("ActualizarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ActualizarToolStripMenuItem.Name = "ActualizarToolStripMenuItem"
        Me.ActualizarToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.ActualizarToolStripMenuItem.Text = "Actualizar"
        '
        'Actualxdf
        '
        Me.Actualxdf.Image = CType(resources.GetObject("Actualxdf.Image"), System.Drawing.Image)
        Me.Actualxdf.Name = "Actualxdf"
        Me.Actualxdf.Size = New System.Drawing.Size(202, 22)
        Me.Actualxdf.Text = "Actualizar"
        '
        'ImagenToolStripMenuItem
        '
        Me.ImagenToolStripMenuItem.Image = CType(resources.GetObject("ImagenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImagenToolStripMenuItem.Name = "ImagenToolStripMenuItem"
        Me.ImagenToolStripMenuItem.Size = New System.Drawing.Size(71, 23)
        Me.ImagenToolStripMenuItem.Text = "Imagen"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(155, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(34, 25)
        Me.Button5.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button5, "Ocultar visor de imagen")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 20
        '
        'Timer1
        '
        Me.Timer1.Interval = 20
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(95, 17)
        Me.ToolStripStatusLabel1.Text = "CuniCria v1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AllowMerge = False
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.direfoto})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 662)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(916, 22)
        Me.StatusStrip1.TabIndex = 21
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Image = CType(resources.GetObject("ToolStripStatusLabel2.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(103, 17)
        Me.ToolStripStatusLabel2.Text = "<<<<<>>>>>"
        '
        'direfoto
        '
        Me.direfoto.Name = "direfoto"
        Me.direfoto.Size = New System.Drawing.Size(38, 17)
        Me.direfoto.Text = "<C:/>"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.ContextMenuStrip = Me.Imagen
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.PajarosBindingSource, "Canto", True))
        Me.PictureBox1.Location = New System.Drawing.Point(6, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(183, 136)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Imagen
        '
        Me.Imagen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CerrarToolStripMenuItem, Me.VerEnElVisorToolStripMenuItem})
        Me.Imagen.Name = "Imagen"
        Me.Imagen.Size = New System.Drawing.Size(154, 48)
        '
        'CerrarToolStripMenuItem
        '
        Me.CerrarToolStripMenuItem.Image = CType(resources.GetObject("CerrarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CerrarToolStripMenuItem.Name = "CerrarToolStripMenuItem"
        Me.CerrarToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CerrarToolStripMenuItem.Text = "Cerrar imagen"
        '
        'VerEnElVisorToolStripMenuItem
        '
        Me.VerEnElVisorToolStripMenuItem.Image = CType(resources.GetObject("VerEnElVisorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VerEnElVisorToolStripMenuItem.Name = "VerEnElVisorToolStripMenuItem"
        Me.VerEnElVisorToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.VerEnElVisorToolStripMenuItem.Text = "Ver en el visor"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.CantoTextBox)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.GroupBox1.Location = New System.Drawing.Point(117, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(194, 181)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Imagen "
        Me.GroupBox1.Visible = False
        '
        'CantoTextBox
        '
        Me.CantoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Canto", True))
        Me.CantoTextBox.Location = New System.Drawing.Point(6, 199)
        Me.CantoTextBox.Name = "CantoTextBox"
        Me.CantoTextBox.Size = New System.Drawing.Size(182, 20)
        Me.CantoTextBox.TabIndex = 4
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Margin = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(87, 23)
        Me.ToolStripMenuItem11.Text = "Nacimiento"
        '
        'ToolStripTextBox13
        '
        Me.ToolStripTextBox13.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox13.ForeColor = System.Drawing.Color.Maroon
        Me.ToolStripTextBox13.Name = "ToolStripTextBox13"
        Me.ToolStripTextBox13.ReadOnly = True
        Me.ToolStripTextBox13.Size = New System.Drawing.Size(65, 23)
        Me.ToolStripTextBox13.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox13.ToolTipText = "Fecha de nacimiento"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(59, 23)
        Me.ToolStripMenuItem10.Text = "Edad"
        '
        'VerTodfxdf
        '
        Me.VerTodfxdf.Image = CType(resources.GetObject("VerTodfxdf.Image"), System.Drawing.Image)
        Me.VerTodfxdf.Name = "VerTodfxdf"
        Me.VerTodfxdf.Size = New System.Drawing.Size(202, 22)
        Me.VerTodfxdf.Text = "Ver todos los ejemplares"
        '
        'ToolStripTextBox12
        '
        Me.ToolStripTextBox12.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox12.ForeColor = System.Drawing.Color.Maroon
        Me.ToolStripTextBox12.Name = "ToolStripTextBox12"
        Me.ToolStripTextBox12.ReadOnly = True
        Me.ToolStripTextBox12.Size = New System.Drawing.Size(90, 23)
        Me.ToolStripTextBox12.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox12.ToolTipText = "Edad del conejo en años, meses y días"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(199, 6)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.VerSeleccionadoSToolStripMenuItem, Me.ToolStripMenuItem25, Me.ToolStripSeparator2, Me.ToolStripMenuItem12, Me.ToolStripSeparator17, Me.ToolStripMenuItem26, Me.ToolStripSeparator16, Me.BoorarToolStripMenuItem1, Me.CambiarColor23, Me.ToolStripSeparator4, Me.ToolStripMenuItem16, Me.ToolStripMenuItem15, Me.ToolStripMenuItem14, Me.ToolStripSeparator3, Me.BorrarToolStripMenuItem1, Me.BorrarLosTresColoresToolStripMenuItem, Me.ToolStripSeparator5, Me.SalirToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(288, 370)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Image = CType(resources.GetObject("ToolStripMenuItem22.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem22.Text = "Ver machos"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Image = CType(resources.GetObject("ToolStripMenuItem23.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem23.Text = "Ver hembras"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Image = CType(resources.GetObject("ToolStripMenuItem24.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem24.Text = "Muertos"
        Me.ToolStripMenuItem24.Visible = False
        '
        'VerSeleccionadoSToolStripMenuItem
        '
        Me.VerSeleccionadoSToolStripMenuItem.Image = CType(resources.GetObject("VerSeleccionadoSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VerSeleccionadoSToolStripMenuItem.Name = "VerSeleccionadoSToolStripMenuItem"
        Me.VerSeleccionadoSToolStripMenuItem.Size = New System.Drawing.Size(287, 22)
        Me.VerSeleccionadoSToolStripMenuItem.Text = "Ver seleccionados "
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Image = CType(resources.GetObject("ToolStripMenuItem25.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem25.Text = "Todos"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Enabled = False
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem12.Text = "Aplicar al pedigrí"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Image = CType(resources.GetObject("ToolStripMenuItem26.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem26.Text = "Actualizar registro"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(284, 6)
        '
        'BoorarToolStripMenuItem1
        '
        Me.BoorarToolStripMenuItem1.Image = CType(resources.GetObject("BoorarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BoorarToolStripMenuItem1.Name = "BoorarToolStripMenuItem1"
        Me.BoorarToolStripMenuItem1.Size = New System.Drawing.Size(287, 22)
        Me.BoorarToolStripMenuItem1.Text = "Mostrar  image"
        '
        'CambiarColor23
        '
        Me.CambiarColor23.Image = CType(resources.GetObject("CambiarColor23.Image"), System.Drawing.Image)
        Me.CambiarColor23.Name = "CambiarColor23"
        Me.CambiarColor23.Size = New System.Drawing.Size(287, 22)
        Me.CambiarColor23.Text = "Ver image en el visor"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem16.Text = "Copiar todo   (portapapeles) "
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem15.Text = "Copiar celda  (portapapeles)  "
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(287, 22)
        Me.ToolStripMenuItem14.Text = "Copiar filas seleccionadas  (portapapeles) "
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(284, 6)
        '
        'BorrarToolStripMenuItem1
        '
        Me.BorrarToolStripMenuItem1.Image = CType(resources.GetObject("BorrarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BorrarToolStripMenuItem1.Name = "BorrarToolStripMenuItem1"
        Me.BorrarToolStripMenuItem1.Size = New System.Drawing.Size(287, 22)
        Me.BorrarToolStripMenuItem1.Text = "Impresora"
        '
        'BorrarLosTresColoresToolStripMenuItem
        '
        Me.BorrarLosTresColoresToolStripMenuItem.Image = CType(resources.GetObject("BorrarLosTresColoresToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BorrarLosTresColoresToolStripMenuItem.Name = "BorrarLosTresColoresToolStripMenuItem"
        Me.BorrarLosTresColoresToolStripMenuItem.Size = New System.Drawing.Size(287, 22)
        Me.BorrarLosTresColoresToolStripMenuItem.Text = "Imprimir"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(284, 6)
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Image = CType(resources.GetObject("SalirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(287, 22)
        Me.SalirToolStripMenuItem.Text = "Salir ...."
        '
        'SalirToolStripMenuItem1
        '
        Me.SalirToolStripMenuItem1.Image = CType(resources.GetObject("SalirToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SalirToolStripMenuItem1.Name = "SalirToolStripMenuItem1"
        Me.SalirToolStripMenuItem1.Size = New System.Drawing.Size(240, 22)
        Me.SalirToolStripMenuItem1.Text = "Salir"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.BorracoanillaToolStripMenuItem, Me.ImagenToolStripMenuItem, Me.Buscarsdi, Me.ToolStripButton11, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton14, Me.ToolStripMenuItem11, Me.ToolStripTextBox13, Me.ToolStripMenuItem10, Me.ToolStripTextBox12})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 39)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(916, 27)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "Indeter."
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActualizarToolStripMenuItem2, Me.ImprimirTodoElRegistroDAvesToolStripMenuItem, Me.ImrimToolStripMenuItem, Me.ToolStripSeparator14, Me.SalirToolStripMenuItem1})
        Me.ArchivoToolStripMenuItem.Image = CType(resources.GetObject("ArchivoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(71, 23)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'ActualizarToolStripMenuItem2
        '
        Me.ActualizarToolStripMenuItem2.Image = CType(resources.GetObject("ActualizarToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ActualizarToolStripMenuItem2.Name = "ActualizarToolStripMenuItem2"
        Me.ActualizarToolStripMenuItem2.Size = New System.Drawing.Size(240, 22)
        Me.ActualizarToolStripMenuItem2.Text = "Impresora"
        '
        'ImprimirTodoElRegistroDAvesToolStripMenuItem
        '
        Me.ImprimirTodoElRegistroDAvesToolStripMenuItem.Image = CType(resources.GetObject("ImprimirTodoElRegistroDAvesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimirTodoElRegistroDAvesToolStripMenuItem.Name = "ImprimirTodoElRegistroDAvesToolStripMenuItem"
        Me.ImprimirTodoElRegistroDAvesToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ImprimirTodoElRegistroDAvesToolStripMenuItem.Text = "Imprimir todo el registro de aves"
        '
        'ImrimToolStripMenuItem
        '
        Me.ImrimToolStripMenuItem.Image = CType(resources.GetObject("ImrimToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImrimToolStripMenuItem.Name = "ImrimToolStripMenuItem"
        Me.ImrimToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ImrimToolStripMenuItem.Text = "Imprimir seleccionado"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(237, 6)
        '
        'BorracoanillaToolStripMenuItem
        '
        Me.BorracoanillaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator7, Me.VerMachosxdf, Me.VerHembrasfsdf, Me.VerIndetermxdf, Me.ToolStripMenuItem1, Me.ToolStripSeparator8, Me.VerTodfxdf, Me.Actualxdf})
        Me.BorracoanillaToolStripMenuItem.Image = CType(resources.GetObject("BorracoanillaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BorracoanillaToolStripMenuItem.Name = "BorracoanillaToolStripMenuItem"
        Me.BorracoanillaToolStripMenuItem.Size = New System.Drawing.Size(75, 23)
        Me.BorracoanillaToolStripMenuItem.Text = "Registro"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(199, 6)
        '
        'VerMachosxdf
        '
        Me.VerMachosxdf.Image = CType(resources.GetObject("VerMachosxdf.Image"), System.Drawing.Image)
        Me.VerMachosxdf.Name = "VerMachosxdf"
        Me.VerMachosxdf.Size = New System.Drawing.Size(202, 22)
        Me.VerMachosxdf.Text = "Machos"
        '
        'VerHembrasfsdf
        '
        Me.VerHembrasfsdf.Image = CType(resources.GetObject("VerHembrasfsdf.Image"), System.Drawing.Image)
        Me.VerHembrasfsdf.Name = "VerHembrasfsdf"
        Me.VerHembrasfsdf.Size = New System.Drawing.Size(202, 22)
        Me.VerHembrasfsdf.Text = "Hembras"
        '
        'VerIndetermxdf
        '
        Me.VerIndetermxdf.Image = CType(resources.GetObject("VerIndetermxdf.Image"), System.Drawing.Image)
        Me.VerIndetermxdf.Name = "VerIndetermxdf"
        Me.VerIndetermxdf.Size = New System.Drawing.Size(202, 22)
        Me.VerIndetermxdf.Text = "Muertos"
        Me.VerIndetermxdf.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.ToolStripMenuItem1.Text = "Seleccionados"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(56, 20)
        Me.ToolStripButton11.Text = "Todos"
        Me.ToolStripButton11.ToolTipText = "Ver todas las aves"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton8.ForeColor = System.Drawing.Color.Green
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(38, 20)
        Me.ToolStripButton8.Text = "M"
        Me.ToolStripButton8.ToolTipText = "Machos"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton9.ForeColor = System.Drawing.Color.Peru
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 20)
        Me.ToolStripButton9.Text = "H"
        Me.ToolStripButton9.ToolTipText = "Hembras"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton10.ForeColor = System.Drawing.Color.MediumOrchid
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Margin = New System.Windows.Forms.Padding(5, 1, 0, 2)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(35, 20)
        Me.ToolStripButton10.Text = "X"
        Me.ToolStripButton10.ToolTipText = "Muertos"
        Me.ToolStripButton10.Visible = False
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton14.ForeColor = System.Drawing.Color.MediumOrchid
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Margin = New System.Windows.Forms.Padding(5, 1, 0, 2)
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton14.ToolTipText = "Seleccionados "
        '
        'FechaNacimientoTextBox
        '
        Me.FechaNacimientoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FechaNacimiento", True))
        Me.FechaNacimientoTextBox.Location = New System.Drawing.Point(494, 227)
        Me.FechaNacimientoTextBox.Name = "FechaNacimientoTextBox"
        Me.FechaNacimientoTextBox.Size = New System.Drawing.Size(37, 20)
        Me.FechaNacimientoTextBox.TabIndex = 23
        '
        'PajarosDataGridView
        '
        Me.PajarosDataGridView.AllowUserToAddRows = False
        Me.PajarosDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PajarosDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.PajarosDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PajarosDataGridView.AutoGenerateColumns = False
        Me.PajarosDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PajarosDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PajarosDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.PajarosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PajarosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn1, Me.FechaNacimiento})
        Me.PajarosDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PajarosDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PajarosDataGridView.DataSource = Me.PajarosBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PajarosDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.PajarosDataGridView.Location = New System.Drawing.Point(6, 66)
        Me.PajarosDataGridView.Name = "PajarosDataGridView"
        Me.PajarosDataGridView.RowHeadersWidth = 27
        Me.PajarosDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PajarosDataGridView.Size = New System.Drawing.Size(905, 591)
        Me.PajarosDataGridView.TabIndex = 24
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Criador"
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "Afijo-criador"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.ToolTipText = "Afijo-criador"
        Me.DataGridViewTextBoxColumn2.Width = 182
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Jaula"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Maroon
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.HeaderText = "Jaula"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.ToolTipText = "Jaula o conejera"
        Me.DataGridViewTextBoxColumn3.Width = 38
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Pajaro"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn4.HeaderText = "Conejo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Ejemplar"
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Anilla"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn5.HeaderText = "MicroChip"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Datos de MicroChip "
        Me.DataGridViewTextBoxColumn5.Width = 68
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Año"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Navy
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn6.HeaderText = "Tatoo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 37
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Sexo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Green
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn7.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 34
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Variedad"
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn8.HeaderText = "Raza"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.ToolTipText = "Raza del conejo"
        Me.DataGridViewTextBoxColumn8.Width = 182
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Estado"
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Olive
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn9.HeaderText = "Estado"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 90
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PrecioCompra"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn10.HeaderText = "Costo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Padres"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn13.HeaderText = "Padres"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Marcar1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Estado"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'FechaNacimiento
        '
        Me.FechaNacimiento.DataPropertyName = "FechaNacimiento"
        Me.FechaNacimiento.HeaderText = "FechaNacimiento"
        Me.FechaNacimiento.Name = "FechaNacimiento"
        Me.FechaNacimiento.ReadOnly = True
        Me.FechaNacimiento.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 500
        '
        'IDpajarosTextBox
        '
        Me.IDpajarosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "IDpajaros", True))
        Me.IDpajarosTextBox.Location = New System.Drawing.Point(494, 266)
        Me.IDpajarosTextBox.Name = "IDpajarosTextBox"
        Me.IDpajarosTextBox.Size = New System.Drawing.Size(37, 20)
        Me.IDpajarosTextBox.TabIndex = 25
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(656, 170)
        Me.TextBox1.MaxLength = 200
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(75, 20)
        Me.TextBox1.TabIndex = 26
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(656, 203)
        Me.TextBox2.MaxLength = 200
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(75, 20)
        Me.TextBox2.TabIndex = 27
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(655, 239)
        Me.TextBox3.MaxLength = 200
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(76, 20)
        Me.TextBox3.TabIndex = 28
        Me.TextBox3.Visible = False
        '
        'Ampliar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 684)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.DPajarosBindingNavigator)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PajarosDataGridView)
        Me.Controls.Add(Me.FechaNacimientoTextBox)
        Me.Controls.Add(Me.IDpajarosTextBox)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Ampliar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registro de conejos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PajarosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PajarosBindingSource.Sort = "IDpajaros"
        CType(Me.DPajarosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DPajarosBindingNavigator.ResumeLayout(False)
        Me.DPajarosBindingNavigator.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Imagen.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PajarosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
