Imports Microsoft.VisualBasic.PowerPacks
Partial Class gastos
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim F_NacimientoLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Nuevo300Label As System.Windows.Forms.Label
        Dim PadresLabel1 As System.Windows.Forms.Label
        Dim SexoLabel1 As System.Windows.Forms.Label
        Dim VariedadLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gastos))
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.GastosDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDgastos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.copiarypegar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopiarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopiarFilaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarFilaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Catergoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubCategoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Actuam = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminnuIte = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeshacerItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Imptem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalirTMenem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Guardartripm = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AxMonthView1 = New AxMSComCtl2.AxMonthView()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.voRegistro = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.TotalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SexoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClientesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ClientesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripTextBox()
        Me.AñoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.SexoToolStripMenuItemasd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1asd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4asd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3asd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClientesToolStripMenuItem1asd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1asd = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox2asd = New System.Windows.Forms.ToolStripTextBox()
        Me.VariedadToolStripMenuItemasd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox3asd = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.AñoToolStripMenuItemasd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox5asd = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ActualizarToolStripMenuItem1asd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.GastosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.Impremx = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.VistaPreliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ImpriItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpItemcol = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tituloem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ImprimirColumnasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeleItemz = New System.Windows.Forms.ToolStripMenuItem()
        Me.IDuItema = New System.Windows.Forms.ToolStripMenuItem()
        Me.Criadms = New System.Windows.Forms.ToolStripMenuItem()
        Me.Fechsemd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientduItemf = New System.Windows.Forms.ToolStripMenuItem()
        Me.Varfem1g = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnillgenuItemh = New System.Windows.Forms.ToolStripMenuItem()
        Me.Añohm1j = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.GastosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2axs = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Impremx2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpriItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpItemcol2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox2xs = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeleItemz2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IDuItema2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Criadms2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Fechsemd2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientduItemf2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Varfem1g2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnillgenuItemh2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Añohm1j2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SexjuItemk2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Imporkeml2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CriadorTextBox = New System.Windows.Forms.TextBox()
        Me.VentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.NotaTextBox = New System.Windows.Forms.TextBox()
        Me.SexoTextBox = New System.Windows.Forms.TextBox()
        Me.Sexo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PadresTextBox = New System.Windows.Forms.TextBox()
        Me.FotoTextBox = New System.Windows.Forms.TextBox()
        Me.VariedadTextBox = New System.Windows.Forms.TextBox()
        Me.CriadorpropitarioTextBox = New System.Windows.Forms.TextBox()
        Me.NombreTextBox = New System.Windows.Forms.TextBox()
        Me.FechanacimientoTextBox = New System.Windows.Forms.TextBox()
        Me.EdadTextBox = New System.Windows.Forms.TextBox()
        Me.edaddelconejo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CalcularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AñoTextBox = New System.Windows.Forms.TextBox()
        Me.AnillaTextBox = New System.Windows.Forms.TextBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AxMonthView2 = New AxMSComCtl2.AxMonthView()
        Me.VentasDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDventas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModoPantallaC = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoVol = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.VacioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CerrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.accesofechas = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MiFechaGuardadaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TodasLasF = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoqueTo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MesPasadoT = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ultimos3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ultimos6Mese = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ultimos9Mese = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.UnaSema = New System.Windows.Forms.ToolStripMenuItem()
        Me.DosSemanasA = New System.Windows.Forms.ToolStripMenuItem()
        Me.TresSemanasAn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoQueVaDeA = New System.Windows.Forms.ToolStripMenuItem()
        Me.AñoPasadoToo = New System.Windows.Forms.ToolStripMenuItem()
        Me.DosAñosAnteri = New System.Windows.Forms.ToolStripMenuItem()
        Me.TresAñosA = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuatroAñosA = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SexjuItemk = New System.Windows.Forms.ToolStripMenuItem()
        Me.Imporkeml = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableAdapterManager = New CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager()
        Me.GastosTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.GastosTableAdapter()
        Me.VentasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.VentasTableAdapter()
        SexoLabel1 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Nuevo300Label = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        F_NacimientoLabel = New System.Windows.Forms.Label()
        PadresLabel1 = New System.Windows.Forms.Label()
        VariedadLabel = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.copiarypegar.SuspendLayout()
        CType(Me.GastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.GastosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GastosBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.VentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sexo.SuspendLayout()
        Me.edaddelconejo.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.AxMonthView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VentasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.accesofechas.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SexoLabel1
        '
        SexoLabel1.AutoSize = True
        SexoLabel1.Location = New System.Drawing.Point(581, 9)
        SexoLabel1.Name = "SexoLabel1"
        SexoLabel1.Size = New System.Drawing.Size(31, 13)
        SexoLabel1.TabIndex = 155
        SexoLabel1.Text = "Sexo"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(310, 104)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(44, 13)
        Label9.TabIndex = 161
        Label9.Text = "Observ."
        '
        'Nuevo300Label
        '
        Nuevo300Label.AutoSize = True
        Nuevo300Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Nuevo300Label.Cursor = System.Windows.Forms.Cursors.Hand
        Nuevo300Label.ForeColor = System.Drawing.Color.Olive
        Nuevo300Label.Location = New System.Drawing.Point(309, 31)
        Nuevo300Label.Name = "Nuevo300Label"
        Nuevo300Label.Size = New System.Drawing.Size(52, 15)
        Nuevo300Label.TabIndex = 163
        Nuevo300Label.Text = "Genotipo"
        AddHandler Nuevo300Label.Click, AddressOf Me.Nuevo300Label_Click
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(9, 31)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(35, 13)
        Label11.TabIndex = 160
        Label11.Text = "Tatoo"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(9, 8)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(57, 13)
        Label12.TabIndex = 159
        Label12.Text = "MicroChip "
        '
        'F_NacimientoLabel
        '
        F_NacimientoLabel.AutoSize = True
        F_NacimientoLabel.Location = New System.Drawing.Point(192, 54)
        F_NacimientoLabel.Name = "F_NacimientoLabel"
        F_NacimientoLabel.Size = New System.Drawing.Size(30, 13)
        F_NacimientoLabel.TabIndex = 158
        F_NacimientoLabel.Text = "F. N."
        AddHandler F_NacimientoLabel.Click, AddressOf Me.F_NacimientoLabel_Click
        '
        'PadresLabel1
        '
        PadresLabel1.AutoSize = True
        PadresLabel1.Location = New System.Drawing.Point(310, 54)
        PadresLabel1.Name = "PadresLabel1"
        PadresLabel1.Size = New System.Drawing.Size(40, 13)
        PadresLabel1.TabIndex = 157
        PadresLabel1.Text = "Padres"
        '
        'VariedadLabel
        '
        VariedadLabel.AutoSize = True
        VariedadLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        VariedadLabel.Cursor = System.Windows.Forms.Cursors.Hand
        VariedadLabel.ForeColor = System.Drawing.Color.Olive
        VariedadLabel.Location = New System.Drawing.Point(310, 8)
        VariedadLabel.Name = "VariedadLabel"
        VariedadLabel.Size = New System.Drawing.Size(34, 15)
        VariedadLabel.TabIndex = 156
        VariedadLabel.Text = "Raza"
        AddHandler VariedadLabel.Click, AddressOf Me.VariedadLabel_Click
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(9, 54)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(32, 13)
        Label13.TabIndex = 152
        Label13.Text = "Edad"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(9, 77)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(80, 13)
        Label14.TabIndex = 153
        Label14.Text = "Nombre Conejo"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(9, 100)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(62, 13)
        Label18.TabIndex = 171
        Label18.Text = "Afijo-criador"
        '
        'AviCDatosDataSet
        '
        Me.AviCDatosDataSet.DataSetName = "AviCDatosDataSet"
        Me.AviCDatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(197, 6)
        '
        'GastosDataGridView
        '
        Me.GastosDataGridView.AllowUserToAddRows = False
        Me.GastosDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GastosDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GastosDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GastosDataGridView.AutoGenerateColumns = False
        Me.GastosDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GastosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GastosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDgastos, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Catergoria, Me.SubCategoria, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn6})
        Me.GastosDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GastosDataGridView.DataSource = Me.GastosBindingSource
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GastosDataGridView.DefaultCellStyle = DataGridViewCellStyle31
        Me.GastosDataGridView.Location = New System.Drawing.Point(3, 2)
        Me.GastosDataGridView.Name = "GastosDataGridView"
        Me.GastosDataGridView.RowHeadersWidth = 25
        Me.GastosDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GastosDataGridView.Size = New System.Drawing.Size(880, 442)
        Me.GastosDataGridView.TabIndex = 98
        '
        'IDgastos
        '
        Me.IDgastos.DataPropertyName = "IDgastos"
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Maroon
        Me.IDgastos.DefaultCellStyle = DataGridViewCellStyle32
        Me.IDgastos.HeaderText = "ID"
        Me.IDgastos.Name = "IDgastos"
        Me.IDgastos.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Fecha"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Navy
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn2.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'copiarypegar
        '
        Me.copiarypegar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopiarToolStripMenuItem1, Me.PegarToolStripMenuItem1, Me.ToolStripSeparator14, Me.CopiarFilaToolStripMenuItem, Me.PegarFilaToolStripMenuItem})
        Me.copiarypegar.Name = "copiarypegar"
        Me.copiarypegar.Size = New System.Drawing.Size(160, 98)
        '
        'CopiarToolStripMenuItem1
        '
        Me.CopiarToolStripMenuItem1.Image = CType(resources.GetObject("CopiarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CopiarToolStripMenuItem1.Name = "CopiarToolStripMenuItem1"
        Me.CopiarToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.CopiarToolStripMenuItem1.Text = "Copiar etiqueta"
        '
        'PegarToolStripMenuItem1
        '
        Me.PegarToolStripMenuItem1.Enabled = False
        Me.PegarToolStripMenuItem1.Image = CType(resources.GetObject("PegarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PegarToolStripMenuItem1.Name = "PegarToolStripMenuItem1"
        Me.PegarToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.PegarToolStripMenuItem1.Text = "Pegar etiqueta"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(156, 6)
        '
        'CopiarFilaToolStripMenuItem
        '
        Me.CopiarFilaToolStripMenuItem.Image = CType(resources.GetObject("CopiarFilaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopiarFilaToolStripMenuItem.Name = "CopiarFilaToolStripMenuItem"
        Me.CopiarFilaToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CopiarFilaToolStripMenuItem.Text = "Copiar fila"
        '
        'PegarFilaToolStripMenuItem
        '
        Me.PegarFilaToolStripMenuItem.Enabled = False
        Me.PegarFilaToolStripMenuItem.Image = CType(resources.GetObject("PegarFilaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PegarFilaToolStripMenuItem.Name = "PegarFilaToolStripMenuItem"
        Me.PegarFilaToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PegarFilaToolStripMenuItem.Text = "Pegar fila"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cantidad"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cantidad"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Catergoria
        '
        Me.Catergoria.ContextMenuStrip = Me.copiarypegar
        Me.Catergoria.DataPropertyName = "Catergoria"
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Green
        Me.Catergoria.DefaultCellStyle = DataGridViewCellStyle41
        Me.Catergoria.HeaderText = "Catergoría"
        Me.Catergoria.Name = "Catergoria"
        '
        'SubCategoria
        '
        Me.SubCategoria.ContextMenuStrip = Me.copiarypegar
        Me.SubCategoria.DataPropertyName = "SubCategoria"
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Green
        Me.SubCategoria.DefaultCellStyle = DataGridViewCellStyle3
        Me.SubCategoria.HeaderText = "SubCategoría"
        Me.SubCategoria.Name = "SubCategoria"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Importe"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn7.HeaderText = "Importe"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Nota"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Nota"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'GastosBindingSource
        '
        Me.GastosBindingSource.DataMember = "Gastos"
        Me.GastosBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'Actuam
        '
        Me.Actuam.Image = CType(resources.GetObject("Actuam.Image"), System.Drawing.Image)
        Me.Actuam.Name = "Actuam"
        Me.Actuam.Size = New System.Drawing.Size(200, 22)
        Me.Actuam.Text = "Actualizar"
        '
        'EliminnuIte
        '
        Me.EliminnuIte.Image = CType(resources.GetObject("EliminnuIte.Image"), System.Drawing.Image)
        Me.EliminnuIte.Name = "EliminnuIte"
        Me.EliminnuIte.Size = New System.Drawing.Size(200, 22)
        Me.EliminnuIte.Text = "Eliminar "
        '
        'DeshacerItem
        '
        Me.DeshacerItem.Image = CType(resources.GetObject("DeshacerItem.Image"), System.Drawing.Image)
        Me.DeshacerItem.Name = "DeshacerItem"
        Me.DeshacerItem.Size = New System.Drawing.Size(200, 22)
        Me.DeshacerItem.Text = "Deshacer cambios"
        '
        'Imptem
        '
        Me.Imptem.Image = CType(resources.GetObject("Imptem.Image"), System.Drawing.Image)
        Me.Imptem.Name = "Imptem"
        Me.Imptem.Size = New System.Drawing.Size(200, 22)
        Me.Imptem.Text = "Imprimir"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(197, 6)
        '
        'SalirTMenem
        '
        Me.SalirTMenem.Image = CType(resources.GetObject("SalirTMenem.Image"), System.Drawing.Image)
        Me.SalirTMenem.Name = "SalirTMenem"
        Me.SalirTMenem.Size = New System.Drawing.Size(200, 22)
        Me.SalirTMenem.Text = "Salir "
        '
        'Guardartripm
        '
        Me.Guardartripm.Image = CType(resources.GetObject("Guardartripm.Image"), System.Drawing.Image)
        Me.Guardartripm.Name = "Guardartripm"
        Me.Guardartripm.Size = New System.Drawing.Size(200, 22)
        Me.Guardartripm.Text = "Guardar datos"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem4.Text = "Calculadora"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(81, 17)
        Me.ToolStripStatusLabel4.Text = "Importe total:"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(197, 6)
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.Margin = New System.Windows.Forms.Padding(30, 3, 0, 2)
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(113, 17)
        Me.ToolStripStatusLabel6.Text = "Total seleccionado:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.AxMonthView1)
        Me.Panel1.Location = New System.Drawing.Point(222, 62)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 161)
        Me.Panel1.TabIndex = 100
        Me.Panel1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Navy
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(147, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 16)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "C"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxMonthView1
        '
        Me.AxMonthView1.Location = New System.Drawing.Point(4, 3)
        Me.AxMonthView1.Name = "AxMonthView1"
        Me.AxMonthView1.OcxState = CType(resources.GetObject("AxMonthView1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView1.Size = New System.Drawing.Size(164, 154)
        Me.AxMonthView1.TabIndex = 43
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabel3.Margin = New System.Windows.Forms.Padding(30, 3, 0, 2)
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel3.Text = "<<<>>>"
        '
        'voRegistro
        '
        Me.voRegistro.Image = CType(resources.GetObject("voRegistro.Image"), System.Drawing.Image)
        Me.voRegistro.Name = "voRegistro"
        Me.voRegistro.Size = New System.Drawing.Size(200, 22)
        Me.voRegistro.Text = "Agregar nuevo registro "
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.voRegistro, Me.ToolStripSeparator2, Me.Guardartripm, Me.DeshacerItem, Me.Actuam, Me.ToolStripSeparator3, Me.EliminnuIte, Me.Imptem, Me.ToolStripSeparator4, Me.ToolStripMenuItem4, Me.SalirTMenem})
        Me.ArchivoToolStripMenuItem.Image = CType(resources.GetObject("ArchivoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(71, 22)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripMenuItem5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripMenuItem5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.Lime
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ReadOnly = True
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem5.Text = "0,00"
        Me.ToolStripMenuItem5.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolStripMenuItem5.ToolTipText = "Importe (suma) de todos los registros de gastos o ventas"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.ToolStripMenuItem6, Me.ToolStripTextBox1, Me.TotalToolStripMenuItem, Me.ToolStripMenuItem5, Me.SexoToolStripMenuItem, Me.SexoToolStripMenuItemasd, Me.ToolStripComboBox2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 39)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(892, 26)
        Me.MenuStrip1.TabIndex = 101
        Me.MenuStrip1.Text = "Indeter."
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripMenuItem6.Text = "Selec."
        Me.ToolStripMenuItem6.ToolTipText = "Importe (suma) de los registros seleccionados"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Lime
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.ReadOnly = True
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripTextBox1.Text = "0,00"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolStripTextBox1.ToolTipText = "Importe (suma) de los registros seleccionados"
        '
        'TotalToolStripMenuItem
        '
        Me.TotalToolStripMenuItem.Name = "TotalToolStripMenuItem"
        Me.TotalToolStripMenuItem.Size = New System.Drawing.Size(43, 22)
        Me.TotalToolStripMenuItem.Text = "Total"
        Me.TotalToolStripMenuItem.ToolTipText = "Importe (suma) de todos los registros de ventas"
        '
        'SexoToolStripMenuItem
        '
        Me.SexoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripSeparator6, Me.ClientesToolStripMenuItem1, Me.ToolStripComboBox1, Me.ClientesToolStripMenuItem2, Me.ToolStripTextBox2, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.AñoToolStripMenuItem, Me.ToolStripTextBox5})
        Me.SexoToolStripMenuItem.Image = CType(resources.GetObject("SexoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SexoToolStripMenuItem.Name = "SexoToolStripMenuItem"
        Me.SexoToolStripMenuItem.Size = New System.Drawing.Size(70, 22)
        Me.SexoToolStripMenuItem.Text = "Buscar "
        Me.SexoToolStripMenuItem.ToolTipText = "Ver,  buscar o filtrar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem1.Text = "Filtrar por la fecha seleccionada"
        Me.ToolStripMenuItem1.ToolTipText = "Filtra la búsqueda por la fecha seleccionada a la derecha de esta barra de dialog" & _
            "o "
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(234, 6)
        '
        'ClientesToolStripMenuItem1
        '
        Me.ClientesToolStripMenuItem1.Image = CType(resources.GetObject("ClientesToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ClientesToolStripMenuItem1.Name = "ClientesToolStripMenuItem1"
        Me.ClientesToolStripMenuItem1.Size = New System.Drawing.Size(237, 22)
        Me.ClientesToolStripMenuItem1.Text = "Categorías"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(160, 21)
        '
        'ClientesToolStripMenuItem2
        '
        Me.ClientesToolStripMenuItem2.Image = CType(resources.GetObject("ClientesToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ClientesToolStripMenuItem2.Name = "ClientesToolStripMenuItem2"
        Me.ClientesToolStripMenuItem2.Size = New System.Drawing.Size(237, 22)
        Me.ClientesToolStripMenuItem2.Text = "SubCategoría"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(160, 21)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem2.Text = "Importe"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(80, 21)
        Me.ToolStripMenuItem3.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AñoToolStripMenuItem
        '
        Me.AñoToolStripMenuItem.Image = CType(resources.GetObject("AñoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AñoToolStripMenuItem.Name = "AñoToolStripMenuItem"
        Me.AñoToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.AñoToolStripMenuItem.Text = "Año"
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(80, 21)
        Me.ToolStripTextBox5.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexoToolStripMenuItemasd
        '
        Me.SexoToolStripMenuItemasd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1asd, Me.ToolStripSeparator5, Me.ToolStripMenuItem4asd, Me.ToolStripMenuItem3asd, Me.ToolStripSeparator8, Me.ClientesToolStripMenuItem1asd, Me.ToolStripComboBox1asd, Me.ToolStripMenuItem24, Me.ToolStripComboBox2asd, Me.VariedadToolStripMenuItemasd, Me.ToolStripTextBox3asd, Me.ToolStripMenuItem30, Me.ToolStripTextBox6, Me.ToolStripSeparator7, Me.ToolStripMenuItem29, Me.ToolStripTextBox4, Me.AñoToolStripMenuItemasd, Me.ToolStripTextBox5asd, Me.ToolStripMenuItem31, Me.ToolStripTextBox7, Me.ToolStripSeparator9, Me.ActualizarToolStripMenuItem1asd})
        Me.SexoToolStripMenuItemasd.Image = CType(resources.GetObject("SexoToolStripMenuItemasd.Image"), System.Drawing.Image)
        Me.SexoToolStripMenuItemasd.Name = "SexoToolStripMenuItemasd"
        Me.SexoToolStripMenuItemasd.Size = New System.Drawing.Size(67, 22)
        Me.SexoToolStripMenuItemasd.Text = "Buscar"
        Me.SexoToolStripMenuItemasd.ToolTipText = "Ver, buscar o filtrar"
        Me.SexoToolStripMenuItemasd.Visible = False
        '
        'ToolStripMenuItem1asd
        '
        Me.ToolStripMenuItem1asd.Name = "ToolStripMenuItem1asd"
        Me.ToolStripMenuItem1asd.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem1asd.Text = "Filtrar por la fecha seleccionada"
        Me.ToolStripMenuItem1asd.ToolTipText = "Filtra la búsqueda por la fecha seleccionada a la derecha de esta barra de dialog" & _
            "o "
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem4asd
        '
        Me.ToolStripMenuItem4asd.Image = CType(resources.GetObject("ToolStripMenuItem4asd.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4asd.Name = "ToolStripMenuItem4asd"
        Me.ToolStripMenuItem4asd.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem4asd.Text = "Machos"
        '
        'ToolStripMenuItem3asd
        '
        Me.ToolStripMenuItem3asd.Image = CType(resources.GetObject("ToolStripMenuItem3asd.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3asd.Name = "ToolStripMenuItem3asd"
        Me.ToolStripMenuItem3asd.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem3asd.Text = "Hembras"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(234, 6)
        '
        'ClientesToolStripMenuItem1asd
        '
        Me.ClientesToolStripMenuItem1asd.Image = CType(resources.GetObject("ClientesToolStripMenuItem1asd.Image"), System.Drawing.Image)
        Me.ClientesToolStripMenuItem1asd.Name = "ClientesToolStripMenuItem1asd"
        Me.ClientesToolStripMenuItem1asd.Size = New System.Drawing.Size(237, 22)
        Me.ClientesToolStripMenuItem1asd.Text = "Criadores"
        '
        'ToolStripComboBox1asd
        '
        Me.ToolStripComboBox1asd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripComboBox1asd.Name = "ToolStripComboBox1asd"
        Me.ToolStripComboBox1asd.Size = New System.Drawing.Size(160, 21)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Image = CType(resources.GetObject("ToolStripMenuItem24.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem24.Text = "Clientes"
        '
        'ToolStripComboBox2asd
        '
        Me.ToolStripComboBox2asd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripComboBox2asd.Name = "ToolStripComboBox2asd"
        Me.ToolStripComboBox2asd.Size = New System.Drawing.Size(160, 21)
        '
        'VariedadToolStripMenuItemasd
        '
        Me.VariedadToolStripMenuItemasd.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VariedadToolStripMenuItemasd.Image = CType(resources.GetObject("VariedadToolStripMenuItemasd.Image"), System.Drawing.Image)
        Me.VariedadToolStripMenuItemasd.Name = "VariedadToolStripMenuItemasd"
        Me.VariedadToolStripMenuItemasd.Size = New System.Drawing.Size(237, 22)
        Me.VariedadToolStripMenuItemasd.Text = "      Abrir Razas"
        Me.VariedadToolStripMenuItemasd.ToolTipText = "Abrir dialogo de variedades para localizar especies"
        '
        'ToolStripTextBox3asd
        '
        Me.ToolStripTextBox3asd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox3asd.Name = "ToolStripTextBox3asd"
        Me.ToolStripTextBox3asd.Size = New System.Drawing.Size(160, 21)
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripMenuItem30.Image = CType(resources.GetObject("ToolStripMenuItem30.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem30.Text = "      Abrir Genotipo"
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(160, 21)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Image = CType(resources.GetObject("ToolStripMenuItem29.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem29.Text = "MicroChip"
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(160, 21)
        '
        'AñoToolStripMenuItemasd
        '
        Me.AñoToolStripMenuItemasd.Image = CType(resources.GetObject("AñoToolStripMenuItemasd.Image"), System.Drawing.Image)
        Me.AñoToolStripMenuItemasd.Name = "AñoToolStripMenuItemasd"
        Me.AñoToolStripMenuItemasd.Size = New System.Drawing.Size(237, 22)
        Me.AñoToolStripMenuItemasd.Text = "Tatoo"
        '
        'ToolStripTextBox5asd
        '
        Me.ToolStripTextBox5asd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox5asd.Name = "ToolStripTextBox5asd"
        Me.ToolStripTextBox5asd.Size = New System.Drawing.Size(160, 21)
        Me.ToolStripTextBox5asd.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Image = CType(resources.GetObject("ToolStripMenuItem31.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem31.Text = "Nombre"
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(160, 21)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(234, 6)
        '
        'ActualizarToolStripMenuItem1asd
        '
        Me.ActualizarToolStripMenuItem1asd.Image = CType(resources.GetObject("ActualizarToolStripMenuItem1asd.Image"), System.Drawing.Image)
        Me.ActualizarToolStripMenuItem1asd.Name = "ActualizarToolStripMenuItem1asd"
        Me.ActualizarToolStripMenuItem1asd.Size = New System.Drawing.Size(237, 22)
        Me.ActualizarToolStripMenuItem1asd.Text = "Actualizar . . ."
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.MaxDropDownItems = 14
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripComboBox2.Text = "Acceso a fechas"
        Me.ToolStripComboBox2.ToolTipText = "Acceso rápido para localizar fechas"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(691, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 13)
        Me.Label16.TabIndex = 104
        Me.Label16.Text = "Al"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.Gainsboro
        Me.DateTimePicker2.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.DateTimePicker2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(710, 42)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker2.TabIndex = 105
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.Gainsboro
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.DateTimePicker1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(597, 42)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker1.TabIndex = 102
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(571, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 103
        Me.Label15.Text = "Del"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStripStatusLabel2.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel2.Text = "<<<>>>"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(90, 36)
        Me.ToolStripButton1.Text = "Actualizar"
        Me.ToolStripButton1.ToolTipText = "Actualizar registro"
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
        'GastosBindingNavigatorSaveItem
        '
        Me.GastosBindingNavigatorSaveItem.Image = CType(resources.GetObject("GastosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.GastosBindingNavigatorSaveItem.Name = "GastosBindingNavigatorSaveItem"
        Me.GastosBindingNavigatorSaveItem.Size = New System.Drawing.Size(82, 36)
        Me.GastosBindingNavigatorSaveItem.Text = "Guardar"
        Me.GastosBindingNavigatorSaveItem.ToolTipText = "Guardar cambios"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Vista preliminar para imprimir"
        '
        'Impremx
        '
        Me.Impremx.Checked = True
        Me.Impremx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Impremx.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Impremx.Name = "Impremx"
        Me.Impremx.Size = New System.Drawing.Size(260, 22)
        Me.Impremx.Text = "Imprimir informe centrado"
        Me.Impremx.ToolTipText = "Imprime el informe centrado en la pagina"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'VistaPreliminarToolStripMenuItem
        '
        Me.VistaPreliminarToolStripMenuItem.Image = CType(resources.GetObject("VistaPreliminarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VistaPreliminarToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VistaPreliminarToolStripMenuItem.Name = "VistaPreliminarToolStripMenuItem"
        Me.VistaPreliminarToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.VistaPreliminarToolStripMenuItem.Text = "Vista preliminar"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VistaPreliminarToolStripMenuItem, Me.Impremx, Me.ImpriItem, Me.ImpItemcol, Me.Tituloem, Me.ToolTextBox3, Me.ImprimirColumnasToolStripMenuItem, Me.SeleItemz, Me.IDuItema, Me.Criadms, Me.Fechsemd, Me.ClientduItemf, Me.Varfem1g, Me.AnillgenuItemh, Me.Añohm1j})
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Margin = New System.Windows.Forms.Padding(15, 1, 0, 2)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(96, 36)
        Me.ToolStripButton2.Text = "Opciones"
        '
        'ImpriItem
        '
        Me.ImpriItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImpriItem.Name = "ImpriItem"
        Me.ImpriItem.Size = New System.Drawing.Size(260, 22)
        Me.ImpriItem.Text = "Imprimir alineado a la izquierda"
        Me.ImpriItem.ToolTipText = "Imprime el informe alineando a la izquierda"
        '
        'ImpItemcol
        '
        Me.ImpItemcol.CheckOnClick = True
        Me.ImpItemcol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImpItemcol.Name = "ImpItemcol"
        Me.ImpItemcol.Size = New System.Drawing.Size(260, 22)
        Me.ImpItemcol.Text = "Imprimir color de las filas"
        '
        'Tituloem
        '
        Me.Tituloem.BackColor = System.Drawing.Color.Gainsboro
        Me.Tituloem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tituloem.ForeColor = System.Drawing.Color.DarkRed
        Me.Tituloem.Name = "Tituloem"
        Me.Tituloem.Size = New System.Drawing.Size(260, 22)
        Me.Tituloem.Text = "    Titulo (Click para guardar)"
        Me.Tituloem.ToolTipText = "Hacer click para guardar los cambios hechos en la etiqueta para titulo"
        '
        'ToolTextBox3
        '
        Me.ToolTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolTextBox3.Name = "ToolTextBox3"
        Me.ToolTextBox3.Size = New System.Drawing.Size(200, 21)
        Me.ToolTextBox3.Text = "Informe de gastos"
        '
        'ImprimirColumnasToolStripMenuItem
        '
        Me.ImprimirColumnasToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.ImprimirColumnasToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImprimirColumnasToolStripMenuItem.ForeColor = System.Drawing.Color.DarkRed
        Me.ImprimirColumnasToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImprimirColumnasToolStripMenuItem.Name = "ImprimirColumnasToolStripMenuItem"
        Me.ImprimirColumnasToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ImprimirColumnasToolStripMenuItem.Text = "     Imprimir las columnas"
        '
        'SeleItemz
        '
        Me.SeleItemz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeleItemz.Image = CType(resources.GetObject("SeleItemz.Image"), System.Drawing.Image)
        Me.SeleItemz.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SeleItemz.Name = "SeleItemz"
        Me.SeleItemz.Size = New System.Drawing.Size(260, 22)
        Me.SeleItemz.Text = "Seleccionar todas las columnas"
        '
        'IDuItema
        '
        Me.IDuItema.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IDuItema.Checked = True
        Me.IDuItema.CheckOnClick = True
        Me.IDuItema.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IDuItema.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IDuItema.Name = "IDuItema"
        Me.IDuItema.Size = New System.Drawing.Size(260, 22)
        Me.IDuItema.Text = "ID"
        '
        'Criadms
        '
        Me.Criadms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Criadms.Checked = True
        Me.Criadms.CheckOnClick = True
        Me.Criadms.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Criadms.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Criadms.Name = "Criadms"
        Me.Criadms.Size = New System.Drawing.Size(260, 22)
        Me.Criadms.Text = "Fecha"
        '
        'Fechsemd
        '
        Me.Fechsemd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fechsemd.Checked = True
        Me.Fechsemd.CheckOnClick = True
        Me.Fechsemd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Fechsemd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Fechsemd.Name = "Fechsemd"
        Me.Fechsemd.Size = New System.Drawing.Size(260, 22)
        Me.Fechsemd.Text = "Cantidad"
        '
        'ClientduItemf
        '
        Me.ClientduItemf.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientduItemf.Checked = True
        Me.ClientduItemf.CheckOnClick = True
        Me.ClientduItemf.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ClientduItemf.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClientduItemf.Name = "ClientduItemf"
        Me.ClientduItemf.Size = New System.Drawing.Size(260, 22)
        Me.ClientduItemf.Text = "Categoría"
        '
        'Varfem1g
        '
        Me.Varfem1g.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Varfem1g.Checked = True
        Me.Varfem1g.CheckOnClick = True
        Me.Varfem1g.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Varfem1g.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Varfem1g.Name = "Varfem1g"
        Me.Varfem1g.Size = New System.Drawing.Size(260, 22)
        Me.Varfem1g.Text = "SubCategoría"
        '
        'AnillgenuItemh
        '
        Me.AnillgenuItemh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AnillgenuItemh.Checked = True
        Me.AnillgenuItemh.CheckOnClick = True
        Me.AnillgenuItemh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AnillgenuItemh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AnillgenuItemh.Name = "AnillgenuItemh"
        Me.AnillgenuItemh.Size = New System.Drawing.Size(260, 22)
        Me.AnillgenuItemh.Text = "Importe"
        '
        'Añohm1j
        '
        Me.Añohm1j.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Añohm1j.Checked = True
        Me.Añohm1j.CheckOnClick = True
        Me.Añohm1j.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Añohm1j.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Añohm1j.Name = "Añohm1j"
        Me.Añohm1j.Size = New System.Drawing.Size(260, 22)
        Me.Añohm1j.Text = "Nota"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(79, 36)
        Me.BindingNavigatorDeleteItem.Text = "Eliminar"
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
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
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
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(95, 17)
        Me.ToolStripStatusLabel1.Text = "CuniCria v1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 544)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(892, 22)
        Me.StatusStrip1.TabIndex = 99
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'GastosBindingNavigator
        '
        Me.GastosBindingNavigator.AddNewItem = Nothing
        Me.GastosBindingNavigator.BindingSource = Me.GastosBindingSource
        Me.GastosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.GastosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.GastosBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.GastosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripButton3, Me.BindingNavigatorSeparator2, Me.GastosBindingNavigatorSaveItem, Me.ToolStripButton21, Me.ToolStripButton1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.ToolStripButton5, Me.ToolStripButton4, Me.ToolStripButton2, Me.ToolStripButton2axs})
        Me.GastosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.GastosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.GastosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.GastosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.GastosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.GastosBindingNavigator.Name = "GastosBindingNavigator"
        Me.GastosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.GastosBindingNavigator.Size = New System.Drawing.Size(892, 39)
        Me.GastosBindingNavigator.TabIndex = 97
        Me.GastosBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(74, 36)
        Me.ToolStripButton3.Text = "Nuevo"
        Me.ToolStripButton3.ToolTipText = "Nuevo registro de gastos"
        '
        'ToolStripButton2axs
        '
        Me.ToolStripButton2axs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.Impremx2, Me.ImpriItem2, Me.ImpItemcol2, Me.ToolStripMenuItem22, Me.ToolStripTextBox2xs, Me.ToolStripMenuItem23, Me.SeleItemz2, Me.IDuItema2, Me.Criadms2, Me.Fechsemd2, Me.ClientduItemf2, Me.Varfem1g2, Me.AnillgenuItemh2, Me.Añohm1j2, Me.SexjuItemk2, Me.Imporkeml2})
        Me.ToolStripButton2axs.Image = CType(resources.GetObject("ToolStripButton2axs.Image"), System.Drawing.Image)
        Me.ToolStripButton2axs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2axs.Margin = New System.Windows.Forms.Padding(15, 1, 0, 2)
        Me.ToolStripButton2axs.Name = "ToolStripButton2axs"
        Me.ToolStripButton2axs.Size = New System.Drawing.Size(96, 36)
        Me.ToolStripButton2axs.Text = "Opciones"
        Me.ToolStripButton2axs.ToolTipText = "Opciones para imprimir"
        Me.ToolStripButton2axs.Visible = False
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Image = CType(resources.GetObject("ToolStripMenuItem21.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem21.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem21.Text = "Vista preliminar"
        '
        'Impremx2
        '
        Me.Impremx2.Checked = True
        Me.Impremx2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Impremx2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Impremx2.Name = "Impremx2"
        Me.Impremx2.Size = New System.Drawing.Size(260, 22)
        Me.Impremx2.Text = "Imprimir informe centrado"
        Me.Impremx2.ToolTipText = "Imprime el informe centrado en la pagina"
        '
        'ImpriItem2
        '
        Me.ImpriItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImpriItem2.Name = "ImpriItem2"
        Me.ImpriItem2.Size = New System.Drawing.Size(260, 22)
        Me.ImpriItem2.Text = "Imprimir alineado a la izquierda"
        Me.ImpriItem2.ToolTipText = "Imprime el informe alineando a la izquierda"
        '
        'ImpItemcol2
        '
        Me.ImpItemcol2.CheckOnClick = True
        Me.ImpItemcol2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImpItemcol2.Name = "ImpItemcol2"
        Me.ImpItemcol2.Size = New System.Drawing.Size(260, 22)
        Me.ImpItemcol2.Text = "Imprimir color de las filas"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem22.ForeColor = System.Drawing.Color.DarkRed
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem22.Text = "    Titulo (Click para guardar)"
        Me.ToolStripMenuItem22.ToolTipText = "Hacer click para guardar los cambios hechos en la etiqueta para titulo"
        '
        'ToolStripTextBox2xs
        '
        Me.ToolStripTextBox2xs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox2xs.Name = "ToolStripTextBox2xs"
        Me.ToolStripTextBox2xs.Size = New System.Drawing.Size(200, 21)
        Me.ToolStripTextBox2xs.Text = "Informe de ventas"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.Color.DarkRed
        Me.ToolStripMenuItem23.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem23.Text = "     Imprimir las columnas"
        '
        'SeleItemz2
        '
        Me.SeleItemz2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeleItemz2.Image = CType(resources.GetObject("SeleItemz2.Image"), System.Drawing.Image)
        Me.SeleItemz2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SeleItemz2.Name = "SeleItemz2"
        Me.SeleItemz2.Size = New System.Drawing.Size(260, 22)
        Me.SeleItemz2.Text = "Seleccionar todas las columnas"
        '
        'IDuItema2
        '
        Me.IDuItema2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IDuItema2.Checked = True
        Me.IDuItema2.CheckOnClick = True
        Me.IDuItema2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IDuItema2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IDuItema2.Name = "IDuItema2"
        Me.IDuItema2.Size = New System.Drawing.Size(260, 22)
        Me.IDuItema2.Text = "ID"
        '
        'Criadms2
        '
        Me.Criadms2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Criadms2.Checked = True
        Me.Criadms2.CheckOnClick = True
        Me.Criadms2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Criadms2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Criadms2.Name = "Criadms2"
        Me.Criadms2.Size = New System.Drawing.Size(260, 22)
        Me.Criadms2.Text = "Criador"
        '
        'Fechsemd2
        '
        Me.Fechsemd2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fechsemd2.Checked = True
        Me.Fechsemd2.CheckOnClick = True
        Me.Fechsemd2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Fechsemd2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Fechsemd2.Name = "Fechsemd2"
        Me.Fechsemd2.Size = New System.Drawing.Size(260, 22)
        Me.Fechsemd2.Text = "Fecha"
        '
        'ClientduItemf2
        '
        Me.ClientduItemf2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientduItemf2.Checked = True
        Me.ClientduItemf2.CheckOnClick = True
        Me.ClientduItemf2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ClientduItemf2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClientduItemf2.Name = "ClientduItemf2"
        Me.ClientduItemf2.Size = New System.Drawing.Size(260, 22)
        Me.ClientduItemf2.Text = "Cliente"
        '
        'Varfem1g2
        '
        Me.Varfem1g2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Varfem1g2.Checked = True
        Me.Varfem1g2.CheckOnClick = True
        Me.Varfem1g2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Varfem1g2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Varfem1g2.Name = "Varfem1g2"
        Me.Varfem1g2.Size = New System.Drawing.Size(260, 22)
        Me.Varfem1g2.Text = "Raza"
        '
        'AnillgenuItemh2
        '
        Me.AnillgenuItemh2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AnillgenuItemh2.Checked = True
        Me.AnillgenuItemh2.CheckOnClick = True
        Me.AnillgenuItemh2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AnillgenuItemh2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AnillgenuItemh2.Name = "AnillgenuItemh2"
        Me.AnillgenuItemh2.Size = New System.Drawing.Size(260, 22)
        Me.AnillgenuItemh2.Text = "MicroChip"
        '
        'Añohm1j2
        '
        Me.Añohm1j2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Añohm1j2.Checked = True
        Me.Añohm1j2.CheckOnClick = True
        Me.Añohm1j2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Añohm1j2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Añohm1j2.Name = "Añohm1j2"
        Me.Añohm1j2.Size = New System.Drawing.Size(260, 22)
        Me.Añohm1j2.Text = "Tatoo"
        '
        'SexjuItemk2
        '
        Me.SexjuItemk2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SexjuItemk2.Checked = True
        Me.SexjuItemk2.CheckOnClick = True
        Me.SexjuItemk2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SexjuItemk2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SexjuItemk2.Name = "SexjuItemk2"
        Me.SexjuItemk2.Size = New System.Drawing.Size(260, 22)
        Me.SexjuItemk2.Text = "Sexo"
        '
        'Imporkeml2
        '
        Me.Imporkeml2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imporkeml2.Checked = True
        Me.Imporkeml2.CheckOnClick = True
        Me.Imporkeml2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Imporkeml2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Imporkeml2.Name = "Imporkeml2"
        Me.Imporkeml2.Size = New System.Drawing.Size(260, 22)
        Me.Imporkeml2.Text = "Importe"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 68)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(892, 473)
        Me.TabControl1.TabIndex = 109
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.GastosDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(884, 447)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Registro de Gastos"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.CriadorTextBox)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.NotaTextBox)
        Me.TabPage2.Controls.Add(Me.SexoTextBox)
        Me.TabPage2.Controls.Add(Me.PadresTextBox)
        Me.TabPage2.Controls.Add(Me.FotoTextBox)
        Me.TabPage2.Controls.Add(Me.VariedadTextBox)
        Me.TabPage2.Controls.Add(Me.CriadorpropitarioTextBox)
        Me.TabPage2.Controls.Add(Label18)
        Me.TabPage2.Controls.Add(Me.NombreTextBox)
        Me.TabPage2.Controls.Add(Me.FechanacimientoTextBox)
        Me.TabPage2.Controls.Add(Me.EdadTextBox)
        Me.TabPage2.Controls.Add(Me.AñoTextBox)
        Me.TabPage2.Controls.Add(Me.AnillaTextBox)
        Me.TabPage2.Controls.Add(SexoLabel1)
        Me.TabPage2.Controls.Add(Label9)
        Me.TabPage2.Controls.Add(Nuevo300Label)
        Me.TabPage2.Controls.Add(Label11)
        Me.TabPage2.Controls.Add(Label12)
        Me.TabPage2.Controls.Add(F_NacimientoLabel)
        Me.TabPage2.Controls.Add(PadresLabel1)
        Me.TabPage2.Controls.Add(VariedadLabel)
        Me.TabPage2.Controls.Add(Label13)
        Me.TabPage2.Controls.Add(Label14)
        Me.TabPage2.Controls.Add(Me.Button39)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.VentasDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(884, 447)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Registro de Ventas"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label10.Location = New System.Drawing.Point(666, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 180
        Me.Label10.Text = "Imagen"
        '
        'CriadorTextBox
        '
        Me.CriadorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "Criador", True))
        Me.CriadorTextBox.Location = New System.Drawing.Point(90, 97)
        Me.CriadorTextBox.Name = "CriadorTextBox"
        Me.CriadorTextBox.Size = New System.Drawing.Size(215, 20)
        Me.CriadorTextBox.TabIndex = 179
        '
        'VentasBindingSource
        '
        Me.VentasBindingSource.DataMember = "Ventas"
        Me.VentasBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.ErrorImage = CType(resources.GetObject("PictureBox2.ErrorImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(729, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(149, 112)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 178
        Me.PictureBox2.TabStop = False
        '
        'NotaTextBox
        '
        Me.NotaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "Nota", True))
        Me.NotaTextBox.Location = New System.Drawing.Point(363, 78)
        Me.NotaTextBox.Multiline = True
        Me.NotaTextBox.Name = "NotaTextBox"
        Me.NotaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotaTextBox.Size = New System.Drawing.Size(215, 39)
        Me.NotaTextBox.TabIndex = 177
        '
        'SexoTextBox
        '
        Me.SexoTextBox.ContextMenuStrip = Me.Sexo
        Me.SexoTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SexoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "Sexo", True))
        Me.SexoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SexoTextBox.Location = New System.Drawing.Point(618, 5)
        Me.SexoTextBox.Name = "SexoTextBox"
        Me.SexoTextBox.ReadOnly = True
        Me.SexoTextBox.Size = New System.Drawing.Size(30, 20)
        Me.SexoTextBox.TabIndex = 176
        Me.SexoTextBox.Text = "M"
        Me.SexoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sexo
        '
        Me.Sexo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28})
        Me.Sexo.Name = "Sexo"
        Me.Sexo.Size = New System.Drawing.Size(144, 70)
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Image = CType(resources.GetObject("ToolStripMenuItem26.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem26.Text = "Macho = M"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Image = CType(resources.GetObject("ToolStripMenuItem27.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem27.Text = "Hembra = H"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem28.Text = "Vacío"
        '
        'PadresTextBox
        '
        Me.PadresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "padres", True))
        Me.PadresTextBox.Location = New System.Drawing.Point(363, 51)
        Me.PadresTextBox.Name = "PadresTextBox"
        Me.PadresTextBox.Size = New System.Drawing.Size(215, 20)
        Me.PadresTextBox.TabIndex = 175
        '
        'FotoTextBox
        '
        Me.FotoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "foto", True))
        Me.FotoTextBox.Location = New System.Drawing.Point(402, 88)
        Me.FotoTextBox.Name = "FotoTextBox"
        Me.FotoTextBox.Size = New System.Drawing.Size(46, 20)
        Me.FotoTextBox.TabIndex = 174
        '
        'VariedadTextBox
        '
        Me.VariedadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "Variedad", True))
        Me.VariedadTextBox.Location = New System.Drawing.Point(363, 5)
        Me.VariedadTextBox.Name = "VariedadTextBox"
        Me.VariedadTextBox.Size = New System.Drawing.Size(215, 20)
        Me.VariedadTextBox.TabIndex = 173
        '
        'CriadorpropitarioTextBox
        '
        Me.CriadorpropitarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "criadorpropitario", True))
        Me.CriadorpropitarioTextBox.Location = New System.Drawing.Point(363, 28)
        Me.CriadorpropitarioTextBox.Name = "CriadorpropitarioTextBox"
        Me.CriadorpropitarioTextBox.Size = New System.Drawing.Size(285, 20)
        Me.CriadorpropitarioTextBox.TabIndex = 172
        '
        'NombreTextBox
        '
        Me.NombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "nombre", True))
        Me.NombreTextBox.Location = New System.Drawing.Point(90, 74)
        Me.NombreTextBox.Name = "NombreTextBox"
        Me.NombreTextBox.Size = New System.Drawing.Size(215, 20)
        Me.NombreTextBox.TabIndex = 170
        '
        'FechanacimientoTextBox
        '
        Me.FechanacimientoTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FechanacimientoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "fechanacimiento", True))
        Me.FechanacimientoTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FechanacimientoTextBox.Location = New System.Drawing.Point(228, 51)
        Me.FechanacimientoTextBox.Name = "FechanacimientoTextBox"
        Me.FechanacimientoTextBox.ReadOnly = True
        Me.FechanacimientoTextBox.Size = New System.Drawing.Size(77, 20)
        Me.FechanacimientoTextBox.TabIndex = 169
        Me.FechanacimientoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EdadTextBox
        '
        Me.EdadTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.EdadTextBox.ContextMenuStrip = Me.edaddelconejo
        Me.EdadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "edad", True))
        Me.EdadTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EdadTextBox.Location = New System.Drawing.Point(90, 51)
        Me.EdadTextBox.Name = "EdadTextBox"
        Me.EdadTextBox.Size = New System.Drawing.Size(96, 20)
        Me.EdadTextBox.TabIndex = 168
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
        'AñoTextBox
        '
        Me.AñoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "Año", True))
        Me.AñoTextBox.Location = New System.Drawing.Point(90, 28)
        Me.AñoTextBox.Name = "AñoTextBox"
        Me.AñoTextBox.Size = New System.Drawing.Size(215, 20)
        Me.AñoTextBox.TabIndex = 167
        '
        'AnillaTextBox
        '
        Me.AnillaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VentasBindingSource, "Anilla", True))
        Me.AnillaTextBox.Location = New System.Drawing.Point(90, 5)
        Me.AnillaTextBox.Name = "AnillaTextBox"
        Me.AnillaTextBox.Size = New System.Drawing.Size(215, 20)
        Me.AnillaTextBox.TabIndex = 166
        '
        'Button39
        '
        Me.Button39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.Location = New System.Drawing.Point(668, 78)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(44, 39)
        Me.Button39.TabIndex = 164
        Me.ToolTip1.SetToolTip(Me.Button39, "Alternar entre imagen y genotipo")
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.AxMonthView2)
        Me.Panel2.Location = New System.Drawing.Point(281, 170)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(172, 161)
        Me.Panel2.TabIndex = 96
        Me.Panel2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Navy
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(147, 138)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 16)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "C"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxMonthView2
        '
        Me.AxMonthView2.Location = New System.Drawing.Point(4, 3)
        Me.AxMonthView2.Name = "AxMonthView2"
        Me.AxMonthView2.OcxState = CType(resources.GetObject("AxMonthView2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView2.Size = New System.Drawing.Size(164, 154)
        Me.AxMonthView2.TabIndex = 43
        '
        'VentasDataGridView
        '
        Me.VentasDataGridView.AllowUserToAddRows = False
        Me.VentasDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VentasDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.VentasDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VentasDataGridView.AutoGenerateColumns = False
        Me.VentasDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.VentasDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.VentasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VentasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDventas, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.VentasDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VentasDataGridView.DataSource = Me.VentasBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VentasDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.VentasDataGridView.Location = New System.Drawing.Point(3, 123)
        Me.VentasDataGridView.Name = "VentasDataGridView"
        Me.VentasDataGridView.RowHeadersWidth = 25
        Me.VentasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VentasDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VentasDataGridView.Size = New System.Drawing.Size(880, 321)
        Me.VentasDataGridView.TabIndex = 93
        '
        'IDventas
        '
        Me.IDventas.DataPropertyName = "IDventas"
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Maroon
        Me.IDventas.DefaultCellStyle = DataGridViewCellStyle6
        Me.IDventas.HeaderText = "ID"
        Me.IDventas.Name = "IDventas"
        Me.IDventas.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Criador"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn1.HeaderText = "Afijo-criador"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Fecha"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle20.Format = "d"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn4.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Cliente"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn5.HeaderText = "Cliente"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Variedad"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn8.HeaderText = "Raza"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Anilla"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn9.HeaderText = "MicroChip"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Año"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn10.HeaderText = "Tatoo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Sexo"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Green
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn11.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ModoPantallaC, Me.AutoVol, Me.ToolStripSeparator10, Me.VacioToolStripMenuItem, Me.CerrarToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(156, 120)
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Image = CType(resources.GetObject("ToolStripMenuItem25.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(155, 22)
        Me.ToolStripMenuItem25.Text = "Macho"
        '
        'ModoPantallaC
        '
        Me.ModoPantallaC.Image = CType(resources.GetObject("ModoPantallaC.Image"), System.Drawing.Image)
        Me.ModoPantallaC.Name = "ModoPantallaC"
        Me.ModoPantallaC.Size = New System.Drawing.Size(155, 22)
        Me.ModoPantallaC.Text = "Hembra"
        '
        'AutoVol
        '
        Me.AutoVol.Image = CType(resources.GetObject("AutoVol.Image"), System.Drawing.Image)
        Me.AutoVol.Name = "AutoVol"
        Me.AutoVol.Size = New System.Drawing.Size(155, 22)
        Me.AutoVol.Text = "Indeterminado"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(152, 6)
        '
        'VacioToolStripMenuItem
        '
        Me.VacioToolStripMenuItem.Image = CType(resources.GetObject("VacioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VacioToolStripMenuItem.Name = "VacioToolStripMenuItem"
        Me.VacioToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.VacioToolStripMenuItem.Text = "Vacio"
        '
        'CerrarToolStripMenuItem
        '
        Me.CerrarToolStripMenuItem.Image = CType(resources.GetObject("CerrarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CerrarToolStripMenuItem.Name = "CerrarToolStripMenuItem"
        Me.CerrarToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CerrarToolStripMenuItem.Text = "Cerrar"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Importe"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn12.HeaderText = "Importe"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.ContextMenuStrip = Me.copiarypegar
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Nota"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn13.HeaderText = "Nota"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.ContextMenuStrip = Me.accesofechas
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.Button19)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.TextBox2)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.ComboBox1)
        Me.TabPage3.Controls.Add(Me.DateTimePicker3)
        Me.TabPage3.Controls.Add(Me.DateTimePicker4)
        Me.TabPage3.Controls.Add(Me.Chart1)
        Me.TabPage3.Controls.Add(Me.ShapeContainer1)
        Me.TabPage3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(884, 447)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Relación entre Gastos y Ventas"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'accesofechas
        '
        Me.accesofechas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MiFechaGuardadaToolStripMenuItem, Me.TodasLasF, Me.ToolStripSeparator11, Me.LoqueTo, Me.MesPasadoT, Me.Ultimos3, Me.Ultimos6Mese, Me.Ultimos9Mese, Me.ToolStripSeparator12, Me.UnaSema, Me.DosSemanasA, Me.TresSemanasAn, Me.ToolStripSeparator13, Me.LoQueVaDeA, Me.AñoPasadoToo, Me.DosAñosAnteri, Me.TresAñosA, Me.CuatroAñosA})
        Me.accesofechas.Name = "accesofechas"
        Me.accesofechas.Size = New System.Drawing.Size(204, 352)
        '
        'MiFechaGuardadaToolStripMenuItem
        '
        Me.MiFechaGuardadaToolStripMenuItem.Name = "MiFechaGuardadaToolStripMenuItem"
        Me.MiFechaGuardadaToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.MiFechaGuardadaToolStripMenuItem.Text = "Mi fecha guardada"
        '
        'TodasLasF
        '
        Me.TodasLasF.Name = "TodasLasF"
        Me.TodasLasF.Size = New System.Drawing.Size(203, 22)
        Me.TodasLasF.Text = "Todas las fechas"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(200, 6)
        '
        'LoqueTo
        '
        Me.LoqueTo.Name = "LoqueTo"
        Me.LoqueTo.Size = New System.Drawing.Size(203, 22)
        Me.LoqueTo.Text = "Lo que va de mes"
        '
        'MesPasadoT
        '
        Me.MesPasadoT.Name = "MesPasadoT"
        Me.MesPasadoT.Size = New System.Drawing.Size(203, 22)
        Me.MesPasadoT.Text = "Mes pasado"
        '
        'Ultimos3
        '
        Me.Ultimos3.Name = "Ultimos3"
        Me.Ultimos3.Size = New System.Drawing.Size(203, 22)
        Me.Ultimos3.Text = "Ultimos 3 meses"
        '
        'Ultimos6Mese
        '
        Me.Ultimos6Mese.Name = "Ultimos6Mese"
        Me.Ultimos6Mese.Size = New System.Drawing.Size(203, 22)
        Me.Ultimos6Mese.Text = "Ultimos 6 meses"
        '
        'Ultimos9Mese
        '
        Me.Ultimos9Mese.Name = "Ultimos9Mese"
        Me.Ultimos9Mese.Size = New System.Drawing.Size(203, 22)
        Me.Ultimos9Mese.Text = "Ultimos 9 meses"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(200, 6)
        '
        'UnaSema
        '
        Me.UnaSema.Name = "UnaSema"
        Me.UnaSema.Size = New System.Drawing.Size(203, 22)
        Me.UnaSema.Text = "Una semana anterior"
        '
        'DosSemanasA
        '
        Me.DosSemanasA.Name = "DosSemanasA"
        Me.DosSemanasA.Size = New System.Drawing.Size(203, 22)
        Me.DosSemanasA.Text = "Dos semanas anteriores"
        '
        'TresSemanasAn
        '
        Me.TresSemanasAn.Name = "TresSemanasAn"
        Me.TresSemanasAn.Size = New System.Drawing.Size(203, 22)
        Me.TresSemanasAn.Text = "Tres semanas anteriores"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(200, 6)
        '
        'LoQueVaDeA
        '
        Me.LoQueVaDeA.Name = "LoQueVaDeA"
        Me.LoQueVaDeA.Size = New System.Drawing.Size(203, 22)
        Me.LoQueVaDeA.Text = "Lo que va de año"
        '
        'AñoPasadoToo
        '
        Me.AñoPasadoToo.Name = "AñoPasadoToo"
        Me.AñoPasadoToo.Size = New System.Drawing.Size(203, 22)
        Me.AñoPasadoToo.Text = "Año pasado"
        '
        'DosAñosAnteri
        '
        Me.DosAñosAnteri.Name = "DosAñosAnteri"
        Me.DosAñosAnteri.Size = New System.Drawing.Size(203, 22)
        Me.DosAñosAnteri.Text = "Dos años anteriores"
        '
        'TresAñosA
        '
        Me.TresAñosA.Name = "TresAñosA"
        Me.TresAñosA.Size = New System.Drawing.Size(203, 22)
        Me.TresAñosA.Text = "Tres años anteriores"
        '
        'CuatroAñosA
        '
        Me.CuatroAñosA.Name = "CuatroAñosA"
        Me.CuatroAñosA.Size = New System.Drawing.Size(203, 22)
        Me.CuatroAñosA.Text = "Cuatro años anteriores"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.Location = New System.Drawing.Point(338, 41)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(37, 23)
        Me.Button4.TabIndex = 125
        Me.ToolTip1.SetToolTip(Me.Button4, "Mostar informe de mis fechas guardadas")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(222, 296)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(151, 137)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 124
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Cambia el tipo de gráfico")
        '
        'Button19
        '
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button19.Location = New System.Drawing.Point(186, 41)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(37, 23)
        Me.Button19.TabIndex = 123
        Me.ToolTip1.SetToolTip(Me.Button19, "Guardar fechas seleccionadas")
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(338, 91)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(37, 23)
        Me.Button8.TabIndex = 122
        Me.ToolTip1.SetToolTip(Me.Button8, "Ver por las fechas seleccionadas")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.Window
        Me.CheckBox1.Location = New System.Drawing.Point(16, 45)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(153, 17)
        Me.CheckBox1.TabIndex = 121
        Me.CheckBox1.Text = "Mostrar siempre esta fecha"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Marcar para abrir siempre con la fecha guardada, se mostrara ""Lo que va de año"" s" & _
                "i esta opción esta deshabilitada")
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(346, 413)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(27, 20)
        Me.TextBox2.TabIndex = 119
        Me.TextBox2.Text = "1"
        Me.TextBox2.Visible = False
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(319, 182)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(54, 39)
        Me.Button6.TabIndex = 118
        Me.ToolTip1.SetToolTip(Me.Button6, "Cambia el estilo de gráfico")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(313, 413)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(27, 20)
        Me.TextBox1.TabIndex = 117
        Me.TextBox1.Text = "1"
        Me.TextBox1.Visible = False
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(34, 384)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 25)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label8.ForeColor = System.Drawing.SystemColors.Window
        Me.Label8.Location = New System.Drawing.Point(32, 360)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "Differencia:"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(34, 301)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 25)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "0"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.ForeColor = System.Drawing.SystemColors.Window
        Me.Label6.Location = New System.Drawing.Point(32, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "Ventas:"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 25)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label3.ForeColor = System.Drawing.SystemColors.Window
        Me.Label3.Location = New System.Drawing.Point(32, 275)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Gastos:"
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(16, 92)
        Me.ComboBox1.MaxDropDownItems = 16
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(125, 21)
        Me.ComboBox1.TabIndex = 108
        Me.ComboBox1.Text = "Acceso a fechas"
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Accede de forma rápida a distintas fechas")
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarTitleBackColor = System.Drawing.Color.Gainsboro
        Me.DateTimePicker3.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.DateTimePicker3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(147, 92)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker3.TabIndex = 106
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CalendarTitleBackColor = System.Drawing.Color.Gainsboro
        Me.DateTimePicker4.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.DateTimePicker4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(242, 92)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker4.TabIndex = 107
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        Me.Chart1.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.FrameTitle4
        ChartArea1.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea1.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Unscaled
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.ContextMenuStrip = Me.accesofechas
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(392, 14)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.CustomProperties = "DrawingStyle=Cylinder, PieDrawingStyle=SoftEdge, EmptyPointValue=Zero"
        Series1.EmptyPointStyle.MarkerSize = 0
        Series1.IsValueShownAsLabel = True
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.BrightPastel
        Series1.SmartLabelStyle.Enabled = False
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(489, 419)
        Me.Chart1.TabIndex = 2
        Me.Chart1.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.ForeColor = System.Drawing.Color.Azure
        Title1.Name = "CuniCria"
        Title1.Text = "CuniCria"
        Me.Chart1.Titles.Add(Title1)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape4, Me.RectangleShape1, Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(884, 447)
        Me.ShapeContainer1.TabIndex = 115
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape3.BorderWidth = 2
        Me.RectangleShape3.ContextMenuStrip = Me.accesofechas
        Me.RectangleShape3.CornerRadius = 4
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape3.FillColor = System.Drawing.Color.LightSteelBlue
        Me.RectangleShape3.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Horizontal
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(8, 24)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape3.Size = New System.Drawing.Size(377, 111)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape4.BorderWidth = 2
        Me.RectangleShape4.ContextMenuStrip = Me.accesofechas
        Me.RectangleShape4.CornerRadius = 4
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape4.FillColor = System.Drawing.Color.MediumOrchid
        Me.RectangleShape4.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Horizontal
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(24, 349)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape4.Size = New System.Drawing.Size(163, 70)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.ContextMenuStrip = Me.accesofechas
        Me.RectangleShape1.CornerRadius = 4
        Me.RectangleShape1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape1.FillColor = System.Drawing.Color.LimeGreen
        Me.RectangleShape1.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Horizontal
        Me.RectangleShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape1.Location = New System.Drawing.Point(24, 266)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape1.Size = New System.Drawing.Size(163, 70)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.ContextMenuStrip = Me.accesofechas
        Me.RectangleShape2.CornerRadius = 4
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RectangleShape2.FillColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape2.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Horizontal
        Me.RectangleShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(24, 183)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape2.Size = New System.Drawing.Size(163, 70)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripTextBox3, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.SexjuItemk, Me.Imporkeml})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem7.Text = "Vista preliminar"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Checked = True
        Me.ToolStripMenuItem8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem8.Text = "Imprimir informe centrado"
        Me.ToolStripMenuItem8.ToolTipText = "Imprime el informe centrado en la pagina"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem9.Text = "Imprimir alineado a la izquierda"
        Me.ToolStripMenuItem9.ToolTipText = "Imprime el informe alineando a la izquierda"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.CheckOnClick = True
        Me.ToolStripMenuItem10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem10.Text = "Imprimir color de las filas"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.Color.DarkRed
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem11.Text = "    Titulo (Click para guardar)"
        Me.ToolStripMenuItem11.ToolTipText = "Hacer click para guardar los cambios hechos en la etiqueta para titulo"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(200, 21)
        Me.ToolStripTextBox3.Text = "Informe de ventas"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.DarkRed
        Me.ToolStripMenuItem12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem12.Text = "     Imprimir las columnas"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem13.Text = "Seleccionar todas las columnas"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem14.Checked = True
        Me.ToolStripMenuItem14.CheckOnClick = True
        Me.ToolStripMenuItem14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem14.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem14.Text = "ID"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem15.Checked = True
        Me.ToolStripMenuItem15.CheckOnClick = True
        Me.ToolStripMenuItem15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem15.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem15.Text = "Criador"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem16.Checked = True
        Me.ToolStripMenuItem16.CheckOnClick = True
        Me.ToolStripMenuItem16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem16.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem16.Text = "Fecha"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem17.Checked = True
        Me.ToolStripMenuItem17.CheckOnClick = True
        Me.ToolStripMenuItem17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem17.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem17.Text = "Cliente"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem18.Checked = True
        Me.ToolStripMenuItem18.CheckOnClick = True
        Me.ToolStripMenuItem18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem18.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem18.Text = "Variedad"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem19.Checked = True
        Me.ToolStripMenuItem19.CheckOnClick = True
        Me.ToolStripMenuItem19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem19.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem19.Text = "Anilla"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem20.Checked = True
        Me.ToolStripMenuItem20.CheckOnClick = True
        Me.ToolStripMenuItem20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem20.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem20.Text = "Año"
        '
        'SexjuItemk
        '
        Me.SexjuItemk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SexjuItemk.Checked = True
        Me.SexjuItemk.CheckOnClick = True
        Me.SexjuItemk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SexjuItemk.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SexjuItemk.Name = "SexjuItemk"
        Me.SexjuItemk.Size = New System.Drawing.Size(260, 22)
        Me.SexjuItemk.Text = "Sexo"
        '
        'Imporkeml
        '
        Me.Imporkeml.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imporkeml.Checked = True
        Me.Imporkeml.CheckOnClick = True
        Me.Imporkeml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Imporkeml.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Imporkeml.Name = "Imporkeml"
        Me.Imporkeml.Size = New System.Drawing.Size(260, 22)
        Me.Imporkeml.Text = "Importe"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(809, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 23)
        Me.Button1.TabIndex = 110
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.LightYellow
        Me.ToolTip1.InitialDelay = 200
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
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
        Me.TableAdapterManager.GastosTableAdapter = Me.GastosTableAdapter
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
        'GastosTableAdapter
        '
        Me.GastosTableAdapter.ClearBeforeFill = True
        '
        'VentasTableAdapter
        '
        Me.VentasTableAdapter.ClearBeforeFill = True
        '
        'gastos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GastosBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "gastos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registro de Gastos y Ventas"
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.copiarypegar.ResumeLayout(False)
        CType(Me.GastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GastosBindingSource.Sort = "IDgastos"
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.GastosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GastosBindingNavigator.ResumeLayout(False)
        Me.GastosBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.VentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VentasBindingSource.Sort = "IDventas"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sexo.ResumeLayout(False)
        Me.edaddelconejo.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.AxMonthView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VentasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.accesofechas.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
