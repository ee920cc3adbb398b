<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogoParejas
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogoParejas))
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet
        Me.TemporadaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemporadaTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.temporadaTableAdapter
        Me.TableAdapterManager = New CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager
        Me.ParejasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.ParejasTableAdapter
        Me.ParejasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParejasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ParejaTool = New System.Windows.Forms.ToolStripMenuItem
        Me.JaulaTool = New System.Windows.Forms.ToolStripMenuItem
        Me.NombreTool = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ParejasDataGridView = New System.Windows.Forms.DataGridView
        Me.numeropareja = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.N_padre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.otrodatopadre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnillaPadre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Padre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotaPadre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AñoPadre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.N_madre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.otrodatomadre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnillaMadre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Madre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotaMadre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AñoMadre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Tratamiento2TextBox = New System.Windows.Forms.TextBox
        Me.Tratamiento3TextBox = New System.Windows.Forms.TextBox
        Me.Tratamiento1TextBox = New System.Windows.Forms.TextBox
        Me._1nuevoPar200TextBox = New System.Windows.Forms.TextBox
        Me._2nuevoPar200TextBox = New System.Windows.Forms.TextBox
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemporadaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParejasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParejasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ParejasBindingNavigator.SuspendLayout()
        CType(Me.ParejasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AviCDatosDataSet
        '
        Me.AviCDatosDataSet.DataSetName = "AviCDatosDataSet"
        Me.AviCDatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TemporadaBindingSource
        '
        Me.TemporadaBindingSource.DataMember = "temporada"
        Me.TemporadaBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'TemporadaTableAdapter
        '
        Me.TemporadaTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.PajarosTableAdapter = Nothing
        Me.TableAdapterManager.ParejasTableAdapter = Me.ParejasTableAdapter
        Me.TableAdapterManager.PuestasTableAdapter = Nothing
        Me.TableAdapterManager.SbcategoriaTableAdapter = Nothing
        Me.TableAdapterManager.temporadaTableAdapter = Me.TemporadaTableAdapter
        Me.TableAdapterManager.TratamientosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VariedadesTableAdapter = Nothing
        Me.TableAdapterManager.VentasTableAdapter = Nothing
        '
        'ParejasTableAdapter
        '
        Me.ParejasTableAdapter.ClearBeforeFill = True
        '
        'ParejasBindingSource
        '
        Me.ParejasBindingSource.DataSource = Me.TemporadaBindingSource
        Me.ParejasBindingSource.DataMember = "temporada_Parejas"
        '
        'ParejasBindingNavigator
        '
        Me.ParejasBindingNavigator.AddNewItem = Nothing
        Me.ParejasBindingNavigator.BindingSource = Me.ParejasBindingSource
        Me.ParejasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ParejasBindingNavigator.DeleteItem = Nothing
        Me.ParejasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripButton6})
        Me.ParejasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ParejasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ParejasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ParejasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ParejasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ParejasBindingNavigator.Name = "ParejasBindingNavigator"
        Me.ParejasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ParejasBindingNavigator.Size = New System.Drawing.Size(399, 25)
        Me.ParejasBindingNavigator.TabIndex = 2
        Me.ParejasBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.Color.Green
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParejaTool, Me.JaulaTool, Me.NombreTool})
        Me.ToolStripLabel1.Image = CType(resources.GetObject("ToolStripLabel1.Image"), System.Drawing.Image)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripLabel1.Text = "Buscar"
        '
        'ParejaTool
        '
        Me.ParejaTool.Checked = True
        Me.ParejaTool.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ParejaTool.Name = "ParejaTool"
        Me.ParejaTool.Size = New System.Drawing.Size(138, 22)
        Me.ParejaTool.Text = "Pareja"
        '
        'JaulaTool
        '
        Me.JaulaTool.Name = "JaulaTool"
        Me.JaulaTool.Size = New System.Drawing.Size(138, 22)
        Me.JaulaTool.Text = "Jaula"
        '
        'NombreTool
        '
        Me.NombreTool.Name = "NombreTool"
        Me.NombreTool.Size = New System.Drawing.Size(138, 22)
        Me.NombreTool.Text = "Nº\Nombre"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 25)
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ToolStripButton6.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "Actualizar"
        '
        'ParejasDataGridView
        '
        Me.ParejasDataGridView.AllowUserToAddRows = False
        Me.ParejasDataGridView.AllowUserToOrderColumns = True
        Me.ParejasDataGridView.AutoGenerateColumns = False
        Me.ParejasDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ParejasDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ParejasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.ParejasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ParejasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numeropareja, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn2, Me.N_padre, Me.otrodatopadre, Me.AnillaPadre, Me.Padre, Me.NotaPadre, Me.AñoPadre, Me.N_madre, Me.otrodatomadre, Me.AnillaMadre, Me.Madre, Me.NotaMadre, Me.AñoMadre})
        Me.ParejasDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ParejasDataGridView.DataSource = Me.ParejasBindingSource
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ParejasDataGridView.DefaultCellStyle = DataGridViewCellStyle28
        Me.ParejasDataGridView.Location = New System.Drawing.Point(4, 117)
        Me.ParejasDataGridView.Name = "ParejasDataGridView"
        Me.ParejasDataGridView.RowHeadersWidth = 27
        Me.ParejasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParejasDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ParejasDataGridView.Size = New System.Drawing.Size(390, 209)
        Me.ParejasDataGridView.TabIndex = 108
        '
        'numeropareja
        '
        Me.numeropareja.DataPropertyName = "numeropareja"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.White
        Me.numeropareja.DefaultCellStyle = DataGridViewCellStyle23
        Me.numeropareja.HeaderText = "ID"
        Me.numeropareja.Name = "numeropareja"
        Me.numeropareja.ToolTipText = "Numero automático de parejas"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Jaula"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn4.HeaderText = "Jaula"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Jaula de la pareja"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Pareja"
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nº/Nombre"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Un número o nombre si se desea para identificar la pareja"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "FechaEmparjamiento"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn12.HeaderText = "F.Empare"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.ToolTipText = "Fecha de emparejamiento"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "marcar1"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Estado"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ToolTipText = "Opcional, eje: marcar  si esta con pichones u otro dato "
        '
        'N_padre
        '
        Me.N_padre.DataPropertyName = "N_padre"
        Me.N_padre.HeaderText = "N_padre"
        Me.N_padre.Name = "N_padre"
        Me.N_padre.Visible = False
        '
        'otrodatopadre
        '
        Me.otrodatopadre.DataPropertyName = "otrodatopadre"
        Me.otrodatopadre.HeaderText = "otrodatopadre"
        Me.otrodatopadre.Name = "otrodatopadre"
        Me.otrodatopadre.Visible = False
        '
        'AnillaPadre
        '
        Me.AnillaPadre.DataPropertyName = "AnillaPadre"
        Me.AnillaPadre.HeaderText = "AnillaPadre"
        Me.AnillaPadre.Name = "AnillaPadre"
        Me.AnillaPadre.Visible = False
        '
        'Padre
        '
        Me.Padre.DataPropertyName = "Padre"
        Me.Padre.HeaderText = "Padre"
        Me.Padre.Name = "Padre"
        Me.Padre.Visible = False
        '
        'NotaPadre
        '
        Me.NotaPadre.DataPropertyName = "NotaPadre"
        Me.NotaPadre.HeaderText = "NotaPadre"
        Me.NotaPadre.Name = "NotaPadre"
        Me.NotaPadre.Visible = False
        '
        'AñoPadre
        '
        Me.AñoPadre.DataPropertyName = "AñoPadre"
        Me.AñoPadre.HeaderText = "AñoPadre"
        Me.AñoPadre.Name = "AñoPadre"
        Me.AñoPadre.Visible = False
        '
        'N_madre
        '
        Me.N_madre.DataPropertyName = "N_madre"
        Me.N_madre.HeaderText = "N_madre"
        Me.N_madre.Name = "N_madre"
        Me.N_madre.Visible = False
        '
        'otrodatomadre
        '
        Me.otrodatomadre.DataPropertyName = "otrodatomadre"
        Me.otrodatomadre.HeaderText = "otrodatomadre"
        Me.otrodatomadre.Name = "otrodatomadre"
        Me.otrodatomadre.Visible = False
        '
        'AnillaMadre
        '
        Me.AnillaMadre.DataPropertyName = "AnillaMadre"
        Me.AnillaMadre.HeaderText = "AnillaMadre"
        Me.AnillaMadre.Name = "AnillaMadre"
        Me.AnillaMadre.Visible = False
        '
        'Madre
        '
        Me.Madre.DataPropertyName = "Madre"
        Me.Madre.HeaderText = "Madre"
        Me.Madre.Name = "Madre"
        Me.Madre.Visible = False
        '
        'NotaMadre
        '
        Me.NotaMadre.DataPropertyName = "NotaMadre"
        Me.NotaMadre.HeaderText = "NotaMadre"
        Me.NotaMadre.Name = "NotaMadre"
        Me.NotaMadre.Visible = False
        '
        'AñoMadre
        '
        Me.AñoMadre.DataPropertyName = "AñoMadre"
        Me.AñoMadre.HeaderText = "AñoMadre"
        Me.AñoMadre.Name = "AñoMadre"
        Me.AñoMadre.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DataSource = Me.TemporadaBindingSource
        Me.ComboBox1.DisplayMember = "año"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(8, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(116, 21)
        Me.ComboBox1.TabIndex = 140
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(184, 195)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(24, 20)
        Me.TextBox1.TabIndex = 141
        Me.TextBox1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(131, 43)
        Me.GroupBox1.TabIndex = 142
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Temporada "
        Me.GroupBox1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(307, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 65)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 143
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(214, 46)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(87, 65)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 144
        Me.PictureBox2.TabStop = False
        '
        'Button40
        '
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.Image = CType(resources.GetObject("Button40.Image"), System.Drawing.Image)
        Me.Button40.Location = New System.Drawing.Point(171, 87)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(37, 24)
        Me.Button40.TabIndex = 145
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(12, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 28)
        Me.Button1.TabIndex = 146
        Me.Button1.Text = "Aplicar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 329)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(399, 22)
        Me.StatusStrip1.TabIndex = 148
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(95, 17)
        Me.ToolStripStatusLabel1.Text = "<<<<>>>>"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(155, 205)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(23, 20)
        Me.TextBox3.TabIndex = 149
        Me.TextBox3.Text = "0"
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox11.Enabled = False
        Me.CheckBox11.Location = New System.Drawing.Point(214, 28)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(167, 17)
        Me.CheckBox11.TabIndex = 150
        Me.CheckBox11.Text = "Insertar imagenes de la pareja"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Tratamiento2TextBox
        '
        Me.Tratamiento2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "tratamiento2", True))
        Me.Tratamiento2TextBox.Location = New System.Drawing.Point(494, 131)
        Me.Tratamiento2TextBox.Multiline = True
        Me.Tratamiento2TextBox.Name = "Tratamiento2TextBox"
        Me.Tratamiento2TextBox.Size = New System.Drawing.Size(137, 47)
        Me.Tratamiento2TextBox.TabIndex = 151
        Me.Tratamiento2TextBox.WordWrap = False
        '
        'Tratamiento3TextBox
        '
        Me.Tratamiento3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "tratamiento3", True))
        Me.Tratamiento3TextBox.Location = New System.Drawing.Point(494, 184)
        Me.Tratamiento3TextBox.Multiline = True
        Me.Tratamiento3TextBox.Name = "Tratamiento3TextBox"
        Me.Tratamiento3TextBox.Size = New System.Drawing.Size(137, 41)
        Me.Tratamiento3TextBox.TabIndex = 152
        Me.Tratamiento3TextBox.WordWrap = False
        '
        'Tratamiento1TextBox
        '
        Me.Tratamiento1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "tratamiento1", True))
        Me.Tratamiento1TextBox.Location = New System.Drawing.Point(41, 197)
        Me.Tratamiento1TextBox.Multiline = True
        Me.Tratamiento1TextBox.Name = "Tratamiento1TextBox"
        Me.Tratamiento1TextBox.Size = New System.Drawing.Size(168, 46)
        Me.Tratamiento1TextBox.TabIndex = 153
        Me.Tratamiento1TextBox.WordWrap = False
        '
        '_1nuevoPar200TextBox
        '
        Me._1nuevoPar200TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "1nuevoPar200", True))
        Me._1nuevoPar200TextBox.Location = New System.Drawing.Point(494, 65)
        Me._1nuevoPar200TextBox.Name = "_1nuevoPar200TextBox"
        Me._1nuevoPar200TextBox.Size = New System.Drawing.Size(100, 20)
        Me._1nuevoPar200TextBox.TabIndex = 154
        '
        '_2nuevoPar200TextBox
        '
        Me._2nuevoPar200TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "2nuevoPar200", True))
        Me._2nuevoPar200TextBox.Location = New System.Drawing.Point(494, 91)
        Me._2nuevoPar200TextBox.Name = "_2nuevoPar200TextBox"
        Me._2nuevoPar200TextBox.Size = New System.Drawing.Size(100, 20)
        Me._2nuevoPar200TextBox.TabIndex = 155
        '
        'DialogoParejas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(399, 351)
        Me.Controls.Add(Me._2nuevoPar200TextBox)
        Me.Controls.Add(Me._1nuevoPar200TextBox)
        Me.Controls.Add(Me.Tratamiento3TextBox)
        Me.Controls.Add(Me.Tratamiento2TextBox)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ParejasDataGridView)
        Me.Controls.Add(Me.ParejasBindingNavigator)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Tratamiento1TextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogoParejas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parejas registradas en el criadero"
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemporadaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParejasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParejasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ParejasBindingNavigator.ResumeLayout(False)
        Me.ParejasBindingNavigator.PerformLayout()
        CType(Me.ParejasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AviCDatosDataSet As CuniCriav1.AviCDatosDataSet
    Friend WithEvents TemporadaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TemporadaTableAdapter As CuniCriav1.AviCDatosDataSetTableAdapters.temporadaTableAdapter
    Friend WithEvents TableAdapterManager As CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ParejasTableAdapter As CuniCriav1.AviCDatosDataSetTableAdapters.ParejasTableAdapter
    Friend WithEvents ParejasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ParejasBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ParejasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Tratamiento2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tratamiento3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tratamiento1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents numeropareja As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents N_padre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents otrodatopadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnillaPadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Padre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotaPadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AñoPadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents N_madre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents otrodatomadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnillaMadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Madre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotaMadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AñoMadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ParejaTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JaulaTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NombreTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _1nuevoPar200TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _2nuevoPar200TextBox As System.Windows.Forms.TextBox
End Class
