Partial Class Informes
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = Nothing
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Informes))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView5 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TemporadaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.TituloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.BaseToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.BordeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TítuloToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.RestablecerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem
        Me.X1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.X2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.X3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.X4ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.X5ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.BoorarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CilindrosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MarcasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CambiarColor23 = New System.Windows.Forms.ToolStripMenuItem
        Me.DCóncavoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DLisoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BorrarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DCóncavoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.DLisoToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.BorrarLosTresColoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LisoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BaseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.LíneaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SPLineaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.STEPLineaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CriasDataGridView = New System.Windows.Forms.DataGridView
        Me.FechaNacer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Otrodato1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumeroHuevo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.OtroDato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coloranilla1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coloranilla2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coloranilla3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Estado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nodrizamarcar = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PuestasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParejasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PuestasDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Huevos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HuevosBuenos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HuevosMalos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nacidos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ParejasDataGridView = New System.Windows.Forms.DataGridView
        Me.numeropareja = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TítuloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.DGráficoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.BaseToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BordeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TítuloToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.RestablecerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.X1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.X2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.X3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.X4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.X5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.DGráficoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CilindrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarcasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DConcaboToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DLisoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DCóncavoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DLisoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PiramideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LisoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.LineaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SPLineaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.STEPLineaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.CambiaRGBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.PajarosTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.PajarosTableAdapter
        Me.VentasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.VentasTableAdapter
        Me.PajarosDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PajarosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.etiqueinfo = New System.Windows.Forms.ToolStripStatusLabel
        Me.contarprogre = New System.Windows.Forms.ToolStripProgressBar
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.VentasDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GastosTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.GastosTableAdapter
        Me.GastosDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.GastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemporadaTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.temporadaTableAdapter
        Me.TemporadaDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ParejasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.ParejasTableAdapter
        Me.PuestasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.PuestasTableAdapter
        Me.CriasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.CriasTableAdapter
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorGrafico = New System.Windows.Forms.ColorDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.nodrizanumero = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nodrizajaula = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nodrizanota = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Obserevacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Otrodato2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumeroHuevoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FechaPuestaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OvoscopioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FechaNacerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EstadoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FechaAnillarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FechaSalirDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Marcar2DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TableAdapterManager = New CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager
        Me.AxMonthView1 = New AxMSComCtl2.AxMonthView
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.TemporadaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CriasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuestasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParejasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuestasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParejasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.PajarosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PajarosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.VentasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemporadaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(215, 66)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(665, 473)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView5)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(657, 447)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Informe textual"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView5.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView5.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView5.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView5.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView5.ContextMenuStrip = Me.ContextMenuStrip2
        Me.DataGridView5.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView5.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView5.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView5.RowHeadersWidth = 30
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(645, 434)
        Me.DataGridView5.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem39, Me.ToolStripSeparator29, Me.ToolStripMenuItem9, Me.ToolStripMenuItem11, Me.ToolStripMenuItem10, Me.ToolStripSeparator14, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripSeparator15, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(206, 198)
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Image = CType(resources.GetObject("ToolStripMenuItem39.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem39.Text = "Informe textual ó gráfico"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(202, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem9.Text = "Exportar a Excel"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem11.Text = "Exportar a Word"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem10.Text = "Copiar"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(202, 6)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem12.Text = "Formato "
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem13.Text = "Borrar selección"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(202, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem15.Text = "Impresoras"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem16.Text = "Imprimir / visualizar"
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DataSource = Me.TemporadaBindingSource
        Me.ComboBox1.DisplayMember = "año"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(341, 85)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox1.TabIndex = 141
        '
        'TemporadaBindingSource
        '
        Me.TemporadaBindingSource.DataMember = "temporada"
        Me.TemporadaBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'AviCDatosDataSet
        '
        Me.AviCDatosDataSet.DataSetName = "AviCDatosDataSet"
        Me.AviCDatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Chart1)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(657, 447)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Informe gráfico"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        Me.Chart1.BorderSkin.SkinStyle = System.Windows.Forms.DataVisualization.Charting.BorderSkinStyle.FrameTitle4
        ChartArea1.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea1.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Unscaled
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.ContextMenuStrip = Me.ContextMenuStrip1
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(6, 6)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.CustomProperties = "DrawingStyle=Cylinder, PieDrawingStyle=SoftEdge, EmptyPointValue=Zero"
        Series1.EmptyPointStyle.MarkerSize = 0
        Series1.IsValueShownAsLabel = True
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.BrightPastel
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(645, 434)
        Me.Chart1.TabIndex = 1
        Me.Chart1.Text = "Chart1"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.ToolStripMenuItem38, Me.ToolStripSeparator28, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripSeparator17, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripSeparator16, Me.ToolStripMenuItem26, Me.ToolStripMenuItem35, Me.ToolStripMenuItem37, Me.ToolStripSeparator12, Me.BoorarToolStripMenuItem1, Me.CambiarColor23, Me.BorrarToolStripMenuItem1, Me.BorrarLosTresColoresToolStripMenuItem, Me.ToolStripMenuItem36, Me.ToolStripSeparator13, Me.SalirToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(206, 364)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem8.Enabled = False
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem8.Text = "GRÁFICO"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Image = CType(resources.GetObject("ToolStripMenuItem38.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem38.Text = "Informe textual ó gráfico"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(202, 6)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Image = CType(resources.GetObject("ToolStripMenuItem22.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem22.Text = "Guardar como..."
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Image = CType(resources.GetObject("ToolStripMenuItem23.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem23.Text = "Copiar"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(202, 6)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Image = CType(resources.GetObject("ToolStripMenuItem24.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem24.Text = "Configurar pagina"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TituloToolStripMenuItem, Me.ToolStripTextBox2})
        Me.ToolStripMenuItem25.Image = CType(resources.GetObject("ToolStripMenuItem25.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem25.Text = "Imprimir / visualizar"
        '
        'TituloToolStripMenuItem
        '
        Me.TituloToolStripMenuItem.Name = "TituloToolStripMenuItem"
        Me.TituloToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.TituloToolStripMenuItem.Text = "Titulo del gráfico"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(200, 21)
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(202, 6)
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Image = CType(resources.GetObject("ToolStripMenuItem26.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem26.Text = "2D / 3D Gráfico"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AreaToolStripMenuItem5, Me.BaseToolStripMenuItem3, Me.BordeToolStripMenuItem1, Me.TítuloToolStripMenuItem2, Me.ToolStripSeparator25, Me.RestablecerToolStripMenuItem})
        Me.ToolStripMenuItem35.Image = CType(resources.GetObject("ToolStripMenuItem35.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem35.Text = "Configurar color"
        '
        'AreaToolStripMenuItem5
        '
        Me.AreaToolStripMenuItem5.Name = "AreaToolStripMenuItem5"
        Me.AreaToolStripMenuItem5.Size = New System.Drawing.Size(142, 22)
        Me.AreaToolStripMenuItem5.Text = "Area"
        '
        'BaseToolStripMenuItem3
        '
        Me.BaseToolStripMenuItem3.Name = "BaseToolStripMenuItem3"
        Me.BaseToolStripMenuItem3.Size = New System.Drawing.Size(142, 22)
        Me.BaseToolStripMenuItem3.Text = "Base"
        '
        'BordeToolStripMenuItem1
        '
        Me.BordeToolStripMenuItem1.Name = "BordeToolStripMenuItem1"
        Me.BordeToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.BordeToolStripMenuItem1.Text = "Borde"
        '
        'TítuloToolStripMenuItem2
        '
        Me.TítuloToolStripMenuItem2.Name = "TítuloToolStripMenuItem2"
        Me.TítuloToolStripMenuItem2.Size = New System.Drawing.Size(142, 22)
        Me.TítuloToolStripMenuItem2.Text = "Título"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(139, 6)
        '
        'RestablecerToolStripMenuItem
        '
        Me.RestablecerToolStripMenuItem.Name = "RestablecerToolStripMenuItem"
        Me.RestablecerToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.RestablecerToolStripMenuItem.Text = "Restablecer"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.X1ToolStripMenuItem1, Me.X2ToolStripMenuItem1, Me.X3ToolStripMenuItem1, Me.X4ToolStripMenuItem1, Me.X5ToolStripMenuItem1})
        Me.ToolStripMenuItem37.Image = CType(resources.GetObject("ToolStripMenuItem37.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem37.Text = "Frecuencia X"
        '
        'X1ToolStripMenuItem1
        '
        Me.X1ToolStripMenuItem1.Name = "X1ToolStripMenuItem1"
        Me.X1ToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.X1ToolStripMenuItem1.Text = "X  1"
        '
        'X2ToolStripMenuItem1
        '
        Me.X2ToolStripMenuItem1.Name = "X2ToolStripMenuItem1"
        Me.X2ToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.X2ToolStripMenuItem1.Text = "X  2"
        '
        'X3ToolStripMenuItem1
        '
        Me.X3ToolStripMenuItem1.Name = "X3ToolStripMenuItem1"
        Me.X3ToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.X3ToolStripMenuItem1.Text = "X  3"
        '
        'X4ToolStripMenuItem1
        '
        Me.X4ToolStripMenuItem1.Name = "X4ToolStripMenuItem1"
        Me.X4ToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.X4ToolStripMenuItem1.Text = "X  4"
        '
        'X5ToolStripMenuItem1
        '
        Me.X5ToolStripMenuItem1.Name = "X5ToolStripMenuItem1"
        Me.X5ToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.X5ToolStripMenuItem1.Text = "X  5"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(202, 6)
        '
        'BoorarToolStripMenuItem1
        '
        Me.BoorarToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnasToolStripMenuItem1, Me.CilindrosToolStripMenuItem1, Me.MarcasToolStripMenuItem1})
        Me.BoorarToolStripMenuItem1.Image = CType(resources.GetObject("BoorarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BoorarToolStripMenuItem1.Name = "BoorarToolStripMenuItem1"
        Me.BoorarToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.BoorarToolStripMenuItem1.Text = "Barras"
        '
        'ColumnasToolStripMenuItem1
        '
        Me.ColumnasToolStripMenuItem1.Name = "ColumnasToolStripMenuItem1"
        Me.ColumnasToolStripMenuItem1.Size = New System.Drawing.Size(131, 22)
        Me.ColumnasToolStripMenuItem1.Text = "Columnas"
        '
        'CilindrosToolStripMenuItem1
        '
        Me.CilindrosToolStripMenuItem1.Name = "CilindrosToolStripMenuItem1"
        Me.CilindrosToolStripMenuItem1.Size = New System.Drawing.Size(131, 22)
        Me.CilindrosToolStripMenuItem1.Text = "Cilindros"
        '
        'MarcasToolStripMenuItem1
        '
        Me.MarcasToolStripMenuItem1.Name = "MarcasToolStripMenuItem1"
        Me.MarcasToolStripMenuItem1.Size = New System.Drawing.Size(131, 22)
        Me.MarcasToolStripMenuItem1.Text = "Marcas"
        '
        'CambiarColor23
        '
        Me.CambiarColor23.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DCóncavoToolStripMenuItem1, Me.DLisoToolStripMenuItem2, Me.AreaToolStripMenuItem2})
        Me.CambiarColor23.Image = CType(resources.GetObject("CambiarColor23.Image"), System.Drawing.Image)
        Me.CambiarColor23.Name = "CambiarColor23"
        Me.CambiarColor23.Size = New System.Drawing.Size(205, 22)
        Me.CambiarColor23.Text = "Aros"
        '
        'DCóncavoToolStripMenuItem1
        '
        Me.DCóncavoToolStripMenuItem1.Name = "DCóncavoToolStripMenuItem1"
        Me.DCóncavoToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.DCóncavoToolStripMenuItem1.Text = "3D Cóncavo"
        '
        'DLisoToolStripMenuItem2
        '
        Me.DLisoToolStripMenuItem2.Name = "DLisoToolStripMenuItem2"
        Me.DLisoToolStripMenuItem2.Size = New System.Drawing.Size(143, 22)
        Me.DLisoToolStripMenuItem2.Text = "3D Liso"
        '
        'AreaToolStripMenuItem2
        '
        Me.AreaToolStripMenuItem2.Name = "AreaToolStripMenuItem2"
        Me.AreaToolStripMenuItem2.Size = New System.Drawing.Size(143, 22)
        Me.AreaToolStripMenuItem2.Text = "Area"
        '
        'BorrarToolStripMenuItem1
        '
        Me.BorrarToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DCóncavoToolStripMenuItem2, Me.DLisoToolStripMenuItem3, Me.AreaToolStripMenuItem3})
        Me.BorrarToolStripMenuItem1.Image = CType(resources.GetObject("BorrarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BorrarToolStripMenuItem1.Name = "BorrarToolStripMenuItem1"
        Me.BorrarToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.BorrarToolStripMenuItem1.Text = "Círculos"
        '
        'DCóncavoToolStripMenuItem2
        '
        Me.DCóncavoToolStripMenuItem2.Name = "DCóncavoToolStripMenuItem2"
        Me.DCóncavoToolStripMenuItem2.Size = New System.Drawing.Size(143, 22)
        Me.DCóncavoToolStripMenuItem2.Text = "3D Cóncavo"
        '
        'DLisoToolStripMenuItem3
        '
        Me.DLisoToolStripMenuItem3.Name = "DLisoToolStripMenuItem3"
        Me.DLisoToolStripMenuItem3.Size = New System.Drawing.Size(143, 22)
        Me.DLisoToolStripMenuItem3.Text = "3D Liso"
        '
        'AreaToolStripMenuItem3
        '
        Me.AreaToolStripMenuItem3.Name = "AreaToolStripMenuItem3"
        Me.AreaToolStripMenuItem3.Size = New System.Drawing.Size(143, 22)
        Me.AreaToolStripMenuItem3.Text = "Area"
        '
        'BorrarLosTresColoresToolStripMenuItem
        '
        Me.BorrarLosTresColoresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LisoToolStripMenuItem1, Me.BaseToolStripMenuItem1})
        Me.BorrarLosTresColoresToolStripMenuItem.Image = CType(resources.GetObject("BorrarLosTresColoresToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BorrarLosTresColoresToolStripMenuItem.Name = "BorrarLosTresColoresToolStripMenuItem"
        Me.BorrarLosTresColoresToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.BorrarLosTresColoresToolStripMenuItem.Text = "Pirámide"
        '
        'LisoToolStripMenuItem1
        '
        Me.LisoToolStripMenuItem1.Name = "LisoToolStripMenuItem1"
        Me.LisoToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.LisoToolStripMenuItem1.Text = "Liso"
        '
        'BaseToolStripMenuItem1
        '
        Me.BaseToolStripMenuItem1.Name = "BaseToolStripMenuItem1"
        Me.BaseToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.BaseToolStripMenuItem1.Text = "Base"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LíneaToolStripMenuItem, Me.SPLineaToolStripMenuItem1, Me.STEPLineaToolStripMenuItem1, Me.ToolStripComboBox2})
        Me.ToolStripMenuItem36.Image = CType(resources.GetObject("ToolStripMenuItem36.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem36.Text = "Líneas"
        '
        'LíneaToolStripMenuItem
        '
        Me.LíneaToolStripMenuItem.Name = "LíneaToolStripMenuItem"
        Me.LíneaToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.LíneaToolStripMenuItem.Text = "Línea"
        '
        'SPLineaToolStripMenuItem1
        '
        Me.SPLineaToolStripMenuItem1.Name = "SPLineaToolStripMenuItem1"
        Me.SPLineaToolStripMenuItem1.Size = New System.Drawing.Size(145, 22)
        Me.SPLineaToolStripMenuItem1.Text = "SPLinea"
        '
        'STEPLineaToolStripMenuItem1
        '
        Me.STEPLineaToolStripMenuItem1.Name = "STEPLineaToolStripMenuItem1"
        Me.STEPLineaToolStripMenuItem1.Size = New System.Drawing.Size(145, 22)
        Me.STEPLineaToolStripMenuItem1.Text = "STEPLinea"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(85, 21)
        Me.ToolStripComboBox2.Text = "Grueso  línea"
        Me.ToolStripComboBox2.ToolTipText = "Ajuste de grosor para gráfico de línea"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(202, 6)
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.SalirToolStripMenuItem.Text = "Leyenda"
        '
        'CriasDataGridView
        '
        Me.CriasDataGridView.AllowUserToAddRows = False
        Me.CriasDataGridView.AllowUserToOrderColumns = True
        Me.CriasDataGridView.AutoGenerateColumns = False
        Me.CriasDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CriasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.CriasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CriasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FechaNacer, Me.Otrodato1, Me.NumeroHuevo, Me.DataGridViewCheckBoxColumn10, Me.OtroDato, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.Coloranilla1, Me.Coloranilla2, Me.Coloranilla3, Me.Estado, Me.nodrizamarcar})
        Me.CriasDataGridView.DataSource = Me.CriasBindingSource
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CriasDataGridView.DefaultCellStyle = DataGridViewCellStyle57
        Me.CriasDataGridView.Location = New System.Drawing.Point(274, 358)
        Me.CriasDataGridView.Name = "CriasDataGridView"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CriasDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.CriasDataGridView.RowHeadersWidth = 27
        Me.CriasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CriasDataGridView.Size = New System.Drawing.Size(200, 38)
        Me.CriasDataGridView.TabIndex = 118
        '
        'FechaNacer
        '
        Me.FechaNacer.DataPropertyName = "FechaNacer"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.Color.White
        Me.FechaNacer.DefaultCellStyle = DataGridViewCellStyle59
        Me.FechaNacer.HeaderText = "F.Nacimiento"
        Me.FechaNacer.Name = "FechaNacer"
        Me.FechaNacer.ReadOnly = True
        Me.FechaNacer.ToolTipText = "Fecha de nacimiento"
        Me.FechaNacer.Width = 106
        '
        'Otrodato1
        '
        Me.Otrodato1.DataPropertyName = "Otrodato1"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.Color.White
        Me.Otrodato1.DefaultCellStyle = DataGridViewCellStyle60
        Me.Otrodato1.HeaderText = "Nº_ave"
        Me.Otrodato1.Name = "Otrodato1"
        Me.Otrodato1.ToolTipText = "Número para registrar el conejo como adulto"
        Me.Otrodato1.Width = 56
        '
        'NumeroHuevo
        '
        Me.NumeroHuevo.DataPropertyName = "NumeroHuevo"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.Color.White
        Me.NumeroHuevo.DefaultCellStyle = DataGridViewCellStyle61
        Me.NumeroHuevo.HeaderText = "Nº--"
        Me.NumeroHuevo.Name = "NumeroHuevo"
        Me.NumeroHuevo.ReadOnly = True
        Me.NumeroHuevo.ToolTipText = "Numero del huevo"
        Me.NumeroHuevo.Width = 106
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "Marcar1"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "R.Adulta"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn10.ToolTipText = "Marcar para registrar el conejo como adulto"
        Me.DataGridViewCheckBoxColumn10.Width = 106
        '
        'OtroDato
        '
        Me.OtroDato.DataPropertyName = "OtroDato"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.Color.White
        Me.OtroDato.DefaultCellStyle = DataGridViewCellStyle62
        Me.OtroDato.HeaderText = "Jaula"
        Me.OtroDato.Name = "OtroDato"
        Me.OtroDato.ToolTipText = "Jaula donde se alojara al registrar como adulto"
        Me.OtroDato.Width = 106
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "Edad"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn82.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewTextBoxColumn82.HeaderText = "Edad"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.ToolTipText = "Edad del ejemplar en formato (XX-a XX-m XX-d) = (XX-anos XX-meses XX-días)"
        Me.DataGridViewTextBoxColumn82.Width = 107
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "Anilla"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn83.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridViewTextBoxColumn83.HeaderText = "Anilla"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 106
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "Varidad"
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkGreen
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn84.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn84.HeaderText = "Variedad"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 106
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "Sexo"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn85.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn85.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Width = 56
        '
        'Coloranilla1
        '
        Me.Coloranilla1.DataPropertyName = "Coloranilla1"
        Me.Coloranilla1.HeaderText = "Coloranilla1"
        Me.Coloranilla1.Name = "Coloranilla1"
        Me.Coloranilla1.Visible = False
        '
        'Coloranilla2
        '
        Me.Coloranilla2.DataPropertyName = "Coloranilla2"
        Me.Coloranilla2.HeaderText = "Coloranilla2"
        Me.Coloranilla2.Name = "Coloranilla2"
        Me.Coloranilla2.Visible = False
        '
        'Coloranilla3
        '
        Me.Coloranilla3.DataPropertyName = "Coloranilla3"
        Me.Coloranilla3.HeaderText = "Coloranilla3"
        Me.Coloranilla3.Name = "Coloranilla3"
        Me.Coloranilla3.Visible = False
        '
        'Estado
        '
        Me.Estado.DataPropertyName = "Estado"
        Me.Estado.HeaderText = "Estado"
        Me.Estado.Name = "Estado"
        Me.Estado.Visible = False
        '
        'nodrizamarcar
        '
        Me.nodrizamarcar.DataPropertyName = "nodrizamarcar"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.NullValue = False
        Me.nodrizamarcar.DefaultCellStyle = DataGridViewCellStyle3
        Me.nodrizamarcar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nodrizamarcar.HeaderText = "RA"
        Me.nodrizamarcar.Name = "nodrizamarcar"
        Me.nodrizamarcar.ReadOnly = True
        Me.nodrizamarcar.ToolTipText = "Si esta egistrada como adulta"
        '
        'CriasBindingSource
        '
        Me.CriasBindingSource.DataMember = "Parejas_Crias"
        Me.CriasBindingSource.DataSource = Me.PuestasBindingSource
        '
        'PuestasBindingSource
        '
        Me.PuestasBindingSource.DataMember = "Parejas_Puestas"
        Me.PuestasBindingSource.DataSource = Me.ParejasBindingSource
        '
        'ParejasBindingSource
        '
        Me.ParejasBindingSource.DataMember = "temporada_Parejas"
        Me.ParejasBindingSource.DataSource = Me.TemporadaBindingSource
        '
        'PuestasDataGridView
        '
        Me.PuestasDataGridView.AllowUserToAddRows = False
        Me.PuestasDataGridView.AllowUserToOrderColumns = True
        Me.PuestasDataGridView.AutoGenerateColumns = False
        Me.PuestasDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PuestasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.PuestasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PuestasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewCheckBoxColumn9, Me.Huevos, Me.HuevosBuenos, Me.HuevosMalos, Me.Nacidos})
        Me.PuestasDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PuestasDataGridView.DataSource = Me.PuestasBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PuestasDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.PuestasDataGridView.Location = New System.Drawing.Point(274, 335)
        Me.PuestasDataGridView.Name = "PuestasDataGridView"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PuestasDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.PuestasDataGridView.RowHeadersWidth = 27
        Me.PuestasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PuestasDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PuestasDataGridView.Size = New System.Drawing.Size(200, 38)
        Me.PuestasDataGridView.TabIndex = 117
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "N_puesta"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn80.HeaderText = "Nº-"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ToolTipText = "Número de la puesta"
        Me.DataGridViewTextBoxColumn80.Width = 56
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "FechaPuesta"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn81.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn81.HeaderText = "F.Puesta"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.ToolTipText = "Fecha de la puesta del 1º huevo"
        Me.DataGridViewTextBoxColumn81.Width = 56
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "Marca1"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "Estado"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.ToolTipText = "(Opcional)"
        Me.DataGridViewCheckBoxColumn9.Width = 57
        '
        'Huevos
        '
        Me.Huevos.DataPropertyName = "Huevos"
        Me.Huevos.HeaderText = "Huevos"
        Me.Huevos.Name = "Huevos"
        Me.Huevos.Visible = False
        '
        'HuevosBuenos
        '
        Me.HuevosBuenos.DataPropertyName = "HuevosBuenos"
        Me.HuevosBuenos.HeaderText = "HuevosBuenos"
        Me.HuevosBuenos.Name = "HuevosBuenos"
        Me.HuevosBuenos.Visible = False
        '
        'HuevosMalos
        '
        Me.HuevosMalos.DataPropertyName = "HuevosMalos"
        Me.HuevosMalos.HeaderText = "HuevosMalos"
        Me.HuevosMalos.Name = "HuevosMalos"
        Me.HuevosMalos.Visible = False
        '
        'Nacidos
        '
        Me.Nacidos.DataPropertyName = "Nacidos"
        Me.Nacidos.HeaderText = "Nacidos"
        Me.Nacidos.Name = "Nacidos"
        Me.Nacidos.Visible = False
        '
        'ParejasDataGridView
        '
        Me.ParejasDataGridView.AllowUserToAddRows = False
        Me.ParejasDataGridView.AllowUserToOrderColumns = True
        Me.ParejasDataGridView.AutoGenerateColumns = False
        Me.ParejasDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ParejasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.ParejasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ParejasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numeropareja, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewCheckBoxColumn8})
        Me.ParejasDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ParejasDataGridView.DataSource = Me.ParejasBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ParejasDataGridView.DefaultCellStyle = DataGridViewCellStyle17
        Me.ParejasDataGridView.Location = New System.Drawing.Point(274, 304)
        Me.ParejasDataGridView.Name = "ParejasDataGridView"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ParejasDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.ParejasDataGridView.RowHeadersWidth = 27
        Me.ParejasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParejasDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ParejasDataGridView.Size = New System.Drawing.Size(200, 34)
        Me.ParejasDataGridView.TabIndex = 108
        '
        'numeropareja
        '
        Me.numeropareja.DataPropertyName = "numeropareja"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        Me.numeropareja.DefaultCellStyle = DataGridViewCellStyle13
        Me.numeropareja.HeaderText = "ID"
        Me.numeropareja.Name = "numeropareja"
        Me.numeropareja.ToolTipText = "Numero automático de parejas"
        Me.numeropareja.Width = 72
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "Jaula"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn77.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn77.HeaderText = "Jaula"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ToolTipText = "Jaula de la pareja"
        Me.DataGridViewTextBoxColumn77.Width = 72
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Pareja"
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn78.HeaderText = "Nº/Nombre"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ToolTipText = "Un número o nombre si se desea para identificar la pareja"
        Me.DataGridViewTextBoxColumn78.Width = 73
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "FechaEmparjamiento"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn79.HeaderText = "F.Empare"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.ToolTipText = "Fecha de emparejamiento"
        Me.DataGridViewTextBoxColumn79.Width = 72
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "marcar1"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "Estado"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.ToolTipText = "Opcional, eje: marcar  si esta con pichones u otro dato "
        Me.DataGridViewCheckBoxColumn8.Width = 72
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton20, Me.ToolStripButton21, Me.ToolStripButton19, Me.ToolStripSeparator7, Me.ToolStripButton22, Me.ToolStripButton23, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(892, 39)
        Me.BindingNavigator1.TabIndex = 4
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(93, 36)
        Me.ToolStripButton20.Text = "Exp .Excel"
        Me.ToolStripButton20.ToolTipText = "Exportar a archivo de excel"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton21.Size = New System.Drawing.Size(94, 36)
        Me.ToolStripButton21.Text = "Exp. Word"
        Me.ToolStripButton21.ToolTipText = "Exportar a archivo Word"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton19.Size = New System.Drawing.Size(77, 36)
        Me.ToolStripButton19.Text = "Copiar "
        Me.ToolStripButton19.ToolTipText = "Copiar registro al portapapeles"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(97, 36)
        Me.ToolStripButton22.Text = "Txt/Grafico"
        Me.ToolStripButton22.ToolTipText = "Cambia entre informe textual y gráfico"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem3, Me.ToolStripSeparator10, Me.ToolStripMenuItem2, Me.ToolStripMenuItem1, Me.ToolStripSeparator9, Me.DGráficoToolStripMenuItem, Me.ToolStripMenuItem34, Me.ToolStripMenuItem14, Me.ToolStripSeparator8, Me.DGráficoToolStripMenuItem1, Me.ArosToolStripMenuItem, Me.AreasToolStripMenuItem, Me.PiramideToolStripMenuItem, Me.ToolStripMenuItem32, Me.ToolStripSeparator11, Me.CambiaRGBToolStripMenuItem})
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton23.Size = New System.Drawing.Size(86, 36)
        Me.ToolStripButton23.Text = "Gráfico"
        Me.ToolStripButton23.ToolTipText = "Opciones de gráfico"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem4.Text = "Guardar"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem3.Text = "Copiar"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(174, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem2.Text = "Configurar pagina"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TítuloToolStripMenuItem, Me.ToolStripTextBox1})
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem1.Text = "Imprimir / visualizar"
        '
        'TítuloToolStripMenuItem
        '
        Me.TítuloToolStripMenuItem.Name = "TítuloToolStripMenuItem"
        Me.TítuloToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.TítuloToolStripMenuItem.Text = "              Título del gráfico"
        Me.TítuloToolStripMenuItem.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(200, 21)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(174, 6)
        '
        'DGráficoToolStripMenuItem
        '
        Me.DGráficoToolStripMenuItem.Image = CType(resources.GetObject("DGráficoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DGráficoToolStripMenuItem.Name = "DGráficoToolStripMenuItem"
        Me.DGráficoToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DGráficoToolStripMenuItem.Text = "2D / 3D  Gráfico"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AreaToolStripMenuItem4, Me.BaseToolStripMenuItem2, Me.BordeToolStripMenuItem, Me.TítuloToolStripMenuItem1, Me.ToolStripSeparator27, Me.RestablecerToolStripMenuItem1})
        Me.ToolStripMenuItem34.Image = CType(resources.GetObject("ToolStripMenuItem34.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem34.Text = "Configura el color"
        '
        'AreaToolStripMenuItem4
        '
        Me.AreaToolStripMenuItem4.Name = "AreaToolStripMenuItem4"
        Me.AreaToolStripMenuItem4.Size = New System.Drawing.Size(142, 22)
        Me.AreaToolStripMenuItem4.Text = "Area"
        '
        'BaseToolStripMenuItem2
        '
        Me.BaseToolStripMenuItem2.Name = "BaseToolStripMenuItem2"
        Me.BaseToolStripMenuItem2.Size = New System.Drawing.Size(142, 22)
        Me.BaseToolStripMenuItem2.Text = "Base"
        '
        'BordeToolStripMenuItem
        '
        Me.BordeToolStripMenuItem.Name = "BordeToolStripMenuItem"
        Me.BordeToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.BordeToolStripMenuItem.Text = "Borde"
        '
        'TítuloToolStripMenuItem1
        '
        Me.TítuloToolStripMenuItem1.Name = "TítuloToolStripMenuItem1"
        Me.TítuloToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.TítuloToolStripMenuItem1.Text = "Título"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(139, 6)
        '
        'RestablecerToolStripMenuItem1
        '
        Me.RestablecerToolStripMenuItem1.Image = CType(resources.GetObject("RestablecerToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.RestablecerToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RestablecerToolStripMenuItem1.Name = "RestablecerToolStripMenuItem1"
        Me.RestablecerToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.RestablecerToolStripMenuItem1.Text = "Restablecer"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.X1ToolStripMenuItem, Me.X2ToolStripMenuItem, Me.X3ToolStripMenuItem, Me.X4ToolStripMenuItem, Me.X5ToolStripMenuItem})
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem14.Text = "Frecuencia X "
        '
        'X1ToolStripMenuItem
        '
        Me.X1ToolStripMenuItem.Name = "X1ToolStripMenuItem"
        Me.X1ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.X1ToolStripMenuItem.Text = "X  1"
        '
        'X2ToolStripMenuItem
        '
        Me.X2ToolStripMenuItem.Name = "X2ToolStripMenuItem"
        Me.X2ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.X2ToolStripMenuItem.Text = "X  2"
        '
        'X3ToolStripMenuItem
        '
        Me.X3ToolStripMenuItem.Name = "X3ToolStripMenuItem"
        Me.X3ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.X3ToolStripMenuItem.Text = "X  3"
        '
        'X4ToolStripMenuItem
        '
        Me.X4ToolStripMenuItem.Name = "X4ToolStripMenuItem"
        Me.X4ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.X4ToolStripMenuItem.Text = "X  4"
        '
        'X5ToolStripMenuItem
        '
        Me.X5ToolStripMenuItem.Name = "X5ToolStripMenuItem"
        Me.X5ToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.X5ToolStripMenuItem.Text = "X  5"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(174, 6)
        '
        'DGráficoToolStripMenuItem1
        '
        Me.DGráficoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnasToolStripMenuItem, Me.CilindrosToolStripMenuItem, Me.MarcasToolStripMenuItem})
        Me.DGráficoToolStripMenuItem1.Image = CType(resources.GetObject("DGráficoToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DGráficoToolStripMenuItem1.Name = "DGráficoToolStripMenuItem1"
        Me.DGráficoToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        Me.DGráficoToolStripMenuItem1.Text = "Barras"
        '
        'ColumnasToolStripMenuItem
        '
        Me.ColumnasToolStripMenuItem.Name = "ColumnasToolStripMenuItem"
        Me.ColumnasToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ColumnasToolStripMenuItem.Text = "Columnas"
        '
        'CilindrosToolStripMenuItem
        '
        Me.CilindrosToolStripMenuItem.Name = "CilindrosToolStripMenuItem"
        Me.CilindrosToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.CilindrosToolStripMenuItem.Text = "Cilindros"
        '
        'MarcasToolStripMenuItem
        '
        Me.MarcasToolStripMenuItem.Name = "MarcasToolStripMenuItem"
        Me.MarcasToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.MarcasToolStripMenuItem.Text = "Marcas"
        '
        'ArosToolStripMenuItem
        '
        Me.ArosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DConcaboToolStripMenuItem, Me.DLisoToolStripMenuItem, Me.AreaToolStripMenuItem})
        Me.ArosToolStripMenuItem.Image = CType(resources.GetObject("ArosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArosToolStripMenuItem.Name = "ArosToolStripMenuItem"
        Me.ArosToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ArosToolStripMenuItem.Text = "Aros"
        '
        'DConcaboToolStripMenuItem
        '
        Me.DConcaboToolStripMenuItem.Name = "DConcaboToolStripMenuItem"
        Me.DConcaboToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.DConcaboToolStripMenuItem.Text = "3D  Cóncavo"
        '
        'DLisoToolStripMenuItem
        '
        Me.DLisoToolStripMenuItem.Name = "DLisoToolStripMenuItem"
        Me.DLisoToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.DLisoToolStripMenuItem.Text = "3D Liso"
        '
        'AreaToolStripMenuItem
        '
        Me.AreaToolStripMenuItem.Name = "AreaToolStripMenuItem"
        Me.AreaToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.AreaToolStripMenuItem.Text = "Area"
        '
        'AreasToolStripMenuItem
        '
        Me.AreasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DCóncavoToolStripMenuItem, Me.DLisoToolStripMenuItem1, Me.AreaToolStripMenuItem1})
        Me.AreasToolStripMenuItem.Image = CType(resources.GetObject("AreasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AreasToolStripMenuItem.Name = "AreasToolStripMenuItem"
        Me.AreasToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AreasToolStripMenuItem.Text = "Círculos"
        '
        'DCóncavoToolStripMenuItem
        '
        Me.DCóncavoToolStripMenuItem.Name = "DCóncavoToolStripMenuItem"
        Me.DCóncavoToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.DCóncavoToolStripMenuItem.Text = "3D  Cóncavo"
        '
        'DLisoToolStripMenuItem1
        '
        Me.DLisoToolStripMenuItem1.Name = "DLisoToolStripMenuItem1"
        Me.DLisoToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.DLisoToolStripMenuItem1.Text = "3D Liso"
        '
        'AreaToolStripMenuItem1
        '
        Me.AreaToolStripMenuItem1.Name = "AreaToolStripMenuItem1"
        Me.AreaToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.AreaToolStripMenuItem1.Text = "Area"
        '
        'PiramideToolStripMenuItem
        '
        Me.PiramideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LisoToolStripMenuItem, Me.BaseToolStripMenuItem})
        Me.PiramideToolStripMenuItem.Image = CType(resources.GetObject("PiramideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PiramideToolStripMenuItem.Name = "PiramideToolStripMenuItem"
        Me.PiramideToolStripMenuItem.ShowShortcutKeys = False
        Me.PiramideToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.PiramideToolStripMenuItem.Text = "Pirámide"
        '
        'LisoToolStripMenuItem
        '
        Me.LisoToolStripMenuItem.Name = "LisoToolStripMenuItem"
        Me.LisoToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.LisoToolStripMenuItem.Text = "Liso"
        '
        'BaseToolStripMenuItem
        '
        Me.BaseToolStripMenuItem.Name = "BaseToolStripMenuItem"
        Me.BaseToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.BaseToolStripMenuItem.Text = "Base"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LineaToolStripMenuItem, Me.SPLineaToolStripMenuItem, Me.STEPLineaToolStripMenuItem, Me.ToolStripComboBox1})
        Me.ToolStripMenuItem32.Image = CType(resources.GetObject("ToolStripMenuItem32.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem32.Text = "Líneas"
        '
        'LineaToolStripMenuItem
        '
        Me.LineaToolStripMenuItem.Name = "LineaToolStripMenuItem"
        Me.LineaToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.LineaToolStripMenuItem.Text = "Línea"
        '
        'SPLineaToolStripMenuItem
        '
        Me.SPLineaToolStripMenuItem.Name = "SPLineaToolStripMenuItem"
        Me.SPLineaToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SPLineaToolStripMenuItem.Text = "SPLinea"
        '
        'STEPLineaToolStripMenuItem
        '
        Me.STEPLineaToolStripMenuItem.Name = "STEPLineaToolStripMenuItem"
        Me.STEPLineaToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.STEPLineaToolStripMenuItem.Text = "STEPLinea"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(85, 21)
        Me.ToolStripComboBox1.Text = "Grueso  línea"
        Me.ToolStripComboBox1.ToolTipText = "Ajuste de grosor para gráfico de línea"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(174, 6)
        '
        'CambiaRGBToolStripMenuItem
        '
        Me.CambiaRGBToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CambiaRGBToolStripMenuItem.Name = "CambiaRGBToolStripMenuItem"
        Me.CambiaRGBToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CambiaRGBToolStripMenuItem.Text = "Leyenda"
        Me.CambiaRGBToolStripMenuItem.ToolTipText = "Muestra / oculta la leyenda del gráfico"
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
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.CountItem = Nothing
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Left
        Me.BindingNavigator2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton6, Me.ToolStripSeparator2, Me.ToolStripButton13, Me.ToolStripButton12, Me.ToolStripButton14, Me.ToolStripButton16, Me.ToolStripButton15, Me.ToolStripSeparator3, Me.ToolStripButton9, Me.ToolStripButton8, Me.ToolStripButton10, Me.ToolStripButton7})
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 39)
        Me.BindingNavigator2.MoveFirstItem = Nothing
        Me.BindingNavigator2.MoveLastItem = Nothing
        Me.BindingNavigator2.MoveNextItem = Nothing
        Me.BindingNavigator2.MovePreviousItem = Nothing
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Nothing
        Me.BindingNavigator2.Size = New System.Drawing.Size(192, 505)
        Me.BindingNavigator2.TabIndex = 5
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoToolTip = False
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton1.Text = "Todos los datos de los conejos"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.AutoToolTip = False
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton6.Text = "Parejas y camadas"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(189, 6)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.AutoToolTip = False
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton13.Text = "Informe de conejos por sexo"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.AutoToolTip = False
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton12.Text = "Informe de conejos por jaulas"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.AutoToolTip = False
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton14.Text = "Informe de conejos por estado"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.AutoToolTip = False
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton16.Text = "Informe de conejos por raza"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.AutoToolTip = False
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton15.Text = "Informe de conejos comprados"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(189, 6)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.AutoToolTip = False
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton9.Text = "Informe de ventas  "
        Me.ToolStripButton9.ToolTipText = "Informe de ventas  (Textual y gráfico)"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.AutoToolTip = False
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton8.Text = "Informe de gastos"
        Me.ToolStripButton8.ToolTipText = "Informe de gastos  (Textual y gráfico)"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.AutoToolTip = False
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton10.Text = "Relación  ventas y gastos"
        Me.ToolStripButton10.ToolTipText = "Relación  ventas y gastos  (Textual y gráfico)"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.AutoToolTip = False
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(189, 36)
        Me.ToolStripButton7.Text = "Temporadas"
        Me.ToolStripButton7.Visible = False
        '
        'PajarosTableAdapter
        '
        Me.PajarosTableAdapter.ClearBeforeFill = True
        '
        'VentasTableAdapter
        '
        Me.VentasTableAdapter.ClearBeforeFill = True
        '
        'PajarosDataGridView
        '
        Me.PajarosDataGridView.AllowUserToAddRows = False
        Me.PajarosDataGridView.AutoGenerateColumns = False
        Me.PajarosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PajarosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn30, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46})
        Me.PajarosDataGridView.DataSource = Me.PajarosBindingSource
        Me.PajarosDataGridView.Location = New System.Drawing.Point(300, 133)
        Me.PajarosDataGridView.Name = "PajarosDataGridView"
        Me.PajarosDataGridView.Size = New System.Drawing.Size(209, 61)
        Me.PajarosDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDpajaros"
        Me.DataGridViewTextBoxColumn1.HeaderText = "IDpajaros"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Criador"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Criador"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Jaula"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Jaula"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Pajaro"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Pajaro"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Anilla"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Anilla"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Año"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Año"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Sexo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Variedad"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Variedad"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Estado"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Estado"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PrecioCompra"
        Me.DataGridViewTextBoxColumn10.HeaderText = "PrecioCompra"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PrecioVenta"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PrecioVenta"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Nota"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Nota"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Padres"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Padres"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Color"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Color"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Color2"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Color2"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Color3"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Color3"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "FechaNacimiento"
        Me.DataGridViewTextBoxColumn17.HeaderText = "FechaNacimiento"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Canto"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Canto"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Video"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Video"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Audio"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Audio"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Plumaje"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Plumaje"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Genetica"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Genetica"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Fisico"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Fisico"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Habito"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Habito"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Alimentacion"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Alimentacion"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Tratamiento"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Tratamiento"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Campo1"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Campo1"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Campo2"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Campo2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Campo3"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Campo3"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Marcar1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Marcar1"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Marcar2"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Marcar2"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "EnlacePajaro"
        Me.DataGridViewTextBoxColumn30.HeaderText = "EnlacePajaro"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Foto"
        Me.DataGridViewImageColumn1.HeaderText = "Foto"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "FTemporada"
        Me.DataGridViewTextBoxColumn31.HeaderText = "FTemporada"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "FCriador"
        Me.DataGridViewTextBoxColumn32.HeaderText = "FCriador"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "FPadre"
        Me.DataGridViewTextBoxColumn33.HeaderText = "FPadre"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "FPadreAnilla"
        Me.DataGridViewTextBoxColumn34.HeaderText = "FPadreAnilla"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "FPadreAño"
        Me.DataGridViewTextBoxColumn35.HeaderText = "FPadreAño"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "FPadreVariedad"
        Me.DataGridViewTextBoxColumn36.HeaderText = "FPadreVariedad"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "FPadreAbuelo"
        Me.DataGridViewTextBoxColumn37.HeaderText = "FPadreAbuelo"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "FPadreOtro500"
        Me.DataGridViewTextBoxColumn38.HeaderText = "FPadreOtro500"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "FPadre2Otro100"
        Me.DataGridViewTextBoxColumn39.HeaderText = "FPadre2Otro100"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "FMadre"
        Me.DataGridViewTextBoxColumn40.HeaderText = "FMadre"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "FMadreAnilla"
        Me.DataGridViewTextBoxColumn41.HeaderText = "FMadreAnilla"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "FMadreAño"
        Me.DataGridViewTextBoxColumn42.HeaderText = "FMadreAño"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "FMadreVariedad"
        Me.DataGridViewTextBoxColumn43.HeaderText = "FMadreVariedad"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "FMadreAbuelo"
        Me.DataGridViewTextBoxColumn44.HeaderText = "FMadreAbuelo"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "FMadreOtro500"
        Me.DataGridViewTextBoxColumn45.HeaderText = "FMadreOtro500"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "FMadre2Otro100"
        Me.DataGridViewTextBoxColumn46.HeaderText = "FMadre2Otro100"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'PajarosBindingSource
        '
        Me.PajarosBindingSource.DataMember = "Pajaros"
        Me.PajarosBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel6, Me.etiqueinfo, Me.contarprogre})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 544)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(892, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(98, 17)
        Me.ToolStripStatusLabel1.Text = "CuniCria  v1"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel6.Image = CType(resources.GetObject("ToolStripStatusLabel6.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel6.Margin = New System.Windows.Forms.Padding(30, 3, 0, 2)
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(82, 17)
        Me.ToolStripStatusLabel6.Text = "Informe . . ."
        '
        'etiqueinfo
        '
        Me.etiqueinfo.BackColor = System.Drawing.Color.Transparent
        Me.etiqueinfo.Image = CType(resources.GetObject("etiqueinfo.Image"), System.Drawing.Image)
        Me.etiqueinfo.Margin = New System.Windows.Forms.Padding(30, 3, 0, 2)
        Me.etiqueinfo.Name = "etiqueinfo"
        Me.etiqueinfo.Size = New System.Drawing.Size(64, 17)
        Me.etiqueinfo.Text = "Info . . ."
        '
        'contarprogre
        '
        Me.contarprogre.Margin = New System.Windows.Forms.Padding(40, 3, 1, 3)
        Me.contarprogre.Name = "contarprogre"
        Me.contarprogre.Size = New System.Drawing.Size(140, 18)
        Me.contarprogre.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(382, 133)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(62, 17)
        Me.ListBox1.TabIndex = 14
        '
        'VentasDataGridView
        '
        Me.VentasDataGridView.AllowUserToAddRows = False
        Me.VentasDataGridView.AutoGenerateColumns = False
        Me.VentasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VentasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn59})
        Me.VentasDataGridView.DataSource = Me.VentasBindingSource
        Me.VentasDataGridView.Location = New System.Drawing.Point(275, 173)
        Me.VentasDataGridView.Name = "VentasDataGridView"
        Me.VentasDataGridView.Size = New System.Drawing.Size(201, 42)
        Me.VentasDataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "IDventas"
        Me.DataGridViewTextBoxColumn47.HeaderText = "IDventas"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Criador"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Criador"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Fecha"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Cliente"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Cliente"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Variedad"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Variedad"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Anilla"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Anilla"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Año"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Año"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Sexo"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Importe"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Importe"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Nota"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Nota"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Otrodato"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Otrodato"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Otrodato2"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Otrodato2"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Marcar1"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Marcar1"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Marcar2"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Marcar2"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "EnlaceVentas"
        Me.DataGridViewTextBoxColumn59.HeaderText = "EnlaceVentas"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'VentasBindingSource
        '
        Me.VentasBindingSource.DataMember = "Ventas"
        Me.VentasBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'GastosTableAdapter
        '
        Me.GastosTableAdapter.ClearBeforeFill = True
        '
        'GastosDataGridView
        '
        Me.GastosDataGridView.AllowUserToAddRows = False
        Me.GastosDataGridView.AutoGenerateColumns = False
        Me.GastosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GastosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6})
        Me.GastosDataGridView.DataSource = Me.GastosBindingSource
        Me.GastosDataGridView.Location = New System.Drawing.Point(274, 221)
        Me.GastosDataGridView.Name = "GastosDataGridView"
        Me.GastosDataGridView.Size = New System.Drawing.Size(202, 77)
        Me.GastosDataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "IDgastos"
        Me.DataGridViewTextBoxColumn60.HeaderText = "IDgastos"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Fecha"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Cantidad"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Cantidad"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Catergoria"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Catergoria"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "SubCategoria"
        Me.DataGridViewTextBoxColumn64.HeaderText = "SubCategoria"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Nota"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Nota"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Importe"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Importe"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "Año"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Año"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "OtroDato"
        Me.DataGridViewTextBoxColumn68.HeaderText = "OtroDato"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "OtroDato2"
        Me.DataGridViewTextBoxColumn69.HeaderText = "OtroDato2"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "EnlaceGastos"
        Me.DataGridViewTextBoxColumn70.HeaderText = "EnlaceGastos"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Marca1"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Marca1"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "Marca2"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Marca2"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'GastosBindingSource
        '
        Me.GastosBindingSource.DataMember = "Gastos"
        Me.GastosBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'TemporadaTableAdapter
        '
        Me.TemporadaTableAdapter.ClearBeforeFill = True
        '
        'TemporadaDataGridView
        '
        Me.TemporadaDataGridView.AllowUserToAddRows = False
        Me.TemporadaDataGridView.AutoGenerateColumns = False
        Me.TemporadaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TemporadaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn73, Me.DataGridViewCheckBoxColumn7})
        Me.TemporadaDataGridView.DataSource = Me.TemporadaBindingSource
        Me.TemporadaDataGridView.Location = New System.Drawing.Point(274, 262)
        Me.TemporadaDataGridView.Name = "TemporadaDataGridView"
        Me.TemporadaDataGridView.Size = New System.Drawing.Size(200, 36)
        Me.TemporadaDataGridView.TabIndex = 141
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "año"
        Me.DataGridViewTextBoxColumn73.HeaderText = "año"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "marcaraño"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "marcaraño"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'ParejasTableAdapter
        '
        Me.ParejasTableAdapter.ClearBeforeFill = True
        '
        'PuestasTableAdapter
        '
        Me.PuestasTableAdapter.ClearBeforeFill = True
        '
        'CriasTableAdapter
        '
        Me.CriasTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.MenuStrip1.Location = New System.Drawing.Point(192, 39)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(700, 24)
        Me.MenuStrip1.TabIndex = 142
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(65, 20)
        Me.ToolStripMenuItem6.Text = "Borrar"
        Me.ToolStripMenuItem6.ToolTipText = "Borrar fila seleccionada"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(78, 20)
        Me.ToolStripMenuItem7.Text = "Formato "
        Me.ToolStripMenuItem7.ToolTipText = "Formato del informe"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView1.ColumnHeadersHeight = 21
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nodrizanumero, Me.nodrizajaula, Me.nodrizanota, Me.Obserevacion, Me.DataGridViewTextBoxColumn71, Me.Otrodato2, Me.NumeroHuevoDataGridViewTextBoxColumn, Me.FechaPuestaDataGridViewTextBoxColumn, Me.OvoscopioDataGridViewTextBoxColumn, Me.FechaNacerDataGridViewTextBoxColumn, Me.EstadoDataGridViewTextBoxColumn, Me.FechaAnillarDataGridViewTextBoxColumn, Me.FechaSalirDataGridViewTextBoxColumn, Me.Marcar2DataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.CriasBindingSource
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridView1.Location = New System.Drawing.Point(276, 100)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 27
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(200, 38)
        Me.DataGridView1.TabIndex = 120
        '
        'nodrizanumero
        '
        Me.nodrizanumero.DataPropertyName = "nodrizanumero"
        Me.nodrizanumero.HeaderText = "nodrizanumero"
        Me.nodrizanumero.Name = "nodrizanumero"
        Me.nodrizanumero.Visible = False
        '
        'nodrizajaula
        '
        Me.nodrizajaula.DataPropertyName = "nodrizajaula"
        Me.nodrizajaula.HeaderText = "nodrizajaula"
        Me.nodrizajaula.Name = "nodrizajaula"
        Me.nodrizajaula.Visible = False
        '
        'nodrizanota
        '
        Me.nodrizanota.DataPropertyName = "nodrizanota"
        Me.nodrizanota.HeaderText = "nodrizanota"
        Me.nodrizanota.Name = "nodrizanota"
        Me.nodrizanota.Visible = False
        '
        'Obserevacion
        '
        Me.Obserevacion.DataPropertyName = "Obserevacion"
        Me.Obserevacion.HeaderText = "Obserevacion"
        Me.Obserevacion.Name = "Obserevacion"
        Me.Obserevacion.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "nodrizajaula"
        Me.DataGridViewTextBoxColumn71.HeaderText = "nodrizajaula"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'Otrodato2
        '
        Me.Otrodato2.DataPropertyName = "Otrodato2"
        Me.Otrodato2.HeaderText = "Otrodato2"
        Me.Otrodato2.Name = "Otrodato2"
        Me.Otrodato2.Visible = False
        '
        'NumeroHuevoDataGridViewTextBoxColumn
        '
        Me.NumeroHuevoDataGridViewTextBoxColumn.ContextMenuStrip = Me.ContextMenuStrip2
        Me.NumeroHuevoDataGridViewTextBoxColumn.DataPropertyName = "NumeroHuevo"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Firebrick
        Me.NumeroHuevoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle50
        Me.NumeroHuevoDataGridViewTextBoxColumn.HeaderText = "Nº-"
        Me.NumeroHuevoDataGridViewTextBoxColumn.Name = "NumeroHuevoDataGridViewTextBoxColumn"
        Me.NumeroHuevoDataGridViewTextBoxColumn.ToolTipText = "Numero identificativo del huevo"
        Me.NumeroHuevoDataGridViewTextBoxColumn.Width = 73
        '
        'FechaPuestaDataGridViewTextBoxColumn
        '
        Me.FechaPuestaDataGridViewTextBoxColumn.ContextMenuStrip = Me.ContextMenuStrip2
        Me.FechaPuestaDataGridViewTextBoxColumn.DataPropertyName = "FechaPuesta"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FechaPuestaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle51
        Me.FechaPuestaDataGridViewTextBoxColumn.HeaderText = "F.Puesta"
        Me.FechaPuestaDataGridViewTextBoxColumn.Name = "FechaPuestaDataGridViewTextBoxColumn"
        Me.FechaPuestaDataGridViewTextBoxColumn.ReadOnly = True
        Me.FechaPuestaDataGridViewTextBoxColumn.ToolTipText = "Fecha de la puesta"
        Me.FechaPuestaDataGridViewTextBoxColumn.Width = 74
        '
        'OvoscopioDataGridViewTextBoxColumn
        '
        Me.OvoscopioDataGridViewTextBoxColumn.ContextMenuStrip = Me.ContextMenuStrip2
        Me.OvoscopioDataGridViewTextBoxColumn.DataPropertyName = "Ovoscopio"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OvoscopioDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle28
        Me.OvoscopioDataGridViewTextBoxColumn.HeaderText = "Ovoscopio"
        Me.OvoscopioDataGridViewTextBoxColumn.Name = "OvoscopioDataGridViewTextBoxColumn"
        Me.OvoscopioDataGridViewTextBoxColumn.ReadOnly = True
        Me.OvoscopioDataGridViewTextBoxColumn.ToolTipText = "Fecha mirar fertilidad"
        Me.OvoscopioDataGridViewTextBoxColumn.Width = 73
        '
        'FechaNacerDataGridViewTextBoxColumn
        '
        Me.FechaNacerDataGridViewTextBoxColumn.ContextMenuStrip = Me.ContextMenuStrip2
        Me.FechaNacerDataGridViewTextBoxColumn.DataPropertyName = "FechaNacer"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FechaNacerDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.FechaNacerDataGridViewTextBoxColumn.HeaderText = "F.Nacer"
        Me.FechaNacerDataGridViewTextBoxColumn.Name = "FechaNacerDataGridViewTextBoxColumn"
        Me.FechaNacerDataGridViewTextBoxColumn.ReadOnly = True
        Me.FechaNacerDataGridViewTextBoxColumn.ToolTipText = "Fecha para nacer"
        Me.FechaNacerDataGridViewTextBoxColumn.Width = 74
        '
        'EstadoDataGridViewTextBoxColumn
        '
        Me.EstadoDataGridViewTextBoxColumn.ContextMenuStrip = Me.ContextMenuStrip2
        Me.EstadoDataGridViewTextBoxColumn.DataPropertyName = "Estado"
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.MediumBlue
        Me.EstadoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle35
        Me.EstadoDataGridViewTextBoxColumn.HeaderText = "Estado"
        Me.EstadoDataGridViewTextBoxColumn.Name = "EstadoDataGridViewTextBoxColumn"
        Me.EstadoDataGridViewTextBoxColumn.ToolTipText = "Estado del huevo"
        Me.EstadoDataGridViewTextBoxColumn.Width = 73
        '
        'FechaAnillarDataGridViewTextBoxColumn
        '
        Me.FechaAnillarDataGridViewTextBoxColumn.ContextMenuStrip = Me.ContextMenuStrip2
        Me.FechaAnillarDataGridViewTextBoxColumn.DataPropertyName = "FechaAnillar"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.LemonChiffon
        Me.FechaAnillarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle31
        Me.FechaAnillarDataGridViewTextBoxColumn.HeaderText = "F.Anillar"
        Me.FechaAnillarDataGridViewTextBoxColumn.Name = "FechaAnillarDataGridViewTextBoxColumn"
        Me.FechaAnillarDataGridViewTextBoxColumn.ReadOnly = True
        Me.FechaAnillarDataGridViewTextBoxColumn.ToolTipText = "Fecha para anillar"
        Me.FechaAnillarDataGridViewTextBoxColumn.Width = 73
        '
        'FechaSalirDataGridViewTextBoxColumn
        '
        Me.FechaSalirDataGridViewTextBoxColumn.ContextMenuStrip = Me.ContextMenuStrip2
        Me.FechaSalirDataGridViewTextBoxColumn.DataPropertyName = "FechaSalir"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FechaSalirDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle37
        Me.FechaSalirDataGridViewTextBoxColumn.HeaderText = "F.Separar"
        Me.FechaSalirDataGridViewTextBoxColumn.Name = "FechaSalirDataGridViewTextBoxColumn"
        Me.FechaSalirDataGridViewTextBoxColumn.ReadOnly = True
        Me.FechaSalirDataGridViewTextBoxColumn.ToolTipText = "Fecha para separarlos del criador"
        Me.FechaSalirDataGridViewTextBoxColumn.Width = 74
        '
        'Marcar2DataGridViewCheckBoxColumn
        '
        Me.Marcar2DataGridViewCheckBoxColumn.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Marcar2DataGridViewCheckBoxColumn.DataPropertyName = "Marcar2"
        Me.Marcar2DataGridViewCheckBoxColumn.HeaderText = "Nacidos"
        Me.Marcar2DataGridViewCheckBoxColumn.Name = "Marcar2DataGridViewCheckBoxColumn"
        Me.Marcar2DataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Marcar2DataGridViewCheckBoxColumn.ToolTipText = "Marcar si la cría ha sobrevivido y es un ejemplar más del criadero"
        Me.Marcar2DataGridViewCheckBoxColumn.Width = 73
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
        'AxMonthView1
        '
        Me.AxMonthView1.Location = New System.Drawing.Point(289, 344)
        Me.AxMonthView1.Name = "AxMonthView1"
        Me.AxMonthView1.OcxState = CType(resources.GetObject("AxMonthView1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView1.Size = New System.Drawing.Size(166, 158)
        Me.AxMonthView1.TabIndex = 6
        '
        'Informes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.BindingNavigator2)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.AxMonthView1)
        Me.Controls.Add(Me.PuestasDataGridView)
        Me.Controls.Add(Me.CriasDataGridView)
        Me.Controls.Add(Me.TemporadaDataGridView)
        Me.Controls.Add(Me.ParejasDataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.VentasDataGridView)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.GastosDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PajarosDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Informes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informes del criadero"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.TemporadaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuestasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParejasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuestasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParejasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.PajarosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PajarosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.VentasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemporadaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
