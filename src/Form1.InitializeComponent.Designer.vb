Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AviCDatosDataSet = New CuniCriav1.AviCDatosDataSet()
        Me.PajarosBindingSource = New RegistroBindingSource(Me.components)
        Me.PajarosTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.PajarosTableAdapter()
        Me.TableAdapterManager = New CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager()
        Me.ParejasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParejasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.ParejasTableAdapter()
        Me.NodrizasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NodrizasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.NodrizasTableAdapter()
        Me.VentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VentasTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.VentasTableAdapter()
        Me.LogotipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogotipoTableAdapter = New CuniCriav1.AviCDatosDataSetTableAdapters.logotipoTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuevaAveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.EliminarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ActualizarToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimirTodoElRegistroDAvesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImrimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorratripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Buscarsdi = New System.Windows.Forms.ToolStripMenuItem()
        Me.Criadorsdi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PájaroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnillaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox10 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AñoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox11 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VariedadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox12 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox13 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox14 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PadresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox15 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.ActualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParejasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BajasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.AmpliarRegistroAvesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopiaDeSeguridadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.VisorDeImagenesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculadoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CantoÓVideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AviarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrataminetoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PadresToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimirFichaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BajasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CriadoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoríasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VariedadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivaSonido = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlternarCol = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpcionesParaImprimirElRegistroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox16 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TodolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.CriadorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JaulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PájaroToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnillaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AñoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SexoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VariedadToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstadoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PadresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstadoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.geraimpriclolr = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformeCentrado = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrientaciónVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox17 = New System.Windows.Forms.ToolStripTextBox()
        Me.GuardarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MostAvesC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlIniciar = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsuarFmoneda = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox12 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.EuroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DolarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.Guasimmoneda = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripestaña = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConserPosición = New System.Windows.Forms.ToolStripMenuItem()
        Me.Guardposi = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestablecerT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Laágenesdatos = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lgenecarpeta = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SinSkinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.XPAzulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XPOlivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XPROYALEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.OfficeAzulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeNegroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeSilverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.VistaAzulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VistaNegroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VistaSilverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AeroAzulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AeroNegroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AeroSilverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MacOSXLeopardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MacOSXiTunesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MacOSXBrushedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.RestablecerValoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DejanosTuCo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.CuniCriaToolStripMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ParejasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GastosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformesDelAviarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton38 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.PajarosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ayudas = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RegistroContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevaAvepop = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarCambiosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Actualizarpop = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarEnLaSelecciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MachosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HembrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndeterminadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerSeleccionadoSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LíneasVerticalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SinLíneasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SexarContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sexo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.estado = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PersonalizadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.PropioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompradoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CedidoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegaladoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesconozidoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CapturadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MuertoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.fotosAve = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuardarCambiosEnLasFotosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.RestablecerCalidadDeImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator()
        Me.CambiarColor23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoCriador = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeshacerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.NombreDelAviarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertarLogoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarDatosDelCriadorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarLogoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuGenetica = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BorrarLaEtiquetaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarTodasLasEtiquetasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.PegarPortapapelesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menupedigri = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AgregarAveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarEtiquetaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerDesendenciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopiarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.eliminarfotoave = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EliminarDeLaCarpetaLaFotoDelAveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.imagecliente = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FichaConImagenDelConejoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SinImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Contcausas = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MueteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DanaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdopciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PajarosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FechaNacimiento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FPadre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FPadreAnilla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FPadreVariedad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FMadre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FMadreAnilla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FMadreVariedad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.IDpajarosTextBox = New System.Windows.Forms.TextBox()
        Me.PajaroTextBox = New System.Windows.Forms.TextBox()
        Me.JaulaTextBox = New System.Windows.Forms.TextBox()
        Me.CriadorTextBox = New System.Windows.Forms.TextBox()
        Me.FechaNacimientoTextBox = New System.Windows.Forms.TextBox()
        Me.SexoTextBox = New System.Windows.Forms.TextBox()
        Me.VariedadTextBox = New System.Windows.Forms.TextBox()
        Me.EstadoTextBox = New System.Windows.Forms.TextBox()
        Me.PadresTextBox = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AnillaTextBox = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AñoTextBox = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PrecioCompraTextBox = New System.Windows.Forms.TextBox()
        Me.NotaTextBox = New System.Windows.Forms.TextBox()
        Me.foco = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PadresTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FPadreTextBox = New System.Windows.Forms.TextBox()
        Me.FPadreAnillaTextBox = New System.Windows.Forms.TextBox()
        Me.FPadreAñoTextBox = New System.Windows.Forms.TextBox()
        Me.FPadreVariedadTextBox = New System.Windows.Forms.TextBox()
        Me.FPadreAbueloTextBox = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.FPadreOtro500TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.FMadreTextBox = New System.Windows.Forms.TextBox()
        Me.FMadreAnillaTextBox = New System.Windows.Forms.TextBox()
        Me.FMadreAñoTextBox = New System.Windows.Forms.TextBox()
        Me.FMadreVariedadTextBox = New System.Windows.Forms.TextBox()
        Me.FMadreAbueloTextBox = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.FMadreOtro500TextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.texhijo = New System.Windows.Forms.TextBox()
        Me.Texmpadre = New System.Windows.Forms.TextBox()
        Me.Texmadre = New System.Windows.Forms.TextBox()
        Me.Campo3TextBox = New System.Windows.Forms.TextBox()
        Me.FCriadorTextBox = New System.Windows.Forms.TextBox()
        Me.FMadre2Otro100TextBox = New System.Windows.Forms.TextBox()
        Me.FPadre2Otro100TextBox = New System.Windows.Forms.TextBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.padreuno = New System.Windows.Forms.TextBox()
        Me.madreuno = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.fotoAve = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TrackBar1ave = New System.Windows.Forms.TrackBar()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TrackBar2ave = New System.Windows.Forms.TrackBar()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TrackBar3ave = New System.Windows.Forms.TrackBar()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CantoTextBox = New System.Windows.Forms.TextBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.ImageLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.AxMonthView1 = New AxMSComCtl2.AxMonthView()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PlumajeTextBox = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.FisicoTextBox = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.HabitoTextBox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.AlimentacionTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TratamientoTextBox = New System.Windows.Forms.TextBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.VentasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.NodrizasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.imagimprime = New System.Windows.Forms.PictureBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumeroLicencia = New System.Windows.Forms.Label()
        Me.controlaskin = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.largotexto = New System.Windows.Forms.TextBox()
        Me.ColorDeAnilla = New System.Windows.Forms.ColorDialog()
        Me.ColorAlternar = New System.Windows.Forms.ColorDialog()
        Me.OsSkin1 = New SkinSoft.OSSkin.OSSkin(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PajarosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParejasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NodrizasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogotipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PajarosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PajarosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fotoAve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1ave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2ave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3ave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VentasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NodrizasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imagimprime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.BindingNavigator1.SuspendLayout()
        Me.PajarosBindingNavigator.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.RegistroContext.SuspendLayout()
        Me.SexarContext.SuspendLayout()
        Me.Sexo.SuspendLayout()
        Me.estado.SuspendLayout()
        Me.fotosAve.SuspendLayout()
        Me.LogoCriador.SuspendLayout()
        Me.MenuGenetica.SuspendLayout()
        Me.menupedigri.SuspendLayout()
        Me.eliminarfotoave.SuspendLayout()
        Me.imagecliente.SuspendLayout()
        Me.Contcausas.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

    Private Sub InitializeComponentPart2()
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
        Me.TableAdapterManager.logotipoTableAdapter = Me.LogotipoTableAdapter
        Me.TableAdapterManager.NodrizasTableAdapter = Me.NodrizasTableAdapter
        Me.TableAdapterManager.NuevaTableAdapter = Nothing
        Me.TableAdapterManager.PajarosTableAdapter = Me.PajarosTableAdapter
        Me.TableAdapterManager.ParejasTableAdapter = Me.ParejasTableAdapter
        Me.TableAdapterManager.PuestasTableAdapter = Nothing
        Me.TableAdapterManager.SbcategoriaTableAdapter = Nothing
        Me.TableAdapterManager.temporadaTableAdapter = Nothing
        Me.TableAdapterManager.TratamientosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VariedadesTableAdapter = Nothing
        Me.TableAdapterManager.VentasTableAdapter = Me.VentasTableAdapter
        '
        'ParejasBindingSource
        '
        Me.ParejasBindingSource.DataMember = "Parejas"
        Me.ParejasBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'ParejasTableAdapter
        '
        Me.ParejasTableAdapter.ClearBeforeFill = True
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
        'VentasBindingSource
        '
        Me.VentasBindingSource.DataMember = "Ventas"
        Me.VentasBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'VentasTableAdapter
        '
        Me.VentasTableAdapter.ClearBeforeFill = True
        '
        'LogotipoBindingSource
        '
        Me.LogotipoBindingSource.DataMember = "logotipo"
        Me.LogotipoBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'LogotipoTableAdapter
        '
        Me.LogotipoTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 20
        '
        'Timer2
        '
        Me.Timer2.Interval = 20
        '
        'Timer3
        '
        Me.Timer3.Interval = 500
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = ""
        Me.OpenFileDialog2.Filter = "Imágenes|*.jpg;*.jpeg;*.bmp;*.gif;*.png|Todos los archivos|*.*"
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Informe CuniCria"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem32, Me.BorratripMenuItem, Me.ImagenToolStripMenuItem, Me.Buscarsdi, Me.VerToolStripMenuItem, Me.ToolStripMenuItem38, Me.OpcionesToolStripMenuItem, Me.WebToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 0
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevaAveToolStripMenuItem1, Me.ToolStripMenuItem33, Me.ToolStripSeparator23, Me.EliminarToolStripMenuItem1, Me.ToolStripSeparator24, Me.ActualizarToolStripMenuItem2, Me.ImprimirTodoElRegistroDAvesToolStripMenuItem, Me.ImrimToolStripMenuItem, Me.ToolStripMenuItem54, Me.ToolStripSeparator25, Me.SalirToolStripMenuItem1})
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Text = "Archivo"
        '
        'NuevaAveToolStripMenuItem1
        '
        Me.NuevaAveToolStripMenuItem1.Name = "NuevaAveToolStripMenuItem1"
        Me.NuevaAveToolStripMenuItem1.Text = "Nuevo conejo"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Text = "Guardar cambios"
        '
        'ToolStripSeparator23
        '
        '
        'EliminarToolStripMenuItem1
        '
        Me.EliminarToolStripMenuItem1.Name = "EliminarToolStripMenuItem1"
        Me.EliminarToolStripMenuItem1.Text = "Eliminar conejo"
        '
        'ToolStripSeparator24
        '
        '
        'ActualizarToolStripMenuItem2
        '
        Me.ActualizarToolStripMenuItem2.Name = "ActualizarToolStripMenuItem2"
        Me.ActualizarToolStripMenuItem2.Text = "Impresoras"
        '
        'ImprimirTodoElRegistroDAvesToolStripMenuItem
        '
        Me.ImprimirTodoElRegistroDAvesToolStripMenuItem.Name = "ImprimirTodoElRegistroDAvesToolStripMenuItem"
        Me.ImprimirTodoElRegistroDAvesToolStripMenuItem.Text = "Imprimir todo el registro de conejos"
        '
        'ImrimToolStripMenuItem
        '
        Me.ImrimToolStripMenuItem.Name = "ImrimToolStripMenuItem"
        Me.ImrimToolStripMenuItem.Text = "Imprimir seleccionado"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Text = "Imprimir ficha del conejo"
        '
        'ToolStripSeparator25
        '
        '
        'SalirToolStripMenuItem1
        '
        Me.SalirToolStripMenuItem1.Name = "SalirToolStripMenuItem1"
        Me.SalirToolStripMenuItem1.Text = "Salir"
        '
        'BorratripMenuItem
        '
        Me.BorratripMenuItem.Name = "BorratripMenuItem"
        Me.BorratripMenuItem.Text = "Registro"
        '
        'ImagenToolStripMenuItem
        '
        Me.ImagenToolStripMenuItem.Name = "ImagenToolStripMenuItem"
        Me.ImagenToolStripMenuItem.Text = "Imagen"
        '
        'Buscarsdi
        '
        Me.Buscarsdi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Criadorsdi, Me.PájaroToolStripMenuItem, Me.AnillaToolStripMenuItem, Me.AñoToolStripMenuItem, Me.VariedadToolStripMenuItem, Me.EstadoToolStripMenuItem, Me.CostoToolStripMenuItem, Me.PadresToolStripMenuItem, Me.ToolStripSeparator28, Me.ActualizarToolStripMenuItem})
        Me.Buscarsdi.Name = "Buscarsdi"
        Me.Buscarsdi.Text = "Buscar"
        '
        'Criadorsdi
        '
        Me.Criadorsdi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox8, Me.ToolStripMenuItem31})
        Me.Criadorsdi.Name = "Criadorsdi"
        Me.Criadorsdi.Text = "Afijo-criador"
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox8.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        '
        'PájaroToolStripMenuItem
        '
        Me.PájaroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox9, Me.ToolStripMenuItem34})
        Me.PájaroToolStripMenuItem.Name = "PájaroToolStripMenuItem"
        Me.PájaroToolStripMenuItem.Text = "Conejo"
        '
        'ToolStripTextBox9
        '
        Me.ToolStripTextBox9.Name = "ToolStripTextBox9"
        Me.ToolStripTextBox9.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox9.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        '
        'AnillaToolStripMenuItem
        '
        Me.AnillaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox10, Me.ToolStripMenuItem35})
        Me.AnillaToolStripMenuItem.Name = "AnillaToolStripMenuItem"
        Me.AnillaToolStripMenuItem.Text = "MicroChip"
        '
        'ToolStripTextBox10
        '
        Me.ToolStripTextBox10.Name = "ToolStripTextBox10"
        Me.ToolStripTextBox10.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox10.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        '
        'AñoToolStripMenuItem
        '
        Me.AñoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox11, Me.ToolStripMenuItem36})
        Me.AñoToolStripMenuItem.Name = "AñoToolStripMenuItem"
        Me.AñoToolStripMenuItem.Text = "Tatoo"
        '
        'ToolStripTextBox11
        '
        Me.ToolStripTextBox11.Name = "ToolStripTextBox11"
        Me.ToolStripTextBox11.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox11.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        '
        'VariedadToolStripMenuItem
        '
        Me.VariedadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox12, Me.ToolStripMenuItem37})
        Me.VariedadToolStripMenuItem.Name = "VariedadToolStripMenuItem"
        Me.VariedadToolStripMenuItem.Text = "Raza"
        '
        'ToolStripTextBox12
        '
        Me.ToolStripTextBox12.Name = "ToolStripTextBox12"
        Me.ToolStripTextBox12.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox12.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        '
        'EstadoToolStripMenuItem
        '
        Me.EstadoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox13, Me.ToolStripMenuItem39})
        Me.EstadoToolStripMenuItem.Name = "EstadoToolStripMenuItem"
        Me.EstadoToolStripMenuItem.Text = "Estado"
        '
        'ToolStripTextBox13
        '
        Me.ToolStripTextBox13.Name = "ToolStripTextBox13"
        Me.ToolStripTextBox13.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox13.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        '
        'CostoToolStripMenuItem
        '
        Me.CostoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox14, Me.ToolStripMenuItem42})
        Me.CostoToolStripMenuItem.Name = "CostoToolStripMenuItem"
        Me.CostoToolStripMenuItem.Text = "Costo"
        '
        'ToolStripTextBox14
        '
        Me.ToolStripTextBox14.Name = "ToolStripTextBox14"
        Me.ToolStripTextBox14.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox14.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        '
        'PadresToolStripMenuItem
        '
        Me.PadresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox15, Me.ToolStripMenuItem43})
        Me.PadresToolStripMenuItem.Name = "PadresToolStripMenuItem"
        Me.PadresToolStripMenuItem.Text = "Padres"
        '
        'ToolStripTextBox15
        '
        Me.ToolStripTextBox15.Name = "ToolStripTextBox15"
        Me.ToolStripTextBox15.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox15.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        '
        'ToolStripSeparator28
        '
        '
        'ActualizarToolStripMenuItem
        '
        Me.ActualizarToolStripMenuItem.Name = "ActualizarToolStripMenuItem"
        Me.ActualizarToolStripMenuItem.Text = "Actualizar"
        '
        'VerToolStripMenuItem
        '
        Me.VerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem48, Me.ToolStripMenuItem49, Me.ToolStripMenuItem51, Me.ParejasToolStripMenuItem1, Me.ToolStripMenuItem17, Me.BajasToolStripMenuItem1, Me.ToolStripSeparator30, Me.AmpliarRegistroAvesToolStripMenuItem, Me.CopiaDeSeguridadToolStripMenuItem, Me.ToolStripSeparator31, Me.VisorDeImagenesToolStripMenuItem, Me.CalculadoraToolStripMenuItem, Me.ToolStripMenuItem55})
        Me.VerToolStripMenuItem.Name = "VerToolStripMenuItem"
        Me.VerToolStripMenuItem.Text = "Ver"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Text = "Parejas, camadas y crías"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Text = "Gastos y ventas"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Text = "Informes del criadero"
        '
        'ParejasToolStripMenuItem1
        '
        Me.ParejasToolStripMenuItem1.Name = "ParejasToolStripMenuItem1"
        Me.ParejasToolStripMenuItem1.Text = "Parejas registradas"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Text = "Facturación"
        '
        'BajasToolStripMenuItem1
        '
        Me.BajasToolStripMenuItem1.Name = "BajasToolStripMenuItem1"
        Me.BajasToolStripMenuItem1.Text = "Registro de bajas"
        '
        'ToolStripSeparator30
        '
        '
        'AmpliarRegistroAvesToolStripMenuItem
        '
        Me.AmpliarRegistroAvesToolStripMenuItem.Name = "AmpliarRegistroAvesToolStripMenuItem"
        Me.AmpliarRegistroAvesToolStripMenuItem.Text = "Ampliar registro de conejos"
        '
        'CopiaDeSeguridadToolStripMenuItem
        '
        Me.CopiaDeSeguridadToolStripMenuItem.Name = "CopiaDeSeguridadToolStripMenuItem"
        Me.CopiaDeSeguridadToolStripMenuItem.Text = "Copia de seguridad"
        '
        'ToolStripSeparator31
        '
        '
        'VisorDeImagenesToolStripMenuItem
        '
        Me.VisorDeImagenesToolStripMenuItem.Name = "VisorDeImagenesToolStripMenuItem"
        Me.VisorDeImagenesToolStripMenuItem.Text = "Visor de imágenes"
        '
        'CalculadoraToolStripMenuItem
        '
        Me.CalculadoraToolStripMenuItem.Name = "CalculadoraToolStripMenuItem"
        Me.CalculadoraToolStripMenuItem.Text = "Calculadora"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem56, Me.CantoÓVideoToolStripMenuItem, Me.ToolStripMenuItem46, Me.AviarioToolStripMenuItem, Me.TrataminetoToolStripMenuItem, Me.ToolStripMenuItem57, Me.ToolStripMenuItem47, Me.PadresToolStripMenuItem2, Me.ImprimirFichaToolStripMenuItem, Me.BajasToolStripMenuItem, Me.ToolStripMenuItem8})
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Text = "Pestañas"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Text = "Conejo"
        '
        'CantoÓVideoToolStripMenuItem
        '
        Me.CantoÓVideoToolStripMenuItem.Name = "CantoÓVideoToolStripMenuItem"
        Me.CantoÓVideoToolStripMenuItem.Text = "Padres"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Text = "Imagen"
        '
        'AviarioToolStripMenuItem
        '
        Me.AviarioToolStripMenuItem.Name = "AviarioToolStripMenuItem"
        Me.AviarioToolStripMenuItem.Text = "Criador"
        '
        'TrataminetoToolStripMenuItem
        '
        Me.TrataminetoToolStripMenuItem.Name = "TrataminetoToolStripMenuItem"
        Me.TrataminetoToolStripMenuItem.Text = "Tratamiento"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Text = "Genética"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Text = "Cliente"
        '
        'PadresToolStripMenuItem2
        '
        Me.PadresToolStripMenuItem2.Name = "PadresToolStripMenuItem2"
        Me.PadresToolStripMenuItem2.Text = "Venta"
        '
        'ImprimirFichaToolStripMenuItem
        '
        Me.ImprimirFichaToolStripMenuItem.Name = "ImprimirFichaToolStripMenuItem"
        Me.ImprimirFichaToolStripMenuItem.Text = "Ficha"
        '
        'BajasToolStripMenuItem
        '
        Me.BajasToolStripMenuItem.Name = "BajasToolStripMenuItem"
        Me.BajasToolStripMenuItem.Text = "Bajas"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "Imprimir pedigrí"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CriadoresToolStripMenuItem, Me.ClientesToolStripMenuItem, Me.CategoríasToolStripMenuItem, Me.VariedadesToolStripMenuItem})
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Text = "Datos"
        '
        'CriadoresToolStripMenuItem
        '
        Me.CriadoresToolStripMenuItem.Name = "CriadoresToolStripMenuItem"
        Me.CriadoresToolStripMenuItem.Text = "Criadores"
        '
        'ClientesToolStripMenuItem
        '
        Me.ClientesToolStripMenuItem.Name = "ClientesToolStripMenuItem"
        Me.ClientesToolStripMenuItem.Text = "Clientes"
        '
        'CategoríasToolStripMenuItem
        '
        Me.CategoríasToolStripMenuItem.Name = "CategoríasToolStripMenuItem"
        Me.CategoríasToolStripMenuItem.Text = "Categorías de gastos"
        '
        'VariedadesToolStripMenuItem
        '
        Me.VariedadesToolStripMenuItem.Name = "VariedadesToolStripMenuItem"
        Me.VariedadesToolStripMenuItem.Text = "Razas"
        '
        'OpcionesToolStripMenuItem
        '
        Me.OpcionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActivaSonido, Me.AlternarCol, Me.ToolStripSeparator1, Me.OpcionesParaImprimirElRegistroToolStripMenuItem, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.geraimpriclolr, Me.InformeCentrado, Me.OrientaciónVerticalToolStripMenuItem, Me.ToolStripMenuItem27, Me.ToolStripSeparator2, Me.MostAvesC, Me.ToolStripMenuItem60, Me.AlIniciar, Me.UsuarFmoneda, Me.ToolStripestaña, Me.ConserPosición, Me.Guardposi, Me.RestablecerT, Me.ToolStripMenuItem20, Me.SkinToolStripMenuItem, Me.ToolStripSeparator26, Me.RestablecerValoresToolStripMenuItem})
        Me.OpcionesToolStripMenuItem.Name = "OpcionesToolStripMenuItem"
        Me.OpcionesToolStripMenuItem.Text = "Opciones"
        '
        'ActivaSonido
        '
        Me.ActivaSonido.CheckOnClick = True
        Me.ActivaSonido.Name = "ActivaSonido"
        Me.ActivaSonido.Text = "Activar sonidos"
        '
        'AlternarCol
        '
        Me.AlternarCol.Name = "AlternarCol"
        Me.AlternarCol.Text = "Color alterno de las filas"
        '
        'ToolStripSeparator1
        '
        '
        'OpcionesParaImprimirElRegistroToolStripMenuItem
        '
        Me.OpcionesParaImprimirElRegistroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem44, Me.ToolStripTextBox16, Me.ToolStripMenuItem45, Me.TodolStripMenuItem, Me.ToolStripSeparator29, Me.CriadorToolStripMenuItem, Me.JaulaToolStripMenuItem, Me.PájaroToolStripMenuItem1, Me.AnillaToolStripMenuItem1, Me.AñoToolStripMenuItem1, Me.SexoToolStripMenuItem, Me.VariedadToolStripMenuItem1, Me.EstadoToolStripMenuItem1, Me.CostoToolStripMenuItem1, Me.PadresToolStripMenuItem1, Me.EstadoToolStripMenuItem2})
        Me.OpcionesParaImprimirElRegistroToolStripMenuItem.Name = "OpcionesParaImprimirElRegistroToolStripMenuItem"
        Me.OpcionesParaImprimirElRegistroToolStripMenuItem.Text = "Opciones para imprimir el registro"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Text = "Guardar el título del informe"
        '
        'ToolStripTextBox16
        '
        Me.ToolStripTextBox16.Name = "ToolStripTextBox16"
        Me.ToolStripTextBox16.Size = New System.Drawing.Size(200, 23)
        Me.ToolStripTextBox16.Text = "Registro del criadero"
        Me.ToolStripTextBox16.TextBox.MinimumSize = New System.Drawing.Size(200, 0)
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Enabled = False
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Text = "Columnas a imprimir:"
        '
        'TodolStripMenuItem
        '
        Me.TodolStripMenuItem.Name = "TodolStripMenuItem"
        Me.TodolStripMenuItem.Text = "Todas las columnas"
        '
        'ToolStripSeparator29
        '
        '
        'CriadorToolStripMenuItem
        '
        Me.CriadorToolStripMenuItem.Checked = True
        Me.CriadorToolStripMenuItem.CheckOnClick = True
        Me.CriadorToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CriadorToolStripMenuItem.Name = "CriadorToolStripMenuItem"
        Me.CriadorToolStripMenuItem.Text = "Afijo-criador"
        '
        'JaulaToolStripMenuItem
        '
        Me.JaulaToolStripMenuItem.Checked = True
        Me.JaulaToolStripMenuItem.CheckOnClick = True
        Me.JaulaToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.JaulaToolStripMenuItem.Name = "JaulaToolStripMenuItem"
        Me.JaulaToolStripMenuItem.Text = "Jaula"
        '
        'PájaroToolStripMenuItem1
        '
        Me.PájaroToolStripMenuItem1.Checked = True
        Me.PájaroToolStripMenuItem1.CheckOnClick = True
        Me.PájaroToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PájaroToolStripMenuItem1.Name = "PájaroToolStripMenuItem1"
        Me.PájaroToolStripMenuItem1.Text = "Conejo"
        '
        'AnillaToolStripMenuItem1
        '
        Me.AnillaToolStripMenuItem1.Checked = True
        Me.AnillaToolStripMenuItem1.CheckOnClick = True
        Me.AnillaToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AnillaToolStripMenuItem1.Name = "AnillaToolStripMenuItem1"
        Me.AnillaToolStripMenuItem1.Text = "MicroChip"
        '
        'AñoToolStripMenuItem1
        '
        Me.AñoToolStripMenuItem1.Checked = True
        Me.AñoToolStripMenuItem1.CheckOnClick = True
        Me.AñoToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AñoToolStripMenuItem1.Name = "AñoToolStripMenuItem1"
        Me.AñoToolStripMenuItem1.Text = "Tatoo"
        '
        'SexoToolStripMenuItem
        '
        Me.SexoToolStripMenuItem.Checked = True
        Me.SexoToolStripMenuItem.CheckOnClick = True
        Me.SexoToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SexoToolStripMenuItem.Name = "SexoToolStripMenuItem"
        Me.SexoToolStripMenuItem.Text = "Sexo"
        '
        'VariedadToolStripMenuItem1
        '
        Me.VariedadToolStripMenuItem1.Checked = True
        Me.VariedadToolStripMenuItem1.CheckOnClick = True
        Me.VariedadToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VariedadToolStripMenuItem1.Name = "VariedadToolStripMenuItem1"
        Me.VariedadToolStripMenuItem1.Text = "Raza"
        '
        'EstadoToolStripMenuItem1
        '
        Me.EstadoToolStripMenuItem1.Checked = True
        Me.EstadoToolStripMenuItem1.CheckOnClick = True
        Me.EstadoToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EstadoToolStripMenuItem1.Name = "EstadoToolStripMenuItem1"
        Me.EstadoToolStripMenuItem1.Text = "Estado"
        '
        'CostoToolStripMenuItem1
        '
        Me.CostoToolStripMenuItem1.Checked = True
        Me.CostoToolStripMenuItem1.CheckOnClick = True
        Me.CostoToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CostoToolStripMenuItem1.Name = "CostoToolStripMenuItem1"
        Me.CostoToolStripMenuItem1.Text = "Costo"
        '
        'PadresToolStripMenuItem1
        '
        Me.PadresToolStripMenuItem1.Checked = True
        Me.PadresToolStripMenuItem1.CheckOnClick = True
        Me.PadresToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PadresToolStripMenuItem1.Name = "PadresToolStripMenuItem1"
        Me.PadresToolStripMenuItem1.Text = "Padres"
        '
        'EstadoToolStripMenuItem2
        '
        Me.EstadoToolStripMenuItem2.Checked = True
        Me.EstadoToolStripMenuItem2.CheckOnClick = True
        Me.EstadoToolStripMenuItem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EstadoToolStripMenuItem2.Name = "EstadoToolStripMenuItem2"
        Me.EstadoToolStripMenuItem2.Text = "Marcar"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Checked = True
        Me.ToolStripMenuItem40.CheckOnClick = True
        Me.ToolStripMenuItem40.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Text = "Poner la fecha al imprimir"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Checked = True
        Me.ToolStripMenuItem41.CheckOnClick = True
        Me.ToolStripMenuItem41.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Text = "Numerar las páginas"
        '
        'geraimpriclolr
        '
        Me.geraimpriclolr.Checked = True
        Me.geraimpriclolr.CheckOnClick = True
        Me.geraimpriclolr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.geraimpriclolr.Name = "geraimpriclolr"
        Me.geraimpriclolr.Text = "Imprimir en color"
        '
        'InformeCentrado
        '
        Me.InformeCentrado.CheckOnClick = True
        Me.InformeCentrado.Name = "InformeCentrado"
        Me.InformeCentrado.Text = "Informe centrado"
        '
        'OrientaciónVerticalToolStripMenuItem
        '
        Me.OrientaciónVerticalToolStripMenuItem.Checked = True
        Me.OrientaciónVerticalToolStripMenuItem.CheckOnClick = True
        Me.OrientaciónVerticalToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OrientaciónVerticalToolStripMenuItem.Name = "OrientaciónVerticalToolStripMenuItem"
        Me.OrientaciónVerticalToolStripMenuItem.Text = "Orientación vertical"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox17, Me.GuardarToolStripMenuItem1})
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Text = "Aumentar la imagen al imprimir"
        '
        'ToolStripTextBox17
        '
        Me.ToolStripTextBox17.Name = "ToolStripTextBox17"
        Me.ToolStripTextBox17.Size = New System.Drawing.Size(60, 23)
        Me.ToolStripTextBox17.Text = "0"
        Me.ToolStripTextBox17.TextBox.MinimumSize = New System.Drawing.Size(60, 0)
        '
        'GuardarToolStripMenuItem1
        '
        Me.GuardarToolStripMenuItem1.Name = "GuardarToolStripMenuItem1"
        Me.GuardarToolStripMenuItem1.Text = "Guardar"
        '
        'ToolStripSeparator2
        '
        '
        'MostAvesC
        '
        Me.MostAvesC.Checked = True
        Me.MostAvesC.CheckOnClick = True
        Me.MostAvesC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MostAvesC.Name = "MostAvesC"
        Me.MostAvesC.Text = "Mostrar el total de compras"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Checked = True
        Me.ToolStripMenuItem60.CheckOnClick = True
        Me.ToolStripMenuItem60.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Text = "Mostrar el precio de compra"
        '
        'AlIniciar
        '
        Me.AlIniciar.Checked = True
        Me.AlIniciar.CheckOnClick = True
        Me.AlIniciar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AlIniciar.Name = "AlIniciar"
        Me.AlIniciar.Text = "Al iniciar ir al último registro"
        '
        'UsuarFmoneda
        '
        Me.UsuarFmoneda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextBox12, Me.ToolStripSeparator22, Me.EuroToolStripMenuItem, Me.DolarToolStripMenuItem, Me.ToolStripSeparator21, Me.Guasimmoneda})
        Me.UsuarFmoneda.Checked = True
        Me.UsuarFmoneda.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UsuarFmoneda.Name = "UsuarFmoneda"
        Me.UsuarFmoneda.Text = "Usar formato de moneda"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(60, 23)
        Me.TextBox12.Text = "€"
        Me.TextBox12.TextBox.MinimumSize = New System.Drawing.Size(60, 0)
        '
        'ToolStripSeparator22
        '
        '
        'EuroToolStripMenuItem
        '
        Me.EuroToolStripMenuItem.Name = "EuroToolStripMenuItem"
        Me.EuroToolStripMenuItem.Text = "Euro (€)"
        '
        'DolarToolStripMenuItem
        '
        Me.DolarToolStripMenuItem.Name = "DolarToolStripMenuItem"
        Me.DolarToolStripMenuItem.Text = "Dólar ($)"
        '
        'ToolStripSeparator21
        '
        '
        'Guasimmoneda
        '
        Me.Guasimmoneda.Name = "Guasimmoneda"
        Me.Guasimmoneda.Text = "Guardar símbolo de moneda"
        '
        'ToolStripestaña
        '
        Me.ToolStripestaña.Checked = True
        Me.ToolStripestaña.CheckOnClick = True
        Me.ToolStripestaña.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripestaña.Name = "ToolStripestaña"
        Me.ToolStripestaña.Text = "Recordar la última pestaña"
        '
        'ConserPosición
        '
        Me.ConserPosición.CheckOnClick = True
        Me.ConserPosición.Name = "ConserPosición"
        Me.ConserPosición.Text = "Conservar la posición de las columnas"
        '
        'Guardposi
        '
        Me.Guardposi.Name = "Guardposi"
        Me.Guardposi.Text = "Guardar la posición de las columnas"
        '
        'RestablecerT
        '
        Me.RestablecerT.Name = "RestablecerT"
        Me.RestablecerT.Text = "Restablecer la posición de las columnas"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.Laágenesdatos, Me.Lgenecarpeta, Me.ToolStripTextBox7, Me.ToolStripMenuItem58})
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Text = "Imágenes"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Checked = True
        Me.ToolStripMenuItem2.CheckOnClick = True
        Me.ToolStripMenuItem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "Mostrar las imágenes"
        '
        'Laágenesdatos
        '
        Me.Laágenesdatos.Name = "Laágenesdatos"
        Me.Laágenesdatos.Text = "Imágenes guardadas en la base de datos"
        '
        'Lgenecarpeta
        '
        Me.Lgenecarpeta.Checked = True
        Me.Lgenecarpeta.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Lgenecarpeta.Name = "Lgenecarpeta"
        Me.Lgenecarpeta.Text = "Imágenes en una carpeta"
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.ReadOnly = True
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox7.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Text = "Tamaño de la imagen"
        '
        'SkinToolStripMenuItem
        '
        Me.SkinToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SinSkinToolStripMenuItem, Me.ToolStripSeparator7, Me.XPAzulToolStripMenuItem, Me.XPToolStripMenuItem, Me.XPOlivaToolStripMenuItem, Me.XPROYALEToolStripMenuItem, Me.ToolStripSeparator3, Me.OfficeAzulToolStripMenuItem, Me.OfficeNegroToolStripMenuItem, Me.OfficeSilverToolStripMenuItem, Me.ToolStripSeparator4, Me.VistaAzulToolStripMenuItem, Me.VistaNegroToolStripMenuItem, Me.VistaSilverToolStripMenuItem, Me.ToolStripSeparator5, Me.AeroAzulToolStripMenuItem, Me.AeroNegroToolStripMenuItem, Me.AeroSilverToolStripMenuItem, Me.ToolStripSeparator6, Me.MacOSXLeopardToolStripMenuItem, Me.MacOSXiTunesToolStripMenuItem, Me.MacOSXBrushedToolStripMenuItem})
        Me.SkinToolStripMenuItem.Name = "SkinToolStripMenuItem"
        Me.SkinToolStripMenuItem.Text = "Skin"
        '
        'SinSkinToolStripMenuItem
        '
        Me.SinSkinToolStripMenuItem.Name = "SinSkinToolStripMenuItem"
        Me.SinSkinToolStripMenuItem.Text = "Sin skin"
        '
        'ToolStripSeparator7
        '
        '
        'XPAzulToolStripMenuItem
        '
        Me.XPAzulToolStripMenuItem.Name = "XPAzulToolStripMenuItem"
        Me.XPAzulToolStripMenuItem.Text = "XP azul"
        '
        'XPToolStripMenuItem
        '
        Me.XPToolStripMenuItem.Name = "XPToolStripMenuItem"
        Me.XPToolStripMenuItem.Text = "XP"
        '
        'XPOlivaToolStripMenuItem
        '
        Me.XPOlivaToolStripMenuItem.Name = "XPOlivaToolStripMenuItem"
        Me.XPOlivaToolStripMenuItem.Text = "XP oliva"
        '
        'XPROYALEToolStripMenuItem
        '
        Me.XPROYALEToolStripMenuItem.Name = "XPROYALEToolStripMenuItem"
        Me.XPROYALEToolStripMenuItem.Text = "XP Royale"
        '
        'ToolStripSeparator3
        '
        '
        'OfficeAzulToolStripMenuItem
        '
        Me.OfficeAzulToolStripMenuItem.Name = "OfficeAzulToolStripMenuItem"
        Me.OfficeAzulToolStripMenuItem.Text = "Office azul"
        '
        'OfficeNegroToolStripMenuItem
        '
        Me.OfficeNegroToolStripMenuItem.Name = "OfficeNegroToolStripMenuItem"
        Me.OfficeNegroToolStripMenuItem.Text = "Office negro"
        '
        'OfficeSilverToolStripMenuItem
        '
        Me.OfficeSilverToolStripMenuItem.Name = "OfficeSilverToolStripMenuItem"
        Me.OfficeSilverToolStripMenuItem.Text = "Office plata"
        '
        'ToolStripSeparator4
        '
        '
        'VistaAzulToolStripMenuItem
        '
        Me.VistaAzulToolStripMenuItem.Name = "VistaAzulToolStripMenuItem"
        Me.VistaAzulToolStripMenuItem.Text = "Vista azul"
        '
        'VistaNegroToolStripMenuItem
        '
        Me.VistaNegroToolStripMenuItem.Name = "VistaNegroToolStripMenuItem"
        Me.VistaNegroToolStripMenuItem.Text = "Vista negro"
        '
        'VistaSilverToolStripMenuItem
        '
        Me.VistaSilverToolStripMenuItem.Name = "VistaSilverToolStripMenuItem"
        Me.VistaSilverToolStripMenuItem.Text = "Vista plata"
        '
        'ToolStripSeparator5
        '
        '
        'AeroAzulToolStripMenuItem
        '
        Me.AeroAzulToolStripMenuItem.Name = "AeroAzulToolStripMenuItem"
        Me.AeroAzulToolStripMenuItem.Text = "Aero azul"
        '
        'AeroNegroToolStripMenuItem
        '
        Me.AeroNegroToolStripMenuItem.Name = "AeroNegroToolStripMenuItem"
        Me.AeroNegroToolStripMenuItem.Text = "Aero negro"
        '
        'AeroSilverToolStripMenuItem
        '
        Me.AeroSilverToolStripMenuItem.Name = "AeroSilverToolStripMenuItem"
        Me.AeroSilverToolStripMenuItem.Text = "Aero plata"
        '
        'ToolStripSeparator6
        '
        '
        'MacOSXLeopardToolStripMenuItem
        '
        Me.MacOSXLeopardToolStripMenuItem.Name = "MacOSXLeopardToolStripMenuItem"
        Me.MacOSXLeopardToolStripMenuItem.Text = "Mac OS X Leopard"
        '
        'MacOSXiTunesToolStripMenuItem
        '
        Me.MacOSXiTunesToolStripMenuItem.Name = "MacOSXiTunesToolStripMenuItem"
        Me.MacOSXiTunesToolStripMenuItem.Text = "Mac OS X iTunes"
        '
        'MacOSXBrushedToolStripMenuItem
        '
        Me.MacOSXBrushedToolStripMenuItem.Name = "MacOSXBrushedToolStripMenuItem"
        Me.MacOSXBrushedToolStripMenuItem.Text = "Mac OS X Brushed"
        '
        'ToolStripSeparator26
        '
        '
        'RestablecerValoresToolStripMenuItem
        '
        Me.RestablecerValoresToolStripMenuItem.Name = "RestablecerValoresToolStripMenuItem"
        Me.RestablecerValoresToolStripMenuItem.Text = "Restablecer los valores de origen"
        '
        'WebToolStripMenuItem
        '
        Me.WebToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbrirWebToolStripMenuItem, Me.DejanosTuCo, Me.ToolStripSeparator33, Me.CuniCriaToolStripMenuItem})
        Me.WebToolStripMenuItem.Name = "WebToolStripMenuItem"
        Me.WebToolStripMenuItem.Text = "Web"
        '
        'AbrirWebToolStripMenuItem
        '
        Me.AbrirWebToolStripMenuItem.Name = "AbrirWebToolStripMenuItem"
        Me.AbrirWebToolStripMenuItem.Text = "Licencia"
        '
        'DejanosTuCo
        '
        Me.DejanosTuCo.Name = "DejanosTuCo"
        Me.DejanosTuCo.Text = "Déjanos tu comentario"
        '
        'ToolStripSeparator33
        '
        '
        'CuniCriaToolStripMenuItem
        '
        Me.CuniCriaToolStripMenuItem.Name = "CuniCriaToolStripMenuItem"
        Me.CuniCriaToolStripMenuItem.Size = New System.Drawing.Size(100, 23)
        Me.CuniCriaToolStripMenuItem.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripButton38, Me.ToolStripButton2, Me.ToolStripButton21, Me.ToolStripButton15, Me.ToolStripButton9, Me.ToolStripSeparator27, Me.ToolStripButton31, Me.ToolStripButton33, Me.ToolStripButton17, Me.ToolStripButton30, Me.ToolStripButton32})
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.TabIndex = 1
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParejasToolStripMenuItem, Me.GastosToolStripMenuItem, Me.VentasToolStripMenuItem, Me.InformesDelAviarioToolStripMenuItem})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Text = "Módulos"
        '
        'ParejasToolStripMenuItem
        '
        Me.ParejasToolStripMenuItem.Name = "ParejasToolStripMenuItem"
        Me.ParejasToolStripMenuItem.Text = "Parejas, camadas y crías"
        '
        'GastosToolStripMenuItem
        '
        Me.GastosToolStripMenuItem.Name = "GastosToolStripMenuItem"
        Me.GastosToolStripMenuItem.Text = "Gastos y ventas"
        '
        'VentasToolStripMenuItem
        '
        Me.VentasToolStripMenuItem.Name = "VentasToolStripMenuItem"
        Me.VentasToolStripMenuItem.Text = "Ventas"
        '
        'InformesDelAviarioToolStripMenuItem
        '
        Me.InformesDelAviarioToolStripMenuItem.Name = "InformesDelAviarioToolStripMenuItem"
        Me.InformesDelAviarioToolStripMenuItem.Text = "Informes del criadero"
        '
        'ToolStripButton38
        '
        Me.ToolStripButton38.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton38.Name = "ToolStripButton38"
        Me.ToolStripButton38.Text = "Nuevo"
        Me.ToolStripButton38.ToolTipText = "Añadir un conejo al registro"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Guardar"
        Me.ToolStripButton2.ToolTipText = "Guardar los cambios"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton21.Enabled = False
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "Cancelar"
        Me.ToolStripButton21.ToolTipText = "Cancelar los cambios no guardados"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "Eliminar"
        Me.ToolStripButton15.ToolTipText = "Eliminar los conejos seleccionados"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "Ordenar"
        Me.ToolStripButton9.ToolTipText = "Ordenar la cuadrícula y quitar los filtros"
        '
        'ToolStripSeparator27
        '
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.Text = "Imprimir"
        Me.ToolStripButton31.ToolTipText = "Imprimir el registro"
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.Text = "Ampliar"
        Me.ToolStripButton33.ToolTipText = "Ampliar el registro de conejos"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "Facturas"
        Me.ToolStripButton17.ToolTipText = "Facturación"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.Text = "Copia de seguridad"
        Me.ToolStripButton30.ToolTipText = "Guardar o abrir los datos del criadero"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.Text = "Licencia"
        Me.ToolStripButton32.ToolTipText = "Licencia del programa"
        '
        'PajarosBindingNavigator
        '
        Me.PajarosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton10, Me.ToolStripButton11, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.ToolStripButton12, Me.ToolStripButton13, Me.BindingNavigatorSeparator2, Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripSeparator9, Me.ToolStripLabel4, Me.ToolStripTextBox3, Me.ToolStripLabel2, Me.ToolStripTextBox5, Me.ToolStripLabel1, Me.ToolStripTextBox2, Me.ToolStripLabel5, Me.ToolStripTextBox4, Me.ToolStripSeparator10, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton14, Me.ToolStripButton16, Me.ToolStripButton4, Me.ToolStripTextBox1})
        Me.PajarosBindingNavigator.AddNewItem = Nothing
        Me.PajarosBindingNavigator.BindingSource = Me.PajarosBindingSource
        Me.PajarosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PajarosBindingNavigator.DeleteItem = Nothing
        Me.PajarosBindingNavigator.MoveFirstItem = Nothing
        Me.PajarosBindingNavigator.MoveLastItem = Nothing
        Me.PajarosBindingNavigator.MoveNextItem = Nothing
        Me.PajarosBindingNavigator.MovePreviousItem = Nothing
        Me.PajarosBindingNavigator.Name = "PajarosBindingNavigator"
        Me.PajarosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PajarosBindingNavigator.TabIndex = 2
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "|<"
        Me.ToolStripButton10.ToolTipText = "Ir al primer registro"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "<"
        Me.ToolStripButton11.ToolTipText = "Registro anterior"
        '
        'BindingNavigatorSeparator
        '
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextBox.MinimumSize = New System.Drawing.Size(50, 0)
        Me.BindingNavigatorPositionItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorSeparator1
        '
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = ">"
        Me.ToolStripButton12.ToolTipText = "Registro siguiente"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = ">|"
        Me.ToolStripButton13.ToolTipText = "Ir al último registro"
        '
        'BindingNavigatorSeparator2
        '
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "<<"
        Me.ToolStripButton1.ToolTipText = "Avance continuo hacia arriba"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = ">>"
        Me.ToolStripButton3.ToolTipText = "Avance continuo hacia abajo"
        '
        'ToolStripSeparator9
        '
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = "Jaula"
        Me.ToolStripLabel4.ToolTipText = "Limpiar"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(55, 23)
        Me.ToolStripTextBox3.TextBox.MinimumSize = New System.Drawing.Size(55, 0)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "Conejo"
        Me.ToolStripLabel2.ToolTipText = "Limpiar"
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(55, 23)
        Me.ToolStripTextBox5.TextBox.MinimumSize = New System.Drawing.Size(55, 0)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "MicroChip"
        Me.ToolStripLabel1.ToolTipText = "Limpiar"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(55, 23)
        Me.ToolStripTextBox2.TextBox.MinimumSize = New System.Drawing.Size(55, 0)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Text = "Raza"
        Me.ToolStripLabel5.ToolTipText = "Limpiar"
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(55, 23)
        Me.ToolStripTextBox4.TextBox.MinimumSize = New System.Drawing.Size(55, 0)
        '
        'ToolStripSeparator10
        '
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "Todos"
        Me.ToolStripButton5.ToolTipText = "Ver todos los conejos"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "Machos"
        Me.ToolStripButton6.ToolTipText = "Ver los machos"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Hembras"
        Me.ToolStripButton7.ToolTipText = "Ver las hembras"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "Muertos"
        Me.ToolStripButton8.ToolTipText = "Ver los muertos"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "Marcados"
        Me.ToolStripButton14.ToolTipText = "Ver solo los seleccionados"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "Iguales"
        Me.ToolStripButton16.ToolTipText = "Ver iguales a la celda seleccionada"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Restablecer"
        Me.ToolStripButton4.ToolTipText = "Restablecer el orden y quitar los filtros"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.ReadOnly = True
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(90, 23)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(90, 0)
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolStripTextBox1.ToolTipText = "Total del precio de compra"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel5, Me.ayudas})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.TabIndex = 5
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "CuniCria v1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "<<<>>>"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Enabled = False
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Text = "Sin cambios"
        '
        'ayudas
        '
        Me.ayudas.Name = "ayudas"
        Me.ayudas.Spring = True
        Me.ayudas.Text = ""
        Me.ayudas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RegistroContext
        '
        Me.RegistroContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevaAvepop, Me.GuardarCambiosToolStripMenuItem, Me.Actualizarpop, Me.EliminarToolStripMenuItem, Me.ToolStripSeparator11, Me.ToolStripMenuItem18, Me.PegarEnLaSelecciónToolStripMenuItem, Me.ToolStripSeparator8, Me.ToolStripMenuItem4, Me.ToolStripMenuItem67, Me.ToolStripMenuItem63, Me.VerSeleccionadoSToolStripMenuItem, Me.ToolStripSeparator12, Me.ToolStripMenuItem3, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripSeparator13, Me.ToolStripMenuItem1, Me.ToolStripMenuItem16, Me.ToolStripSeparator14, Me.ToolStripMenuItem26})
        Me.RegistroContext.Name = "RegistroContext"
        '
        'NuevaAvepop
        '
        Me.NuevaAvepop.Name = "NuevaAvepop"
        Me.NuevaAvepop.Text = "Nuevo conejo"
        '
        'GuardarCambiosToolStripMenuItem
        '
        Me.GuardarCambiosToolStripMenuItem.Name = "GuardarCambiosToolStripMenuItem"
        Me.GuardarCambiosToolStripMenuItem.Text = "Guardar cambios"
        '
        'Actualizarpop
        '
        Me.Actualizarpop.Name = "Actualizarpop"
        Me.Actualizarpop.Text = "Actualizar"
        '
        'EliminarToolStripMenuItem
        '
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Text = "Eliminar"
        '
        'ToolStripSeparator11
        '
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Text = "Copiar celda (portapapeles del programa)"
        '
        'PegarEnLaSelecciónToolStripMenuItem
        '
        Me.PegarEnLaSelecciónToolStripMenuItem.Enabled = False
        Me.PegarEnLaSelecciónToolStripMenuItem.Name = "PegarEnLaSelecciónToolStripMenuItem"
        Me.PegarEnLaSelecciónToolStripMenuItem.Text = "Pegar en la selección"
        '
        'ToolStripSeparator8
        '
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MachosToolStripMenuItem, Me.HembrasToolStripMenuItem, Me.IndeterminadosToolStripMenuItem, Me.TodosToolStripMenuItem, Me.ToolStripMenuItem29})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "Ver"
        '
        'MachosToolStripMenuItem
        '
        Me.MachosToolStripMenuItem.Name = "MachosToolStripMenuItem"
        Me.MachosToolStripMenuItem.Text = "Machos"
        '
        'HembrasToolStripMenuItem
        '
        Me.HembrasToolStripMenuItem.Name = "HembrasToolStripMenuItem"
        Me.HembrasToolStripMenuItem.Text = "Hembras"
        '
        'IndeterminadosToolStripMenuItem
        '
        Me.IndeterminadosToolStripMenuItem.Name = "IndeterminadosToolStripMenuItem"
        Me.IndeterminadosToolStripMenuItem.Text = "Muertos"
        '
        'TodosToolStripMenuItem
        '
        Me.TodosToolStripMenuItem.Name = "TodosToolStripMenuItem"
        Me.TodosToolStripMenuItem.Text = "Todos"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.CheckOnClick = True
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Text = "Pasar el conejo a la jaula"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Text = "Ver iguales a la celda seleccionada"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Text = "Ver todos"
        '
        'VerSeleccionadoSToolStripMenuItem
        '
        Me.VerSeleccionadoSToolStripMenuItem.Name = "VerSeleccionadoSToolStripMenuItem"
        Me.VerSeleccionadoSToolStripMenuItem.Text = "Ver seleccionados"
        '
        'ToolStripSeparator12
        '
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "Copiar celda (portapapeles)"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Text = "Copiar filas seleccionadas (portapapeles)"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Text = "Copiar todo (portapapeles)"
        '
        'ToolStripSeparator13
        '
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UNOToolStripMenuItem, Me.OtroToolStripMenuItem, Me.LíneasVerticalesToolStripMenuItem, Me.SinLíneasToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "Líneas de la cuadrícula"
        '
        'UNOToolStripMenuItem
        '
        Me.UNOToolStripMenuItem.Name = "UNOToolStripMenuItem"
        Me.UNOToolStripMenuItem.Text = "Cuadrícula"
        '
        'OtroToolStripMenuItem
        '
        Me.OtroToolStripMenuItem.Name = "OtroToolStripMenuItem"
        Me.OtroToolStripMenuItem.Text = "Líneas horizontales"
        '
        'LíneasVerticalesToolStripMenuItem
        '
        Me.LíneasVerticalesToolStripMenuItem.Name = "LíneasVerticalesToolStripMenuItem"
        Me.LíneasVerticalesToolStripMenuItem.Text = "Líneas verticales"
        '
        'SinLíneasToolStripMenuItem
        '
        Me.SinLíneasToolStripMenuItem.Name = "SinLíneasToolStripMenuItem"
        Me.SinLíneasToolStripMenuItem.Text = "Sin líneas"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Text = "Ampliar registro"
        '
        'ToolStripSeparator14
        '
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Text = "Imprimir"
        '
        'SexarContext
        '
        Me.SexarContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.SexarContext.Name = "SexarContext"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Enabled = False
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Text = "Sexo de los seleccionados"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Text = "Macho (M)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "Hembra (H)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Text = "Indeterminado (X)"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Text = "Borrar sexo"
        '
        'Sexo
        '
        Me.Sexo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem15})
        Me.Sexo.Name = "Sexo"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "Macho (M)"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "Hembra (H)"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Text = "Indeterminado (X)"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Text = "Borrar sexo"
        '
        'estado
        '
        Me.estado.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PersonalizadoToolStripMenuItem, Me.ToolStripTextBox6, Me.ToolStripMenuItem6, Me.ToolStripSeparator15, Me.PropioToolStripMenuItem, Me.CompradoToolStripMenuItem, Me.CambiadoToolStripMenuItem, Me.CedidoToolStripMenuItem, Me.RegaladoToolStripMenuItem, Me.DesconozidoToolStripMenuItem, Me.CapturadoToolStripMenuItem, Me.MuertoToolStripMenuItem})
        Me.estado.Name = "estado"
        '
        'PersonalizadoToolStripMenuItem
        '
        Me.PersonalizadoToolStripMenuItem.Name = "PersonalizadoToolStripMenuItem"
        Me.PersonalizadoToolStripMenuItem.Text = "Personalizado"
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripTextBox6.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "Guardar personalizado"
        '
        'ToolStripSeparator15
        '
        '
        'PropioToolStripMenuItem
        '
        Me.PropioToolStripMenuItem.Name = "PropioToolStripMenuItem"
        Me.PropioToolStripMenuItem.Text = "Propio"
        '
        'CompradoToolStripMenuItem
        '
        Me.CompradoToolStripMenuItem.Name = "CompradoToolStripMenuItem"
        Me.CompradoToolStripMenuItem.Text = "Comprado"
        '
        'CambiadoToolStripMenuItem
        '
        Me.CambiadoToolStripMenuItem.Name = "CambiadoToolStripMenuItem"
        Me.CambiadoToolStripMenuItem.Text = "Cambiado"
        '
        'CedidoToolStripMenuItem
        '
        Me.CedidoToolStripMenuItem.Name = "CedidoToolStripMenuItem"
        Me.CedidoToolStripMenuItem.Text = "Cedido"
        '
        'RegaladoToolStripMenuItem
        '
        Me.RegaladoToolStripMenuItem.Name = "RegaladoToolStripMenuItem"
        Me.RegaladoToolStripMenuItem.Text = "Regalado"
        '
        'DesconozidoToolStripMenuItem
        '
        Me.DesconozidoToolStripMenuItem.Name = "DesconozidoToolStripMenuItem"
        Me.DesconozidoToolStripMenuItem.Text = "Desconocido"
        '
        'CapturadoToolStripMenuItem
        '
        Me.CapturadoToolStripMenuItem.Name = "CapturadoToolStripMenuItem"
        Me.CapturadoToolStripMenuItem.Text = "Capturado"
        '
        'MuertoToolStripMenuItem
        '
        Me.MuertoToolStripMenuItem.Name = "MuertoToolStripMenuItem"
        Me.MuertoToolStripMenuItem.Text = "Muerto"
        '
        'fotosAve
        '
        Me.fotosAve.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AToolStripMenuItem1, Me.ToolStripMenuItem19, Me.ToolStripSeparator16, Me.GuardarCambiosEnLasFotosToolStripMenuItem, Me.ToolStripMenuItem21, Me.ToolStripSeparator38, Me.RestablecerCalidadDeImagenToolStripMenuItem, Me.ToolStripSeparator41, Me.CambiarColor23, Me.ToolStripSeparator17, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23})
        Me.fotosAve.Name = "fotosAve"
        '
        'AToolStripMenuItem1
        '
        Me.AToolStripMenuItem1.Name = "AToolStripMenuItem1"
        Me.AToolStripMenuItem1.Text = "Insertar imagen del conejo"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Text = "Eliminar imagen"
        '
        'ToolStripSeparator16
        '
        '
        'GuardarCambiosEnLasFotosToolStripMenuItem
        '
        Me.GuardarCambiosEnLasFotosToolStripMenuItem.Name = "GuardarCambiosEnLasFotosToolStripMenuItem"
        Me.GuardarCambiosEnLasFotosToolStripMenuItem.Text = "Guardar cambios en la imagen"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Text = "Deshacer cambios en la imagen"
        '
        'ToolStripSeparator38
        '
        '
        'RestablecerCalidadDeImagenToolStripMenuItem
        '
        Me.RestablecerCalidadDeImagenToolStripMenuItem.Name = "RestablecerCalidadDeImagenToolStripMenuItem"
        Me.RestablecerCalidadDeImagenToolStripMenuItem.Text = "Restablecer calidad de imagen"
        '
        'ToolStripSeparator41
        '
        '
        'CambiarColor23
        '
        Me.CambiarColor23.Name = "CambiarColor23"
        Me.CambiarColor23.Text = "Ver imagen en el visor"
        '
        'ToolStripSeparator17
        '
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Text = "Copiar imagen"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Enabled = False
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Text = "Pegar imagen"
        '
        'LogoCriador
        '
        Me.LogoCriador.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeshacerToolStripMenuItem, Me.ToolStripSeparator18, Me.NombreDelAviarioToolStripMenuItem, Me.InsertarLogoToolStripMenuItem, Me.BorrarDatosDelCriadorToolStripMenuItem, Me.BorrarLogoToolStripMenuItem, Me.GuardarToolStripMenuItem, Me.ToolStripSeparator19, Me.ToolStripMenuItem28})
        Me.LogoCriador.Name = "LogoCriador"
        '
        'DeshacerToolStripMenuItem
        '
        Me.DeshacerToolStripMenuItem.Name = "DeshacerToolStripMenuItem"
        Me.DeshacerToolStripMenuItem.Text = "Deshacer"
        '
        'ToolStripSeparator18
        '
        '
        'NombreDelAviarioToolStripMenuItem
        '
        Me.NombreDelAviarioToolStripMenuItem.Name = "NombreDelAviarioToolStripMenuItem"
        Me.NombreDelAviarioToolStripMenuItem.Text = "Nombre del criadero"
        '
        'InsertarLogoToolStripMenuItem
        '
        Me.InsertarLogoToolStripMenuItem.Name = "InsertarLogoToolStripMenuItem"
        Me.InsertarLogoToolStripMenuItem.Text = "Insertar logo"
        '
        'BorrarDatosDelCriadorToolStripMenuItem
        '
        Me.BorrarDatosDelCriadorToolStripMenuItem.Name = "BorrarDatosDelCriadorToolStripMenuItem"
        Me.BorrarDatosDelCriadorToolStripMenuItem.Text = "Borrar datos del criador"
        '
        'BorrarLogoToolStripMenuItem
        '
        Me.BorrarLogoToolStripMenuItem.Name = "BorrarLogoToolStripMenuItem"
        Me.BorrarLogoToolStripMenuItem.Text = "Borrar logo"
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Text = "Guardar"
        '
        'ToolStripSeparator19
        '
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Text = "Cerrar"
        '
        'MenuGenetica
        '
        Me.MenuGenetica.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BorrarLaEtiquetaToolStripMenuItem, Me.BorrarTodasLasEtiquetasToolStripMenuItem, Me.ToolStripSeparator20, Me.CopiarToolStripMenuItem, Me.PegarToolStripMenuItem, Me.ToolStripSeparator32, Me.PegarPortapapelesToolStripMenuItem})
        Me.MenuGenetica.Name = "MenuGenetica"
        '
        'BorrarLaEtiquetaToolStripMenuItem
        '
        Me.BorrarLaEtiquetaToolStripMenuItem.Name = "BorrarLaEtiquetaToolStripMenuItem"
        Me.BorrarLaEtiquetaToolStripMenuItem.Text = "Borrar la etiqueta"
        '
        'BorrarTodasLasEtiquetasToolStripMenuItem
        '
        Me.BorrarTodasLasEtiquetasToolStripMenuItem.Name = "BorrarTodasLasEtiquetasToolStripMenuItem"
        Me.BorrarTodasLasEtiquetasToolStripMenuItem.Text = "Borrar todas las etiquetas"
        '
        'ToolStripSeparator20
        '
        '
        'CopiarToolStripMenuItem
        '
        Me.CopiarToolStripMenuItem.Name = "CopiarToolStripMenuItem"
        Me.CopiarToolStripMenuItem.Text = "Copiar"
        '
        'PegarToolStripMenuItem
        '
        Me.PegarToolStripMenuItem.Name = "PegarToolStripMenuItem"
        Me.PegarToolStripMenuItem.Text = "Pegar"
        '
        'ToolStripSeparator32
        '
        '
        'PegarPortapapelesToolStripMenuItem
        '
        Me.PegarPortapapelesToolStripMenuItem.Name = "PegarPortapapelesToolStripMenuItem"
        Me.PegarPortapapelesToolStripMenuItem.Text = "Pegar genotipo desde el portapapeles"
        '
        'menupedigri
        '
        Me.menupedigri.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AgregarAveToolStripMenuItem, Me.EditarEtiquetaToolStripMenuItem, Me.VerDesendenciaToolStripMenuItem, Me.ToolStripSeparator34, Me.CopiarToolStripMenuItem1, Me.PegarToolStripMenuItem1})
        Me.menupedigri.Name = "menupedigri"
        '
        'AgregarAveToolStripMenuItem
        '
        Me.AgregarAveToolStripMenuItem.Name = "AgregarAveToolStripMenuItem"
        Me.AgregarAveToolStripMenuItem.Text = "Agregar conejo a la etiqueta"
        '
        'EditarEtiquetaToolStripMenuItem
        '
        Me.EditarEtiquetaToolStripMenuItem.Name = "EditarEtiquetaToolStripMenuItem"
        Me.EditarEtiquetaToolStripMenuItem.Text = "Editar etiqueta"
        '
        'VerDesendenciaToolStripMenuItem
        '
        Me.VerDesendenciaToolStripMenuItem.Name = "VerDesendenciaToolStripMenuItem"
        Me.VerDesendenciaToolStripMenuItem.Text = "Ver descendencia"
        '
        'ToolStripSeparator34
        '
        '
        'CopiarToolStripMenuItem1
        '
        Me.CopiarToolStripMenuItem1.Name = "CopiarToolStripMenuItem1"
        Me.CopiarToolStripMenuItem1.Text = "Copiar etiqueta"
        '
        'PegarToolStripMenuItem1
        '
        Me.PegarToolStripMenuItem1.Enabled = False
        Me.PegarToolStripMenuItem1.Name = "PegarToolStripMenuItem1"
        Me.PegarToolStripMenuItem1.Text = "Pegar etiqueta"
        '
        'eliminarfotoave
        '
        Me.eliminarfotoave.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EliminarDeLaCarpetaLaFotoDelAveToolStripMenuItem})
        Me.eliminarfotoave.Name = "eliminarfotoave"
        '
        'EliminarDeLaCarpetaLaFotoDelAveToolStripMenuItem
        '
        Me.EliminarDeLaCarpetaLaFotoDelAveToolStripMenuItem.Name = "EliminarDeLaCarpetaLaFotoDelAveToolStripMenuItem"
        Me.EliminarDeLaCarpetaLaFotoDelAveToolStripMenuItem.Text = "Eliminar de la carpeta la foto del conejo"
        '
        'imagecliente
        '
        Me.imagecliente.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichaConImagenDelConejoToolStripMenuItem, Me.SinImagenToolStripMenuItem})
        Me.imagecliente.Name = "imagecliente"
        '
        'FichaConImagenDelConejoToolStripMenuItem
        '
        Me.FichaConImagenDelConejoToolStripMenuItem.Name = "FichaConImagenDelConejoToolStripMenuItem"
        Me.FichaConImagenDelConejoToolStripMenuItem.Text = "Ficha con imagen del conejo"
        '
        'SinImagenToolStripMenuItem
        '
        Me.SinImagenToolStripMenuItem.Name = "SinImagenToolStripMenuItem"
        Me.SinImagenToolStripMenuItem.Text = "Sin imagen"
        '
        'Contcausas
        '
        Me.Contcausas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MueteToolStripMenuItem, Me.DanaciónToolStripMenuItem, Me.AdopciónToolStripMenuItem})
        Me.Contcausas.Name = "Contcausas"
        '
        'MueteToolStripMenuItem
        '
        Me.MueteToolStripMenuItem.Name = "MueteToolStripMenuItem"
        Me.MueteToolStripMenuItem.Text = "Muerte"
        '
        'DanaciónToolStripMenuItem
        '
        Me.DanaciónToolStripMenuItem.Name = "DanaciónToolStripMenuItem"
        Me.DanaciónToolStripMenuItem.Text = "Donación"
        '
        'AdopciónToolStripMenuItem
        '
        Me.AdopciónToolStripMenuItem.Name = "AdopciónToolStripMenuItem"
        Me.AdopciónToolStripMenuItem.Text = "Adopción"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(0, 0)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'NumeroLicencia
        '
        Me.NumeroLicencia.Location = New System.Drawing.Point(0, 0)
        Me.NumeroLicencia.Name = "NumeroLicencia"
        Me.NumeroLicencia.Size = New System.Drawing.Size(0, 13)
        Me.NumeroLicencia.TabIndex = 4
        Me.NumeroLicencia.Text = ""
        Me.NumeroLicencia.Visible = False
        '
        'controlaskin
        '
        Me.controlaskin.Location = New System.Drawing.Point(0, 0)
        Me.controlaskin.Name = "controlaskin"
        Me.controlaskin.Size = New System.Drawing.Size(20, 20)
        Me.controlaskin.TabIndex = 5
        Me.controlaskin.Text = "0"
        Me.controlaskin.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(20, 20)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Visible = False
        '
        'largotexto
        '
        Me.largotexto.Location = New System.Drawing.Point(0, 0)
        Me.largotexto.Name = "largotexto"
        Me.largotexto.Size = New System.Drawing.Size(20, 20)
        Me.largotexto.TabIndex = 7
        Me.largotexto.Visible = False
    End Sub

    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim IDpajarosLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim PajaroLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim JaulaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CriadorLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FechaNacimientoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim SexoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim VariedadLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim EstadoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim PadresLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim NotaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim PadresLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FPadreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FPadreAnillaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FPadreAñoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FPadreVariedadLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FPadreAbueloLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FPadreOtro500Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FMadreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FMadreAnillaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FMadreAñoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FMadreVariedadLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FMadreAbueloLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FMadreOtro500Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        '
        'PajarosDataGridView
        '
        Me.PajarosDataGridView.AllowUserToAddRows = False
        Me.PajarosDataGridView.AllowUserToOrderColumns = True
        Me.PajarosDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PajarosDataGridView.AutoGenerateColumns = False
        Me.PajarosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn1, Me.FechaNacimiento, Me.FPadre, Me.FPadreAnilla, Me.FPadreVariedad, Me.FMadre, Me.FMadreAnilla, Me.FMadreVariedad})
        Me.PajarosDataGridView.ContextMenuStrip = Me.RegistroContext
        Me.PajarosDataGridView.DataSource = Me.PajarosBindingSource
        Me.PajarosDataGridView.Location = New System.Drawing.Point(0, 76)
        Me.PajarosDataGridView.Name = "PajarosDataGridView"
        Me.PajarosDataGridView.Size = New System.Drawing.Size(1024, 296)
        Me.PajarosDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Criador"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Afijo-criador"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 140
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Jaula"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Jaula"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Pajaro"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Conejo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Anilla"
        Me.DataGridViewTextBoxColumn5.HeaderText = "MicroChip"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 100
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Año"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Tatoo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 100
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.ContextMenuStrip = Me.SexarContext
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Sexo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Variedad"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Raza"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 140
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.ContextMenuStrip = Me.estado
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Estado"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Estado"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 85
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PrecioCompra"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Costo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 64
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Padres"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Padres"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 90
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Marcar1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Marcar"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'FechaNacimiento
        '
        Me.FechaNacimiento.DataPropertyName = "FechaNacimiento"
        Me.FechaNacimiento.HeaderText = "F. nacimiento"
        Me.FechaNacimiento.Name = "FechaNacimiento"
        Me.FechaNacimiento.Visible = False
        Me.FechaNacimiento.Width = 90
        '
        'FPadre
        '
        Me.FPadre.DataPropertyName = "FPadre"
        Me.FPadre.HeaderText = "FPadre"
        Me.FPadre.Name = "FPadre"
        Me.FPadre.Visible = False
        Me.FPadre.Width = 100
        '
        'FPadreAnilla
        '
        Me.FPadreAnilla.DataPropertyName = "FPadreAnilla"
        Me.FPadreAnilla.HeaderText = "FPadreAnilla"
        Me.FPadreAnilla.Name = "FPadreAnilla"
        Me.FPadreAnilla.Visible = False
        Me.FPadreAnilla.Width = 100
        '
        'FPadreVariedad
        '
        Me.FPadreVariedad.DataPropertyName = "FPadreVariedad"
        Me.FPadreVariedad.HeaderText = "FPadreVariedad"
        Me.FPadreVariedad.Name = "FPadreVariedad"
        Me.FPadreVariedad.Visible = False
        Me.FPadreVariedad.Width = 100
        '
        'FMadre
        '
        Me.FMadre.DataPropertyName = "FMadre"
        Me.FMadre.HeaderText = "FMadre"
        Me.FMadre.Name = "FMadre"
        Me.FMadre.Visible = False
        Me.FMadre.Width = 100
        '
        'FMadreAnilla
        '
        Me.FMadreAnilla.DataPropertyName = "FMadreAnilla"
        Me.FMadreAnilla.HeaderText = "FMadreAnilla"
        Me.FMadreAnilla.Name = "FMadreAnilla"
        Me.FMadreAnilla.Visible = False
        Me.FMadreAnilla.Width = 100
        '
        'FMadreVariedad
        '
        Me.FMadreVariedad.DataPropertyName = "FMadreVariedad"
        Me.FMadreVariedad.HeaderText = "FMadreVariedad"
        Me.FMadreVariedad.Name = "FMadreVariedad"
        Me.FMadreVariedad.Visible = False
        Me.FMadreVariedad.Width = 100
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 374)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(560, 344)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(IDpajarosLabel)
        Me.TabPage1.Controls.Add(Me.IDpajarosTextBox)
        Me.TabPage1.Controls.Add(PajaroLabel)
        Me.TabPage1.Controls.Add(Me.PajaroTextBox)
        Me.TabPage1.Controls.Add(JaulaLabel)
        Me.TabPage1.Controls.Add(Me.JaulaTextBox)
        Me.TabPage1.Controls.Add(CriadorLabel)
        Me.TabPage1.Controls.Add(Me.CriadorTextBox)
        Me.TabPage1.Controls.Add(FechaNacimientoLabel)
        Me.TabPage1.Controls.Add(Me.FechaNacimientoTextBox)
        Me.TabPage1.Controls.Add(SexoLabel)
        Me.TabPage1.Controls.Add(Me.SexoTextBox)
        Me.TabPage1.Controls.Add(VariedadLabel)
        Me.TabPage1.Controls.Add(Me.VariedadTextBox)
        Me.TabPage1.Controls.Add(EstadoLabel)
        Me.TabPage1.Controls.Add(Me.EstadoTextBox)
        Me.TabPage1.Controls.Add(PadresLabel)
        Me.TabPage1.Controls.Add(Me.PadresTextBox)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.PrecioCompraTextBox)
        Me.TabPage1.Controls.Add(NotaLabel)
        Me.TabPage1.Controls.Add(Me.NotaTextBox)
        Me.TabPage1.Controls.Add(Me.foco)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(552, 318)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Conejo"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'IDpajarosLabel
        '
        IDpajarosLabel.AutoSize = True
        IDpajarosLabel.Location = New System.Drawing.Point(6, 11)
        IDpajarosLabel.Name = "IDpajarosLabel"
        IDpajarosLabel.Size = New System.Drawing.Size(24, 13)
        IDpajarosLabel.TabIndex = 0
        IDpajarosLabel.Text = "Id.:"
        '
        'IDpajarosTextBox
        '
        Me.IDpajarosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "IDpajaros", True))
        Me.IDpajarosTextBox.Location = New System.Drawing.Point(92, 8)
        Me.IDpajarosTextBox.Name = "IDpajarosTextBox"
        Me.IDpajarosTextBox.ReadOnly = True
        Me.IDpajarosTextBox.Size = New System.Drawing.Size(60, 20)
        Me.IDpajarosTextBox.TabIndex = 1
        '
        'PajaroLabel
        '
        PajaroLabel.AutoSize = True
        PajaroLabel.Location = New System.Drawing.Point(6, 38)
        PajaroLabel.Name = "PajaroLabel"
        PajaroLabel.Size = New System.Drawing.Size(42, 13)
        PajaroLabel.TabIndex = 2
        PajaroLabel.Text = "Conejo:"
        '
        'PajaroTextBox
        '
        Me.PajaroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Pajaro", True))
        Me.PajaroTextBox.Location = New System.Drawing.Point(92, 35)
        Me.PajaroTextBox.Name = "PajaroTextBox"
        Me.PajaroTextBox.Size = New System.Drawing.Size(170, 20)
        Me.PajaroTextBox.TabIndex = 3
        '
        'JaulaLabel
        '
        JaulaLabel.AutoSize = True
        JaulaLabel.Location = New System.Drawing.Point(6, 65)
        JaulaLabel.Name = "JaulaLabel"
        JaulaLabel.Size = New System.Drawing.Size(36, 13)
        JaulaLabel.TabIndex = 4
        JaulaLabel.Text = "Jaula:"
        '
        'JaulaTextBox
        '
        Me.JaulaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Jaula", True))
        Me.JaulaTextBox.Location = New System.Drawing.Point(92, 62)
        Me.JaulaTextBox.Name = "JaulaTextBox"
        Me.JaulaTextBox.Size = New System.Drawing.Size(170, 20)
        Me.JaulaTextBox.TabIndex = 5
        '
        'CriadorLabel
        '
        CriadorLabel.AutoSize = True
        CriadorLabel.Location = New System.Drawing.Point(6, 92)
        CriadorLabel.Name = "CriadorLabel"
        CriadorLabel.Size = New System.Drawing.Size(84, 13)
        CriadorLabel.TabIndex = 6
        CriadorLabel.Text = "Afijo-criador:"
        '
        'CriadorTextBox
        '
        Me.CriadorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Criador", True))
        Me.CriadorTextBox.Location = New System.Drawing.Point(92, 89)
        Me.CriadorTextBox.Name = "CriadorTextBox"
        Me.CriadorTextBox.Size = New System.Drawing.Size(170, 20)
        Me.CriadorTextBox.TabIndex = 7
        '
        'FechaNacimientoLabel
        '
        FechaNacimientoLabel.AutoSize = True
        FechaNacimientoLabel.Location = New System.Drawing.Point(6, 119)
        FechaNacimientoLabel.Name = "FechaNacimientoLabel"
        FechaNacimientoLabel.Size = New System.Drawing.Size(84, 13)
        FechaNacimientoLabel.TabIndex = 8
        FechaNacimientoLabel.Text = "F. nacimiento:"
        '
        'FechaNacimientoTextBox
        '
        Me.FechaNacimientoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FechaNacimiento", True))
        Me.FechaNacimientoTextBox.Location = New System.Drawing.Point(92, 116)
        Me.FechaNacimientoTextBox.Name = "FechaNacimientoTextBox"
        Me.FechaNacimientoTextBox.Size = New System.Drawing.Size(90, 20)
        Me.FechaNacimientoTextBox.TabIndex = 9
        '
        'SexoLabel
        '
        SexoLabel.AutoSize = True
        SexoLabel.Location = New System.Drawing.Point(6, 146)
        SexoLabel.Name = "SexoLabel"
        SexoLabel.Size = New System.Drawing.Size(30, 13)
        SexoLabel.TabIndex = 10
        SexoLabel.Text = "Sexo:"
        '
        'SexoTextBox
        '
        Me.SexoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Sexo", True))
        Me.SexoTextBox.ContextMenuStrip = Me.Sexo
        Me.SexoTextBox.Location = New System.Drawing.Point(92, 143)
        Me.SexoTextBox.Name = "SexoTextBox"
        Me.SexoTextBox.Size = New System.Drawing.Size(40, 20)
        Me.SexoTextBox.TabIndex = 11
        Me.SexoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VariedadLabel
        '
        VariedadLabel.AutoSize = True
        VariedadLabel.Location = New System.Drawing.Point(6, 173)
        VariedadLabel.Name = "VariedadLabel"
        VariedadLabel.Size = New System.Drawing.Size(30, 13)
        VariedadLabel.TabIndex = 12
        VariedadLabel.Text = "Raza:"
        '
        'VariedadTextBox
        '
        Me.VariedadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Variedad", True))
        Me.VariedadTextBox.Location = New System.Drawing.Point(92, 170)
        Me.VariedadTextBox.Name = "VariedadTextBox"
        Me.VariedadTextBox.Size = New System.Drawing.Size(170, 20)
        Me.VariedadTextBox.TabIndex = 13
        '
        'EstadoLabel
        '
        EstadoLabel.AutoSize = True
        EstadoLabel.Location = New System.Drawing.Point(6, 200)
        EstadoLabel.Name = "EstadoLabel"
        EstadoLabel.Size = New System.Drawing.Size(42, 13)
        EstadoLabel.TabIndex = 14
        EstadoLabel.Text = "Estado:"
        '
        'EstadoTextBox
        '
        Me.EstadoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Estado", True))
        Me.EstadoTextBox.Location = New System.Drawing.Point(92, 197)
        Me.EstadoTextBox.Name = "EstadoTextBox"
        Me.EstadoTextBox.Size = New System.Drawing.Size(170, 20)
        Me.EstadoTextBox.TabIndex = 15
        '
        'PadresLabel
        '
        PadresLabel.AutoSize = True
        PadresLabel.Location = New System.Drawing.Point(6, 227)
        PadresLabel.Name = "PadresLabel"
        PadresLabel.Size = New System.Drawing.Size(42, 13)
        PadresLabel.TabIndex = 16
        PadresLabel.Text = "Padres:"
        '
        'PadresTextBox
        '
        Me.PadresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Padres", True))
        Me.PadresTextBox.Location = New System.Drawing.Point(92, 224)
        Me.PadresTextBox.Name = "PadresTextBox"
        Me.PadresTextBox.Size = New System.Drawing.Size(170, 20)
        Me.PadresTextBox.TabIndex = 17
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(266, 89)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(24, 22)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "..."
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(186, 116)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(24, 22)
        Me.Button10.TabIndex = 19
        Me.Button10.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button10, "Borrar la fecha de nacimiento")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(214, 116)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 20
        Me.TextBox2.Text = "Edad ?"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(266, 170)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 22)
        Me.Button6.TabIndex = 21
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(266, 224)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 22)
        Me.Button7.TabIndex = 22
        Me.Button7.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Button7, "Elegir la pareja de los padres")
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.AnillaTextBox)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Location = New System.Drawing.Point(320, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(225, 46)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "MicroChip"
        '
        'AnillaTextBox
        '
        Me.AnillaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Anilla", True))
        Me.AnillaTextBox.Location = New System.Drawing.Point(8, 17)
        Me.AnillaTextBox.Name = "AnillaTextBox"
        Me.AnillaTextBox.Size = New System.Drawing.Size(180, 20)
        Me.AnillaTextBox.TabIndex = 0
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(192, 16)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(24, 22)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "X"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AñoTextBox)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Location = New System.Drawing.Point(320, 50)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(225, 46)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tatoo"
        '
        'AñoTextBox
        '
        Me.AñoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Año", True))
        Me.AñoTextBox.Location = New System.Drawing.Point(8, 17)
        Me.AñoTextBox.Name = "AñoTextBox"
        Me.AñoTextBox.Size = New System.Drawing.Size(180, 20)
        Me.AñoTextBox.TabIndex = 0
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(192, 16)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(24, 22)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "X"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(322, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Costo:"
        '
        'PrecioCompraTextBox
        '
        Me.PrecioCompraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "PrecioCompra", True))
        Me.PrecioCompraTextBox.Location = New System.Drawing.Point(380, 103)
        Me.PrecioCompraTextBox.Name = "PrecioCompraTextBox"
        Me.PrecioCompraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrecioCompraTextBox.TabIndex = 26
        Me.PrecioCompraTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NotaLabel
        '
        NotaLabel.AutoSize = True
        NotaLabel.Location = New System.Drawing.Point(322, 133)
        NotaLabel.Name = "NotaLabel"
        NotaLabel.Size = New System.Drawing.Size(30, 13)
        NotaLabel.TabIndex = 27
        NotaLabel.Text = "Nota:"
        '
        'NotaTextBox
        '
        Me.NotaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Nota", True))
        Me.NotaTextBox.Location = New System.Drawing.Point(322, 150)
        Me.NotaTextBox.MaxLength = 500
        Me.NotaTextBox.Multiline = True
        Me.NotaTextBox.Name = "NotaTextBox"
        Me.NotaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotaTextBox.Size = New System.Drawing.Size(223, 120)
        Me.NotaTextBox.TabIndex = 28
        '
        'foco
        '
        Me.foco.Location = New System.Drawing.Point(546, 300)
        Me.foco.Name = "foco"
        Me.foco.Size = New System.Drawing.Size(1, 20)
        Me.foco.TabIndex = 29
        Me.foco.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(PadresLabel1)
        Me.TabPage2.Controls.Add(Me.PadresTextBox1)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(552, 318)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Padres"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PadresLabel1
        '
        PadresLabel1.AutoSize = True
        PadresLabel1.Location = New System.Drawing.Point(6, 11)
        PadresLabel1.Name = "PadresLabel1"
        PadresLabel1.Size = New System.Drawing.Size(42, 13)
        PadresLabel1.TabIndex = 0
        PadresLabel1.Text = "Pareja:"
        '
        'PadresTextBox1
        '
        Me.PadresTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Padres", True))
        Me.PadresTextBox1.Location = New System.Drawing.Point(92, 8)
        Me.PadresTextBox1.Name = "PadresTextBox1"
        Me.PadresTextBox1.Size = New System.Drawing.Size(200, 20)
        Me.PadresTextBox1.TabIndex = 1
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(296, 7)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(24, 22)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "..."
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(FPadreLabel)
        Me.GroupBox4.Controls.Add(Me.FPadreTextBox)
        Me.GroupBox4.Controls.Add(FPadreAnillaLabel)
        Me.GroupBox4.Controls.Add(Me.FPadreAnillaTextBox)
        Me.GroupBox4.Controls.Add(FPadreAñoLabel)
        Me.GroupBox4.Controls.Add(Me.FPadreAñoTextBox)
        Me.GroupBox4.Controls.Add(FPadreVariedadLabel)
        Me.GroupBox4.Controls.Add(Me.FPadreVariedadTextBox)
        Me.GroupBox4.Controls.Add(FPadreAbueloLabel)
        Me.GroupBox4.Controls.Add(Me.FPadreAbueloTextBox)
        Me.GroupBox4.Controls.Add(Me.Button12)
        Me.GroupBox4.Controls.Add(FPadreOtro500Label)
        Me.GroupBox4.Controls.Add(Me.FPadreOtro500TextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 36)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(270, 276)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Padre"
        '
        'FPadreLabel
        '
        FPadreLabel.AutoSize = True
        FPadreLabel.Location = New System.Drawing.Point(6, 23)
        FPadreLabel.Name = "FPadreLabel"
        FPadreLabel.Size = New System.Drawing.Size(66, 13)
        FPadreLabel.TabIndex = 0
        FPadreLabel.Text = "Ide. padre:"
        '
        'FPadreTextBox
        '
        Me.FPadreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FPadre", True))
        Me.FPadreTextBox.Location = New System.Drawing.Point(88, 20)
        Me.FPadreTextBox.Name = "FPadreTextBox"
        Me.FPadreTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FPadreTextBox.TabIndex = 1
        '
        'FPadreAnillaLabel
        '
        FPadreAnillaLabel.AutoSize = True
        FPadreAnillaLabel.Location = New System.Drawing.Point(6, 50)
        FPadreAnillaLabel.Name = "FPadreAnillaLabel"
        FPadreAnillaLabel.Size = New System.Drawing.Size(60, 13)
        FPadreAnillaLabel.TabIndex = 2
        FPadreAnillaLabel.Text = "MicroChip:"
        '
        'FPadreAnillaTextBox
        '
        Me.FPadreAnillaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FPadreAnilla", True))
        Me.FPadreAnillaTextBox.Location = New System.Drawing.Point(88, 47)
        Me.FPadreAnillaTextBox.Name = "FPadreAnillaTextBox"
        Me.FPadreAnillaTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FPadreAnillaTextBox.TabIndex = 3
        '
        'FPadreAñoLabel
        '
        FPadreAñoLabel.AutoSize = True
        FPadreAñoLabel.Location = New System.Drawing.Point(6, 77)
        FPadreAñoLabel.Name = "FPadreAñoLabel"
        FPadreAñoLabel.Size = New System.Drawing.Size(84, 13)
        FPadreAñoLabel.TabIndex = 4
        FPadreAñoLabel.Text = "F. nacimiento:"
        '
        'FPadreAñoTextBox
        '
        Me.FPadreAñoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FPadreAño", True))
        Me.FPadreAñoTextBox.Location = New System.Drawing.Point(88, 74)
        Me.FPadreAñoTextBox.Name = "FPadreAñoTextBox"
        Me.FPadreAñoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FPadreAñoTextBox.TabIndex = 5
        '
        'FPadreVariedadLabel
        '
        FPadreVariedadLabel.AutoSize = True
        FPadreVariedadLabel.Location = New System.Drawing.Point(6, 104)
        FPadreVariedadLabel.Name = "FPadreVariedadLabel"
        FPadreVariedadLabel.Size = New System.Drawing.Size(30, 13)
        FPadreVariedadLabel.TabIndex = 6
        FPadreVariedadLabel.Text = "Raza:"
        '
        'FPadreVariedadTextBox
        '
        Me.FPadreVariedadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FPadreVariedad", True))
        Me.FPadreVariedadTextBox.Location = New System.Drawing.Point(88, 101)
        Me.FPadreVariedadTextBox.Name = "FPadreVariedadTextBox"
        Me.FPadreVariedadTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FPadreVariedadTextBox.TabIndex = 7
        '
        'FPadreAbueloLabel
        '
        FPadreAbueloLabel.AutoSize = True
        FPadreAbueloLabel.Location = New System.Drawing.Point(6, 131)
        FPadreAbueloLabel.Name = "FPadreAbueloLabel"
        FPadreAbueloLabel.Size = New System.Drawing.Size(36, 13)
        FPadreAbueloLabel.TabIndex = 8
        FPadreAbueloLabel.Text = "Tatoo:"
        '
        'FPadreAbueloTextBox
        '
        Me.FPadreAbueloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FPadreAbuelo", True))
        Me.FPadreAbueloTextBox.Location = New System.Drawing.Point(88, 128)
        Me.FPadreAbueloTextBox.Name = "FPadreAbueloTextBox"
        Me.FPadreAbueloTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FPadreAbueloTextBox.TabIndex = 9
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(240, 100)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(24, 22)
        Me.Button12.TabIndex = 10
        Me.Button12.Text = "..."
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'FPadreOtro500Label
        '
        FPadreOtro500Label.AutoSize = True
        FPadreOtro500Label.Location = New System.Drawing.Point(6, 158)
        FPadreOtro500Label.Name = "FPadreOtro500Label"
        FPadreOtro500Label.Size = New System.Drawing.Size(30, 13)
        FPadreOtro500Label.TabIndex = 11
        FPadreOtro500Label.Text = "Nota:"
        '
        'FPadreOtro500TextBox
        '
        Me.FPadreOtro500TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FPadreOtro500", True))
        Me.FPadreOtro500TextBox.Location = New System.Drawing.Point(6, 175)
        Me.FPadreOtro500TextBox.Multiline = True
        Me.FPadreOtro500TextBox.Name = "FPadreOtro500TextBox"
        Me.FPadreOtro500TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FPadreOtro500TextBox.Size = New System.Drawing.Size(256, 95)
        Me.FPadreOtro500TextBox.TabIndex = 12
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(FMadreLabel)
        Me.GroupBox7.Controls.Add(Me.FMadreTextBox)
        Me.GroupBox7.Controls.Add(FMadreAnillaLabel)
        Me.GroupBox7.Controls.Add(Me.FMadreAnillaTextBox)
        Me.GroupBox7.Controls.Add(FMadreAñoLabel)
        Me.GroupBox7.Controls.Add(Me.FMadreAñoTextBox)
        Me.GroupBox7.Controls.Add(FMadreVariedadLabel)
        Me.GroupBox7.Controls.Add(Me.FMadreVariedadTextBox)
        Me.GroupBox7.Controls.Add(FMadreAbueloLabel)
        Me.GroupBox7.Controls.Add(Me.FMadreAbueloTextBox)
        Me.GroupBox7.Controls.Add(Me.Button13)
        Me.GroupBox7.Controls.Add(FMadreOtro500Label)
        Me.GroupBox7.Controls.Add(Me.FMadreOtro500TextBox)
        Me.GroupBox7.Location = New System.Drawing.Point(278, 36)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(270, 276)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Madre"
        '
        'FMadreLabel
        '
        FMadreLabel.AutoSize = True
        FMadreLabel.Location = New System.Drawing.Point(6, 23)
        FMadreLabel.Name = "FMadreLabel"
        FMadreLabel.Size = New System.Drawing.Size(66, 13)
        FMadreLabel.TabIndex = 0
        FMadreLabel.Text = "Ide. madre:"
        '
        'FMadreTextBox
        '
        Me.FMadreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FMadre", True))
        Me.FMadreTextBox.Location = New System.Drawing.Point(88, 20)
        Me.FMadreTextBox.Name = "FMadreTextBox"
        Me.FMadreTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FMadreTextBox.TabIndex = 1
        '
        'FMadreAnillaLabel
        '
        FMadreAnillaLabel.AutoSize = True
        FMadreAnillaLabel.Location = New System.Drawing.Point(6, 50)
        FMadreAnillaLabel.Name = "FMadreAnillaLabel"
        FMadreAnillaLabel.Size = New System.Drawing.Size(60, 13)
        FMadreAnillaLabel.TabIndex = 2
        FMadreAnillaLabel.Text = "MicroChip:"
        '
        'FMadreAnillaTextBox
        '
        Me.FMadreAnillaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FMadreAnilla", True))
        Me.FMadreAnillaTextBox.Location = New System.Drawing.Point(88, 47)
        Me.FMadreAnillaTextBox.Name = "FMadreAnillaTextBox"
        Me.FMadreAnillaTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FMadreAnillaTextBox.TabIndex = 3
        '
        'FMadreAñoLabel
        '
        FMadreAñoLabel.AutoSize = True
        FMadreAñoLabel.Location = New System.Drawing.Point(6, 77)
        FMadreAñoLabel.Name = "FMadreAñoLabel"
        FMadreAñoLabel.Size = New System.Drawing.Size(84, 13)
        FMadreAñoLabel.TabIndex = 4
        FMadreAñoLabel.Text = "F. nacimiento:"
        '
        'FMadreAñoTextBox
        '
        Me.FMadreAñoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FMadreAño", True))
        Me.FMadreAñoTextBox.Location = New System.Drawing.Point(88, 74)
        Me.FMadreAñoTextBox.Name = "FMadreAñoTextBox"
        Me.FMadreAñoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FMadreAñoTextBox.TabIndex = 5
        '
        'FMadreVariedadLabel
        '
        FMadreVariedadLabel.AutoSize = True
        FMadreVariedadLabel.Location = New System.Drawing.Point(6, 104)
        FMadreVariedadLabel.Name = "FMadreVariedadLabel"
        FMadreVariedadLabel.Size = New System.Drawing.Size(30, 13)
        FMadreVariedadLabel.TabIndex = 6
        FMadreVariedadLabel.Text = "Raza:"
        '
        'FMadreVariedadTextBox
        '
        Me.FMadreVariedadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FMadreVariedad", True))
        Me.FMadreVariedadTextBox.Location = New System.Drawing.Point(88, 101)
        Me.FMadreVariedadTextBox.Name = "FMadreVariedadTextBox"
        Me.FMadreVariedadTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FMadreVariedadTextBox.TabIndex = 7
        '
        'FMadreAbueloLabel
        '
        FMadreAbueloLabel.AutoSize = True
        FMadreAbueloLabel.Location = New System.Drawing.Point(6, 131)
        FMadreAbueloLabel.Name = "FMadreAbueloLabel"
        FMadreAbueloLabel.Size = New System.Drawing.Size(36, 13)
        FMadreAbueloLabel.TabIndex = 8
        FMadreAbueloLabel.Text = "Tatoo:"
        '
        'FMadreAbueloTextBox
        '
        Me.FMadreAbueloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FMadreAbuelo", True))
        Me.FMadreAbueloTextBox.Location = New System.Drawing.Point(88, 128)
        Me.FMadreAbueloTextBox.Name = "FMadreAbueloTextBox"
        Me.FMadreAbueloTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FMadreAbueloTextBox.TabIndex = 9
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(240, 100)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(24, 22)
        Me.Button13.TabIndex = 10
        Me.Button13.Text = "..."
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'FMadreOtro500Label
        '
        FMadreOtro500Label.AutoSize = True
        FMadreOtro500Label.Location = New System.Drawing.Point(6, 158)
        FMadreOtro500Label.Name = "FMadreOtro500Label"
        FMadreOtro500Label.Size = New System.Drawing.Size(30, 13)
        FMadreOtro500Label.TabIndex = 11
        FMadreOtro500Label.Text = "Nota:"
        '
        'FMadreOtro500TextBox
        '
        Me.FMadreOtro500TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FMadreOtro500", True))
        Me.FMadreOtro500TextBox.Location = New System.Drawing.Point(6, 175)
        Me.FMadreOtro500TextBox.Multiline = True
        Me.FMadreOtro500TextBox.Name = "FMadreOtro500TextBox"
        Me.FMadreOtro500TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FMadreOtro500TextBox.Size = New System.Drawing.Size(256, 95)
        Me.FMadreOtro500TextBox.TabIndex = 12
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.texhijo)
        Me.TabPage3.Controls.Add(Me.Texmpadre)
        Me.TabPage3.Controls.Add(Me.Texmadre)
        Me.TabPage3.Controls.Add(Me.Campo3TextBox)
        Me.TabPage3.Controls.Add(Me.FCriadorTextBox)
        Me.TabPage3.Controls.Add(Me.FMadre2Otro100TextBox)
        Me.TabPage3.Controls.Add(Me.FPadre2Otro100TextBox)
        Me.TabPage3.Controls.Add(Me.Button38)
        Me.TabPage3.Controls.Add(Me.Button30)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.ShapeContainer1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(552, 318)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Pedigrí"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.TextBox30)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.TextBox29)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.TextBox28)
        Me.GroupBox5.Controls.Add(Me.Button28)
        Me.GroupBox5.Controls.Add(Me.Button32)
        Me.GroupBox5.Controls.Add(Me.Button35)
        Me.GroupBox5.Location = New System.Drawing.Point(190, 90)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(230, 125)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Editar etiqueta"
        Me.GroupBox5.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 21)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(42, 13)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "Línea 1"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(58, 18)
        Me.TextBox30.MaxLength = 100
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(165, 20)
        Me.TextBox30.TabIndex = 1
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 45)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(42, 13)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "Línea 2"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(58, 42)
        Me.TextBox29.MaxLength = 100
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(165, 20)
        Me.TextBox29.TabIndex = 3
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 69)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(42, 13)
        Me.Label59.TabIndex = 4
        Me.Label59.Text = "Línea 3"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(58, 66)
        Me.TextBox28.MaxLength = 100
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(165, 20)
        Me.TextBox28.TabIndex = 5
        '
        'Button28
        '
        Me.Button28.Enabled = False
        Me.Button28.Location = New System.Drawing.Point(6, 94)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(70, 24)
        Me.Button28.TabIndex = 6
        Me.Button28.Text = "Guardar"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Enabled = False
        Me.Button32.Location = New System.Drawing.Point(80, 94)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(70, 24)
        Me.Button32.TabIndex = 7
        Me.Button32.Text = "Deshacer"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(154, 94)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(70, 24)
        Me.Button35.TabIndex = 8
        Me.Button35.Text = "Cerrar"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'texhijo
        '
        Me.texhijo.Location = New System.Drawing.Point(10, 120)
        Me.texhijo.Multiline = True
        Me.texhijo.Name = "texhijo"
        Me.texhijo.ReadOnly = True
        Me.texhijo.Size = New System.Drawing.Size(160, 48)
        Me.texhijo.TabIndex = 1
        '
        'Texmpadre
        '
        Me.Texmpadre.ContextMenuStrip = Me.menupedigri
        Me.Texmpadre.Location = New System.Drawing.Point(200, 40)
        Me.Texmpadre.Multiline = True
        Me.Texmpadre.Name = "Texmpadre"
        Me.Texmpadre.ReadOnly = True
        Me.Texmpadre.Size = New System.Drawing.Size(160, 48)
        Me.Texmpadre.TabIndex = 2
        '
        'Texmadre
        '
        Me.Texmadre.ContextMenuStrip = Me.menupedigri
        Me.Texmadre.Location = New System.Drawing.Point(200, 200)
        Me.Texmadre.Multiline = True
        Me.Texmadre.Name = "Texmadre"
        Me.Texmadre.ReadOnly = True
        Me.Texmadre.Size = New System.Drawing.Size(160, 48)
        Me.Texmadre.TabIndex = 3
        '
        'Campo3TextBox
        '
        Me.Campo3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Campo3", True))
        Me.Campo3TextBox.ContextMenuStrip = Me.menupedigri
        Me.Campo3TextBox.Location = New System.Drawing.Point(370, 10)
        Me.Campo3TextBox.Multiline = True
        Me.Campo3TextBox.Name = "Campo3TextBox"
        Me.Campo3TextBox.ReadOnly = True
        Me.Campo3TextBox.Size = New System.Drawing.Size(160, 48)
        Me.Campo3TextBox.TabIndex = 4
        '
        'FCriadorTextBox
        '
        Me.FCriadorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FCriador", True))
        Me.FCriadorTextBox.ContextMenuStrip = Me.menupedigri
        Me.FCriadorTextBox.Location = New System.Drawing.Point(370, 70)
        Me.FCriadorTextBox.Multiline = True
        Me.FCriadorTextBox.Name = "FCriadorTextBox"
        Me.FCriadorTextBox.ReadOnly = True
        Me.FCriadorTextBox.Size = New System.Drawing.Size(160, 48)
        Me.FCriadorTextBox.TabIndex = 5
        '
        'FMadre2Otro100TextBox
        '
        Me.FMadre2Otro100TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FMadre2Otro100", True))
        Me.FMadre2Otro100TextBox.ContextMenuStrip = Me.menupedigri
        Me.FMadre2Otro100TextBox.Location = New System.Drawing.Point(370, 170)
        Me.FMadre2Otro100TextBox.Multiline = True
        Me.FMadre2Otro100TextBox.Name = "FMadre2Otro100TextBox"
        Me.FMadre2Otro100TextBox.ReadOnly = True
        Me.FMadre2Otro100TextBox.Size = New System.Drawing.Size(160, 48)
        Me.FMadre2Otro100TextBox.TabIndex = 6
        '
        'FPadre2Otro100TextBox
        '
        Me.FPadre2Otro100TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "FPadre2Otro100", True))
        Me.FPadre2Otro100TextBox.ContextMenuStrip = Me.menupedigri
        Me.FPadre2Otro100TextBox.Location = New System.Drawing.Point(370, 230)
        Me.FPadre2Otro100TextBox.Multiline = True
        Me.FPadre2Otro100TextBox.Name = "FPadre2Otro100TextBox"
        Me.FPadre2Otro100TextBox.ReadOnly = True
        Me.FPadre2Otro100TextBox.Size = New System.Drawing.Size(160, 48)
        Me.FPadre2Otro100TextBox.TabIndex = 7
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(10, 180)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(170, 24)
        Me.Button38.TabIndex = 8
        Me.Button38.Text = "Ver descendencia"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(10, 208)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(170, 24)
        Me.Button30.TabIndex = 9
        Me.Button30.Text = "Editar etiqueta"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 236)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(170, 24)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Agregar conejo a la etiqueta"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(546, 312)
        Me.ShapeContainer1.TabIndex = 99
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 359
        Me.LineShape10.X2 = 364
        Me.LineShape10.Y1 = 251
        Me.LineShape10.Y2 = 251
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 359
        Me.LineShape9.X2 = 364
        Me.LineShape9.Y1 = 191
        Me.LineShape9.Y2 = 191
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 359
        Me.LineShape8.X2 = 359
        Me.LineShape8.Y1 = 191
        Me.LineShape8.Y2 = 251
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 359
        Me.LineShape7.X2 = 364
        Me.LineShape7.Y1 = 91
        Me.LineShape7.Y2 = 91
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 359
        Me.LineShape6.X2 = 364
        Me.LineShape6.Y1 = 31
        Me.LineShape6.Y2 = 31
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 359
        Me.LineShape5.X2 = 359
        Me.LineShape5.Y1 = 31
        Me.LineShape5.Y2 = 91
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 187
        Me.LineShape4.X2 = 194
        Me.LineShape4.Y1 = 221
        Me.LineShape4.Y2 = 221
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 187
        Me.LineShape3.X2 = 194
        Me.LineShape3.Y1 = 61
        Me.LineShape3.Y2 = 61
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 187
        Me.LineShape2.X2 = 187
        Me.LineShape2.Y1 = 61
        Me.LineShape2.Y2 = 221
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 177
        Me.LineShape1.X2 = 187
        Me.LineShape1.Y1 = 141
        Me.LineShape1.Y2 = 141
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape7.Location = New System.Drawing.Point(364, 224)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(165, 53)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape6.Location = New System.Drawing.Point(364, 164)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(165, 53)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape5.Location = New System.Drawing.Point(364, 64)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(165, 53)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape4.Location = New System.Drawing.Point(364, 4)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(165, 53)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape3.Location = New System.Drawing.Point(194, 194)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(165, 53)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape2.Location = New System.Drawing.Point(4, 114)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(165, 53)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape1.Location = New System.Drawing.Point(194, 34)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(165, 53)
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Controls.Add(Me.GroupBox14)
        Me.TabPage7.Controls.Add(Me.Label70)
        Me.TabPage7.Controls.Add(Me.Label78)
        Me.TabPage7.Controls.Add(Me.TextBox60)
        Me.TabPage7.Controls.Add(Me.Label79)
        Me.TabPage7.Controls.Add(Me.TextBox57)
        Me.TabPage7.Controls.Add(Me.Label80)
        Me.TabPage7.Controls.Add(Me.TextBox56)
        Me.TabPage7.Controls.Add(Me.Label81)
        Me.TabPage7.Controls.Add(Me.TextBox59)
        Me.TabPage7.Controls.Add(Me.Label82)
        Me.TabPage7.Controls.Add(Me.TextBox58)
        Me.TabPage7.Controls.Add(Me.Button46)
        Me.TabPage7.Controls.Add(Me.Button40)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(552, 318)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Cesión"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.TextBox45)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.TextBox46)
        Me.GroupBox12.Controls.Add(Me.Label34)
        Me.GroupBox12.Controls.Add(Me.TextBox47)
        Me.GroupBox12.Controls.Add(Me.Button44)
        Me.GroupBox12.Controls.Add(Me.Button45)
        Me.GroupBox12.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(270, 140)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Criador / propietario que cede"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 21)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(108, 13)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "Nombre y apellidos"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(110, 18)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(152, 20)
        Me.TextBox45.TabIndex = 1
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 48)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(18, 13)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "NIF"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(110, 45)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(152, 20)
        Me.TextBox46.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "Domicilio"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(110, 72)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(152, 20)
        Me.TextBox47.TabIndex = 5
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(110, 104)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(74, 26)
        Me.Button44.TabIndex = 6
        Me.Button44.Text = "Guardar"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(188, 104)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(74, 26)
        Me.Button45.TabIndex = 7
        Me.Button45.Text = "Cargar"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label75)
        Me.GroupBox14.Controls.Add(Me.TextBox55)
        Me.GroupBox14.Controls.Add(Me.Label76)
        Me.GroupBox14.Controls.Add(Me.TextBox54)
        Me.GroupBox14.Controls.Add(Me.Label77)
        Me.GroupBox14.Controls.Add(Me.TextBox53)
        Me.GroupBox14.Controls.Add(Me.Button42)
        Me.GroupBox14.Controls.Add(Me.Button47)
        Me.GroupBox14.Location = New System.Drawing.Point(278, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(270, 140)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Nuevo propietario"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 21)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(108, 13)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "Nombre y apellidos"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(110, 18)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(152, 20)
        Me.TextBox55.TabIndex = 1
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 48)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(18, 13)
        Me.Label76.TabIndex = 2
        Me.Label76.Text = "NIF"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(110, 45)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(152, 20)
        Me.TextBox54.TabIndex = 3
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(6, 75)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(54, 13)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "Domicilio"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(110, 72)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(152, 20)
        Me.TextBox53.TabIndex = 5
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(110, 104)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(74, 26)
        Me.Button42.TabIndex = 6
        Me.Button42.Text = "Guardar"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(188, 104)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(74, 26)
        Me.Button47.TabIndex = 7
        Me.Button47.Text = "Cargar"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(8, 152)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(126, 13)
        Me.Label70.TabIndex = 2
        Me.Label70.Text = "Ejemplar que se cede:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(8, 175)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(84, 13)
        Me.Label78.TabIndex = 3
        Me.Label78.Text = "Identificación"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(114, 172)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(152, 20)
        Me.TextBox60.TabIndex = 4
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(8, 202)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(42, 13)
        Me.Label79.TabIndex = 5
        Me.Label79.Text = "Especie"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(114, 199)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(152, 20)
        Me.TextBox57.TabIndex = 6
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(8, 229)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(72, 13)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "Nombre común"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(114, 226)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(152, 20)
        Me.TextBox56.TabIndex = 8
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(282, 175)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 13)
        Me.Label81.TabIndex = 9
        Me.Label81.Text = "Sexo"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(388, 172)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(152, 20)
        Me.TextBox59.TabIndex = 10
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(282, 202)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(78, 13)
        Me.Label82.TabIndex = 11
        Me.Label82.Text = "F. nacimiento"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(388, 199)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(152, 20)
        Me.TextBox58.TabIndex = 12
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(282, 226)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(266, 26)
        Me.Button46.TabIndex = 13
        Me.Button46.Text = "Copiar los datos del conejo seleccionado"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(8, 262)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(540, 30)
        Me.Button40.TabIndex = 14
        Me.Button40.Text = "Imprimir documento de cesión"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.CheckBox14)
        Me.TabPage6.Controls.Add(Me.CheckBox15)
        Me.TabPage6.Controls.Add(Me.CheckBox16)
        Me.TabPage6.Controls.Add(Me.CheckBox17)
        Me.TabPage6.Controls.Add(Me.CheckBox18)
        Me.TabPage6.Controls.Add(Me.padreuno)
        Me.TabPage6.Controls.Add(Me.madreuno)
        Me.TabPage6.Controls.Add(Me.Button5)
        Me.TabPage6.Controls.Add(Me.Button25)
        Me.TabPage6.Controls.Add(Me.PictureBox8)
        Me.TabPage6.Controls.Add(Me.PictureBox7)
        Me.TabPage6.Controls.Add(Me.PictureBox2)
        Me.TabPage6.Controls.Add(Me.PictureBox4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(552, 318)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "Certificado LOE"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(330, 19)
        Me.CheckBox14.TabIndex = 0
        Me.CheckBox14.Text = "Utilizar datos de criador y cliente"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(8, 31)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(330, 19)
        Me.CheckBox15.TabIndex = 1
        Me.CheckBox15.Text = "Poner la fecha de hoy"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(8, 54)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(330, 19)
        Me.CheckBox16.TabIndex = 2
        Me.CheckBox16.Text = "Imprimir los datos del conejo"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(8, 77)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(330, 19)
        Me.CheckBox17.TabIndex = 3
        Me.CheckBox17.Text = "Imprimir los datos de titularidad del criador"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(8, 100)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(330, 19)
        Me.CheckBox18.TabIndex = 4
        Me.CheckBox18.Text = "Imprimir la imagen del conejo en lugar del logo"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'padreuno
        '
        Me.padreuno.Location = New System.Drawing.Point(8, 130)
        Me.padreuno.Multiline = True
        Me.padreuno.Name = "padreuno"
        Me.padreuno.ReadOnly = True
        Me.padreuno.Size = New System.Drawing.Size(200, 48)
        Me.padreuno.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.padreuno, "Padre")
        '
        'madreuno
        '
        Me.madreuno.Location = New System.Drawing.Point(214, 130)
        Me.madreuno.Multiline = True
        Me.madreuno.Name = "madreuno"
        Me.madreuno.ReadOnly = True
        Me.madreuno.Size = New System.Drawing.Size(200, 48)
        Me.madreuno.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.madreuno, "Madre")
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(8, 190)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 30)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Certificado del libro de orígenes"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(214, 190)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(200, 30)
        Me.Button25.TabIndex = 8
        Me.Button25.Text = "Certificado de identificación"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(424, 8)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(120, 80)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 9
        Me.PictureBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox8, "Logotipo para el certificado")
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(424, 96)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(58, 58)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 10
        Me.PictureBox7.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(486, 96)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(58, 58)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(424, 162)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(58, 58)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 12
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Abrir el documento MRW mascotas")
    End Sub

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage16)
        Me.TabControl2.Controls.Add(Me.TabPage18)
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Controls.Add(Me.TabPage17)
        Me.TabControl2.Controls.Add(Me.TabPage19)
        Me.TabControl2.Controls.Add(Me.TabPage20)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Location = New System.Drawing.Point(562, 374)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(462, 344)
        Me.TabControl2.TabIndex = 2
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.fotoAve)
        Me.TabPage16.Controls.Add(Me.Label4)
        Me.TabPage16.Controls.Add(Me.Button20)
        Me.TabPage16.Controls.Add(Me.Button14)
        Me.TabPage16.Controls.Add(Me.Button33)
        Me.TabPage16.Controls.Add(Me.PictureBox16)
        Me.TabPage16.Controls.Add(Me.PictureBox5)
        Me.TabPage16.Controls.Add(Me.GroupBox8)
        Me.TabPage16.Controls.Add(Me.GroupBox6)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(454, 318)
        Me.TabPage16.TabIndex = 0
        Me.TabPage16.Text = "Imagen"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'fotoAve
        '
        Me.fotoAve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fotoAve.ContextMenuStrip = Me.fotosAve
        Me.fotoAve.Location = New System.Drawing.Point(6, 6)
        Me.fotoAve.Name = "fotoAve"
        Me.fotoAve.Size = New System.Drawing.Size(225, 200)
        Me.fotoAve.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.fotoAve.TabIndex = 0
        Me.fotoAve.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "X Y - Mb/Kb"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(6, 230)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(110, 26)
        Me.Button20.TabIndex = 2
        Me.Button20.Text = "Insertar imagen"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(121, 230)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(110, 26)
        Me.Button14.TabIndex = 3
        Me.Button14.Text = "Eliminar imagen"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(6, 260)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(110, 26)
        Me.Button33.TabIndex = 4
        Me.Button33.Text = "Restablecer"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Location = New System.Drawing.Point(121, 260)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox16.TabIndex = 5
        Me.PictureBox16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox16, "Guardar cambios en la imagen")
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(151, 260)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox5.TabIndex = 6
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Tamaño de la imagen")
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.TrackBar1ave)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.TrackBar2ave)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.TrackBar3ave)
        Me.GroupBox8.Location = New System.Drawing.Point(238, 2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(210, 230)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Calidad de la imagen"
        Me.GroupBox8.Visible = False
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(190, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Compresión: 50%"
        '
        'TrackBar1ave
        '
        Me.TrackBar1ave.Location = New System.Drawing.Point(8, 36)
        Me.TrackBar1ave.Maximum = 100
        Me.TrackBar1ave.Name = "TrackBar1ave"
        Me.TrackBar1ave.Size = New System.Drawing.Size(190, 45)
        Me.TrackBar1ave.TabIndex = 1
        Me.TrackBar1ave.TickFrequency = 10
        Me.TrackBar1ave.Value = 50
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 90)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(190, 15)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Resolución original"
        '
        'TrackBar2ave
        '
        Me.TrackBar2ave.Location = New System.Drawing.Point(8, 106)
        Me.TrackBar2ave.Maximum = 5
        Me.TrackBar2ave.Name = "TrackBar2ave"
        Me.TrackBar2ave.Size = New System.Drawing.Size(190, 45)
        Me.TrackBar2ave.TabIndex = 3
        Me.TrackBar2ave.Value = 0
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 160)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(190, 15)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Reducir: 50%"
        '
        'TrackBar3ave
        '
        Me.TrackBar3ave.Location = New System.Drawing.Point(8, 176)
        Me.TrackBar3ave.Maximum = 8
        Me.TrackBar3ave.Name = "TrackBar3ave"
        Me.TrackBar3ave.Size = New System.Drawing.Size(190, 45)
        Me.TrackBar3ave.TabIndex = 5
        Me.TrackBar3ave.Value = 5
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CantoTextBox)
        Me.GroupBox6.Controls.Add(Me.Button37)
        Me.GroupBox6.Controls.Add(Me.Button31)
        Me.GroupBox6.Controls.Add(Me.Button39)
        Me.GroupBox6.Location = New System.Drawing.Point(238, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(210, 230)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Imagen en carpeta"
        '
        'CantoTextBox
        '
        Me.CantoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Canto", True))
        Me.CantoTextBox.ContextMenuStrip = Me.eliminarfotoave
        Me.CantoTextBox.Location = New System.Drawing.Point(8, 20)
        Me.CantoTextBox.Name = "CantoTextBox"
        Me.CantoTextBox.Size = New System.Drawing.Size(194, 20)
        Me.CantoTextBox.TabIndex = 0
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(8, 48)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(194, 26)
        Me.Button37.TabIndex = 1
        Me.Button37.Text = "Ver dirección de la imagen"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(8, 78)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(194, 26)
        Me.Button31.TabIndex = 2
        Me.Button31.Text = "Abrir la carpeta"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(8, 108)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(194, 26)
        Me.Button39.TabIndex = 3
        Me.Button39.Text = "Mostrar la imagen"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Label33)
        Me.TabPage18.Controls.Add(Me.Label22)
        Me.TabPage18.Controls.Add(Me.TextBox22)
        Me.TabPage18.Controls.Add(Me.Label12)
        Me.TabPage18.Controls.Add(Me.TextBox13)
        Me.TabPage18.Controls.Add(Me.Label13)
        Me.TabPage18.Controls.Add(Me.TextBox14)
        Me.TabPage18.Controls.Add(Me.Label14)
        Me.TabPage18.Controls.Add(Me.TextBox15)
        Me.TabPage18.Controls.Add(Me.Label15)
        Me.TabPage18.Controls.Add(Me.TextBox16)
        Me.TabPage18.Controls.Add(Me.Label16)
        Me.TabPage18.Controls.Add(Me.TextBox17)
        Me.TabPage18.Controls.Add(Me.Label17)
        Me.TabPage18.Controls.Add(Me.TextBox18)
        Me.TabPage18.Controls.Add(Me.Label18)
        Me.TabPage18.Controls.Add(Me.TextBox19)
        Me.TabPage18.Controls.Add(Me.Label9)
        Me.TabPage18.Controls.Add(Me.TextBox20)
        Me.TabPage18.Controls.Add(Me.Label8)
        Me.TabPage18.Controls.Add(Me.TextBox21)
        Me.TabPage18.Controls.Add(Me.ImageLogoPictureBox)
        Me.TabPage18.Controls.Add(Me.Button23)
        Me.TabPage18.ContextMenuStrip = Me.LogoCriador
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(454, 318)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Criador"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(6, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(280, 18)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Nombre del criadero"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 33)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Nº criador"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(90, 30)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(200, 20)
        Me.TextBox22.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Nombre"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(90, 56)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(200, 20)
        Me.TextBox13.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Dirección"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(90, 82)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(200, 20)
        Me.TextBox14.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 111)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Localidad"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(90, 108)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(200, 20)
        Me.TextBox15.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 137)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Provincia"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(90, 134)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(200, 20)
        Me.TextBox16.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 163)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 13)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "País"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(90, 160)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(200, 20)
        Me.TextBox17.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 189)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Código postal"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(90, 186)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(200, 20)
        Me.TextBox18.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 215)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 13)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "NIF"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(90, 212)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(200, 20)
        Me.TextBox19.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 241)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Teléfono"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(90, 238)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(200, 20)
        Me.TextBox20.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 267)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Fax"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(90, 264)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(200, 20)
        Me.TextBox21.TabIndex = 20
        '
        'ImageLogoPictureBox
        '
        Me.ImageLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.LogotipoBindingSource, "ImageLogo", True))
        Me.ImageLogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImageLogoPictureBox.ContextMenuStrip = Me.LogoCriador
        Me.ImageLogoPictureBox.Location = New System.Drawing.Point(300, 30)
        Me.ImageLogoPictureBox.Name = "ImageLogoPictureBox"
        Me.ImageLogoPictureBox.Size = New System.Drawing.Size(145, 110)
        Me.ImageLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImageLogoPictureBox.TabIndex = 21
        Me.ImageLogoPictureBox.TabStop = False
        '
        'Button23
        '
        Me.Button23.ContextMenuStrip = Me.LogoCriador
        Me.Button23.Location = New System.Drawing.Point(300, 146)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(145, 26)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "Criador"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.AxMonthView1)
        Me.TabPage15.Controls.Add(Me.Button56)
        Me.TabPage15.Controls.Add(Me.TextBox4)
        Me.TabPage15.Controls.Add(Me.Button57)
        Me.TabPage15.Controls.Add(Me.TextBox3)
        Me.TabPage15.Controls.Add(Me.Label40)
        Me.TabPage15.Controls.Add(Me.TextBox5)
        Me.TabPage15.Controls.Add(Me.TextBox6)
        Me.TabPage15.Controls.Add(Me.Button58)
        Me.TabPage15.Controls.Add(Me.Button61)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(454, 318)
        Me.TabPage15.TabIndex = 2
        Me.TabPage15.Text = "Tratamiento"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'AxMonthView1
        '
        Me.AxMonthView1.Location = New System.Drawing.Point(6, 6)
        Me.AxMonthView1.Name = "AxMonthView1"
        Me.AxMonthView1.Size = New System.Drawing.Size(170, 160)
        Me.AxMonthView1.TabIndex = 0
        '
        'Button56
        '
        Me.Button56.Enabled = False
        Me.Button56.Location = New System.Drawing.Point(6, 174)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(110, 26)
        Me.Button56.TabIndex = 1
        Me.Button56.Text = "Guardar"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(298, 8)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(148, 20)
        Me.TextBox4.TabIndex = 2
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(234, 174)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(110, 26)
        Me.Button57.TabIndex = 3
        Me.Button57.Text = "Borrar todo"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(298, 36)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(148, 20)
        Me.TextBox3.TabIndex = 4
        '
        'Label40
        '
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(184, 66)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(110, 15)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Sin fecha"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(298, 63)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(148, 20)
        Me.TextBox5.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TextBox5, "Días de tratamiento")
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(184, 90)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(262, 76)
        Me.TextBox6.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TextBox6, "Nota del tratamiento")
        '
        'Button58
        '
        Me.Button58.Enabled = False
        Me.Button58.Location = New System.Drawing.Point(120, 174)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(110, 26)
        Me.Button58.TabIndex = 8
        Me.Button58.Text = "Deshacer"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(348, 174)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(98, 26)
        Me.Button61.TabIndex = 9
        Me.Button61.Text = "Borrar fechas"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label47)
        Me.TabPage14.Controls.Add(Me.PlumajeTextBox)
        Me.TabPage14.Controls.Add(Me.Label46)
        Me.TabPage14.Controls.Add(Me.FisicoTextBox)
        Me.TabPage14.Controls.Add(Me.Label32)
        Me.TabPage14.Controls.Add(Me.HabitoTextBox)
        Me.TabPage14.Controls.Add(Me.Label39)
        Me.TabPage14.Controls.Add(Me.AlimentacionTextBox)
        Me.TabPage14.Controls.Add(Me.Label11)
        Me.TabPage14.Controls.Add(Me.TratamientoTextBox)
        Me.TabPage14.Controls.Add(Me.Button41)
        Me.TabPage14.Controls.Add(Me.GroupBox11)
        Me.TabPage14.Controls.Add(Me.TextBox7)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(454, 318)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Genética"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 11)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(48, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Genotipo"
        '
        'PlumajeTextBox
        '
        Me.PlumajeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Plumaje", True))
        Me.PlumajeTextBox.ContextMenuStrip = Me.MenuGenetica
        Me.PlumajeTextBox.Location = New System.Drawing.Point(90, 8)
        Me.PlumajeTextBox.Multiline = True
        Me.PlumajeTextBox.Name = "PlumajeTextBox"
        Me.PlumajeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PlumajeTextBox.Size = New System.Drawing.Size(220, 44)
        Me.PlumajeTextBox.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 61)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 13)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "Fenotipo"
        '
        'FisicoTextBox
        '
        Me.FisicoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Fisico", True))
        Me.FisicoTextBox.ContextMenuStrip = Me.MenuGenetica
        Me.FisicoTextBox.Location = New System.Drawing.Point(90, 58)
        Me.FisicoTextBox.Multiline = True
        Me.FisicoTextBox.Name = "FisicoTextBox"
        Me.FisicoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FisicoTextBox.Size = New System.Drawing.Size(220, 44)
        Me.FisicoTextBox.TabIndex = 3
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 111)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(42, 13)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "Hábitos"
        '
        'HabitoTextBox
        '
        Me.HabitoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Habito", True))
        Me.HabitoTextBox.ContextMenuStrip = Me.MenuGenetica
        Me.HabitoTextBox.Location = New System.Drawing.Point(90, 108)
        Me.HabitoTextBox.Multiline = True
        Me.HabitoTextBox.Name = "HabitoTextBox"
        Me.HabitoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HabitoTextBox.Size = New System.Drawing.Size(220, 44)
        Me.HabitoTextBox.TabIndex = 5
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 161)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(72, 13)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "Alimentación"
        '
        'AlimentacionTextBox
        '
        Me.AlimentacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Alimentacion", True))
        Me.AlimentacionTextBox.ContextMenuStrip = Me.MenuGenetica
        Me.AlimentacionTextBox.Location = New System.Drawing.Point(90, 158)
        Me.AlimentacionTextBox.Multiline = True
        Me.AlimentacionTextBox.Name = "AlimentacionTextBox"
        Me.AlimentacionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AlimentacionTextBox.Size = New System.Drawing.Size(220, 44)
        Me.AlimentacionTextBox.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Tratamiento"
        '
        'TratamientoTextBox
        '
        Me.TratamientoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PajarosBindingSource, "Tratamiento", True))
        Me.TratamientoTextBox.ContextMenuStrip = Me.MenuGenetica
        Me.TratamientoTextBox.Location = New System.Drawing.Point(90, 208)
        Me.TratamientoTextBox.Multiline = True
        Me.TratamientoTextBox.Name = "TratamientoTextBox"
        Me.TratamientoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TratamientoTextBox.Size = New System.Drawing.Size(220, 44)
        Me.TratamientoTextBox.TabIndex = 9
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(6, 262)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(304, 26)
        Me.Button41.TabIndex = 10
        Me.Button41.Text = "Genotipos"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.PictureBox9)
        Me.GroupBox11.Location = New System.Drawing.Point(318, 2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(130, 150)
        Me.GroupBox11.TabIndex = 11
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Genotipo"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(118, 124)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(318, 160)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(130, 20)
        Me.TextBox7.TabIndex = 12
        Me.TextBox7.Visible = False
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.ToolStrip1)
        Me.TabPage17.Controls.Add(Me.GroupBox9)
        Me.TabPage17.Controls.Add(Me.Label29)
        Me.TabPage17.Controls.Add(Me.PictureBox6)
        Me.TabPage17.Controls.Add(Me.CheckBox8)
        Me.TabPage17.Controls.Add(Me.Button16)
        Me.TabPage17.Controls.Add(Me.Label30)
        Me.TabPage17.Controls.Add(Me.Label31)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(454, 318)
        Me.TabPage17.TabIndex = 4
        Me.TabPage17.Text = "Cliente"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripButton22, Me.ToolStripButton20, Me.ToolStripButton23})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.TabIndex = 0
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Text = "Clientes"
        Me.ToolStripButton18.ToolTipText = "Copiar un cliente del registro de clientes"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "Guardar"
        Me.ToolStripButton19.ToolTipText = "Guardar los datos del cliente"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Text = "Cargar"
        Me.ToolStripButton22.ToolTipText = "Cargar los datos guardados del cliente"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "Borrar"
        Me.ToolStripButton20.ToolTipText = "Borrar los datos del cliente"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Text = "Opciones"
        Me.ToolStripButton23.ToolTipText = "Opciones del documento"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.TextBox31)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.TextBox32)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.TextBox34)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.TextBox35)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Controls.Add(Me.TextBox37)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.TextBox38)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.TextBox39)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.TextBox40)
        Me.GroupBox9.Location = New System.Drawing.Point(4, 30)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(286, 252)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Datos del cliente"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Nombre"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(80, 20)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(198, 20)
        Me.TextBox31.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 50)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(54, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Domicilio"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(80, 47)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(198, 20)
        Me.TextBox32.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 77)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 13)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Local./C.P."
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(80, 74)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(198, 20)
        Me.TextBox34.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Prov./País"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(80, 101)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(198, 20)
        Me.TextBox35.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 131)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 13)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Teléfono"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(80, 128)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(198, 20)
        Me.TextBox37.TabIndex = 9
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 158)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 13)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "NIF"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(80, 155)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(198, 20)
        Me.TextBox38.TabIndex = 11
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 185)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(36, 13)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "Correo"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(80, 182)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(198, 20)
        Me.TextBox39.TabIndex = 13
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 212)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(18, 13)
        Me.Label62.TabIndex = 14
        Me.Label62.Text = "Web"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(80, 209)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(198, 20)
        Me.TextBox40.TabIndex = 15
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(296, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(102, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Imagen del conejo"
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.ContextMenuStrip = Me.imagecliente
        Me.PictureBox6.Location = New System.Drawing.Point(296, 48)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(150, 120)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(296, 174)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(150, 19)
        Me.CheckBox8.TabIndex = 4
        Me.CheckBox8.Text = "Imprimir los abuelos"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(296, 198)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(150, 40)
        Me.Button16.TabIndex = 5
        Me.Button16.Text = "Imprimir ficha del conejo para el cliente"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(296, 244)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(138, 13)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Doble clic en la imagen"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(296, 260)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(114, 13)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "para verla ampliada"
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.Label54)
        Me.TabPage19.Controls.Add(Me.TextBox26)
        Me.TabPage19.Controls.Add(Me.Label53)
        Me.TabPage19.Controls.Add(Me.TextBox25)
        Me.TabPage19.Controls.Add(Me.Label20)
        Me.TabPage19.Controls.Add(Me.TextBox27)
        Me.TabPage19.Controls.Add(Me.Label49)
        Me.TabPage19.Controls.Add(Me.TextBox9)
        Me.TabPage19.Controls.Add(Me.Label52)
        Me.TabPage19.Controls.Add(Me.TextBox24)
        Me.TabPage19.Controls.Add(Me.Label51)
        Me.TabPage19.Controls.Add(Me.TextBox23)
        Me.TabPage19.Controls.Add(Me.Button24)
        Me.TabPage19.Controls.Add(Me.Button2)
        Me.TabPage19.Controls.Add(Me.TextBox49)
        Me.TabPage19.Controls.Add(Me.Label10)
        Me.TabPage19.Controls.Add(Me.TextBox11)
        Me.TabPage19.Controls.Add(Me.Label48)
        Me.TabPage19.Controls.Add(Me.TextBox10)
        Me.TabPage19.Controls.Add(Me.Label50)
        Me.TabPage19.Controls.Add(Me.TextBox8)
        Me.TabPage19.Controls.Add(Me.CheckBox19)
        Me.TabPage19.Controls.Add(Me.CheckBox2)
        Me.TabPage19.Controls.Add(Me.Button22)
        Me.TabPage19.Controls.Add(Me.Button15)
        Me.TabPage19.Controls.Add(Me.Button3)
        Me.TabPage19.Controls.Add(Me.Button43)
        Me.TabPage19.Controls.Add(Me.VentasDataGridView)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(454, 318)
        Me.TabPage19.TabIndex = 5
        Me.TabPage19.Text = "Venta"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 11)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(42, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Cliente"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(90, 8)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(110, 20)
        Me.TextBox26.TabIndex = 1
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 38)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(30, 13)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Fecha"
        Me.ToolTip1.SetToolTip(Me.Label53, "Clic para borrar la fecha")
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(90, 35)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(110, 20)
        Me.TextBox25.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 65)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Concepto"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(90, 62)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(140, 20)
        Me.TextBox27.TabIndex = 5
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 92)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 13)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "Nº conejos"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(90, 89)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(60, 20)
        Me.TextBox9.TabIndex = 7
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 119)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(78, 13)
        Me.Label52.TabIndex = 8
        Me.Label52.Text = "Precio unidad"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(90, 116)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(80, 20)
        Me.TextBox24.TabIndex = 9
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 146)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 13)
        Me.Label51.TabIndex = 10
        Me.Label51.Text = "IVA %"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(90, 143)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(60, 20)
        Me.TextBox23.TabIndex = 11
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(204, 7)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(30, 22)
        Me.Button24.TabIndex = 12
        Me.Button24.Text = "..."
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(154, 141)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 22)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Impuesto..."
        Me.ToolTip1.SetToolTip(Me.Button2, "Poner nombre al tipo de impuesto")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(90, 170)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(140, 20)
        Me.TextBox49.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.TextBox49, "Criador o propietario")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(246, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Importe"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(320, 8)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(126, 20)
        Me.TextBox11.TabIndex = 16
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(246, 38)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 13)
        Me.Label48.TabIndex = 17
        Me.Label48.Text = "Impuesto"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(320, 35)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(126, 20)
        Me.TextBox10.TabIndex = 18
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(246, 65)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 13)
        Me.Label50.TabIndex = 19
        Me.Label50.Text = "Total"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(320, 62)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(126, 20)
        Me.TextBox8.TabIndex = 20
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(246, 90)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(200, 19)
        Me.CheckBox19.TabIndex = 21
        Me.CheckBox19.Text = "Importe con impuesto incluido"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(246, 112)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 32)
        Me.CheckBox2.TabIndex = 22
        Me.CheckBox2.Text = "Eliminar del registro los conejos vendidos"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(246, 150)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(200, 30)
        Me.Button22.TabIndex = 23
        Me.Button22.Text = "Registrar venta de los seleccionados"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(246, 184)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(200, 26)
        Me.Button15.TabIndex = 24
        Me.Button15.Text = "Imprimir recibo"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(246, 214)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 26)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Guardar valores de venta"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(246, 244)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(200, 26)
        Me.Button43.TabIndex = 26
        Me.Button43.Text = "Ver registro de ventas"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'VentasDataGridView
        '
        Me.VentasDataGridView.AllowUserToAddRows = False
        Me.VentasDataGridView.AutoGenerateColumns = False
        Me.VentasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51})
        Me.VentasDataGridView.DataSource = Me.VentasBindingSource
        Me.VentasDataGridView.Location = New System.Drawing.Point(6, 200)
        Me.VentasDataGridView.Name = "VentasDataGridView"
        Me.VentasDataGridView.Size = New System.Drawing.Size(200, 60)
        Me.VentasDataGridView.TabIndex = 27
        Me.VentasDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "IDventas"
        Me.DataGridViewTextBoxColumn32.HeaderText = "IDventas"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 100
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Criador"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Criador"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 100
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Fecha"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 100
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Cliente"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Cliente"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 100
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Variedad"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Variedad"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 100
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Anilla"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Anilla"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 100
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Año"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Año"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 100
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Sexo"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 100
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Importe"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Importe"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 100
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Nota"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Nota"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 100
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Otrodato"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Otrodato"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 100
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Otrodato2"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Otrodato2"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 100
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Marcar1"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Marcar1"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.Width = 100
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Marcar2"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Marcar2"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.Width = 100
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "EnlaceVentas"
        Me.DataGridViewTextBoxColumn44.HeaderText = "EnlaceVentas"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 100
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "fechanacimiento"
        Me.DataGridViewTextBoxColumn45.HeaderText = "fechanacimiento"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 100
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "observaciones"
        Me.DataGridViewTextBoxColumn46.HeaderText = "observaciones"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 100
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "edad"
        Me.DataGridViewTextBoxColumn47.HeaderText = "edad"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 100
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "nombre"
        Me.DataGridViewTextBoxColumn48.HeaderText = "nombre"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 100
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "criadorpropitario"
        Me.DataGridViewTextBoxColumn49.HeaderText = "criadorpropitario"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 100
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "padres"
        Me.DataGridViewTextBoxColumn50.HeaderText = "padres"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 100
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "foto"
        Me.DataGridViewTextBoxColumn51.HeaderText = "foto"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 100
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.TextBox33)
        Me.TabPage20.Controls.Add(Me.CheckBox4)
        Me.TabPage20.Controls.Add(Me.CheckBox1)
        Me.TabPage20.Controls.Add(Me.CheckBox3)
        Me.TabPage20.Controls.Add(Me.CheckBox5)
        Me.TabPage20.Controls.Add(Me.CheckBox6)
        Me.TabPage20.Controls.Add(Me.PictureBox1)
        Me.TabPage20.Controls.Add(Me.RadioButton12)
        Me.TabPage20.Controls.Add(Me.RadioButton11)
        Me.TabPage20.Controls.Add(Me.Label55)
        Me.TabPage20.Controls.Add(Me.ComboBox2)
        Me.TabPage20.Controls.Add(Me.Label56)
        Me.TabPage20.Controls.Add(Me.ComboBox3)
        Me.TabPage20.Controls.Add(Me.Button26)
        Me.TabPage20.Controls.Add(Me.Button29)
        Me.TabPage20.Controls.Add(Me.PictureBox3)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(454, 318)
        Me.TabPage20.TabIndex = 6
        Me.TabPage20.Text = "Ficha"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(6, 8)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(240, 20)
        Me.TextBox33.TabIndex = 0
        Me.TextBox33.Text = "Ficha del conejo"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(252, 8)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(120, 19)
        Me.CheckBox4.TabIndex = 1
        Me.CheckBox4.Text = "Mostrar título"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(6, 36)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(240, 19)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Imprimir el nombre del criadero"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(6, 59)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(240, 19)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Text = "Incluir los datos del criador"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(6, 82)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(240, 19)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Incluir la imagen del conejo"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(6, 105)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(240, 19)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "Marca de corte"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(250, 104)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'RadioButton12
        '
        Me.RadioButton12.Checked = True
        Me.RadioButton12.Location = New System.Drawing.Point(6, 130)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(240, 19)
        Me.RadioButton12.TabIndex = 7
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Con los datos de los padres"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(6, 152)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(240, 19)
        Me.RadioButton11.TabIndex = 8
        Me.RadioButton11.Text = "Sin los datos de los padres"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(6, 182)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(110, 20)
        Me.Label55.TabIndex = 9
        Me.Label55.Text = "Color de líneas"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(122, 182)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox2.TabIndex = 10
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(6, 210)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(110, 20)
        Me.Label56.TabIndex = 11
        Me.Label56.Text = "Color del texto"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(122, 210)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox3.TabIndex = 12
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(6, 244)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(130, 28)
        Me.Button26.TabIndex = 13
        Me.Button26.Text = "Guardar opciones"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(142, 244)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(130, 28)
        Me.Button29.TabIndex = 14
        Me.Button29.Text = "Imprimir ficha"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(284, 36)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 150)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label65)
        Me.TabPage5.Controls.Add(Me.TextBox41)
        Me.TabPage5.Controls.Add(Me.Label66)
        Me.TabPage5.Controls.Add(Me.TextBox42)
        Me.TabPage5.Controls.Add(Me.Label60)
        Me.TabPage5.Controls.Add(Me.TextBox44)
        Me.TabPage5.Controls.Add(Me.TextBox48)
        Me.TabPage5.Controls.Add(Me.CheckBox13)
        Me.TabPage5.Controls.Add(Me.Button27)
        Me.TabPage5.Controls.Add(Me.Button18)
        Me.TabPage5.Controls.Add(Me.Button17)
        Me.TabPage5.Controls.Add(Me.NodrizasDataGridView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(454, 318)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "Bajas"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 11)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(60, 13)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "Fecha baja"
        '
        'TextBox41
        '
        Me.TextBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox41.Location = New System.Drawing.Point(90, 8)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(110, 20)
        Me.TextBox41.TabIndex = 1
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox41, "Doble clic para elegir la fecha; clic en la etiqueta para borrarla")
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 38)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(30, 13)
        Me.Label66.TabIndex = 2
        Me.Label66.Text = "Causa"
        '
        'TextBox42
        '
        Me.TextBox42.ContextMenuStrip = Me.Contcausas
        Me.TextBox42.Location = New System.Drawing.Point(90, 35)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(160, 20)
        Me.TextBox42.TabIndex = 3
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 65)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(78, 13)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "Nº de conejos"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(90, 62)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(50, 20)
        Me.TextBox44.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBox44, "Número de conejos seleccionados que se dan de baja")
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(146, 62)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(104, 20)
        Me.TextBox48.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TextBox48, "Número de conejos que se anota en la baja")
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(6, 92)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(300, 19)
        Me.CheckBox13.TabIndex = 7
        Me.CheckBox13.Text = "Borrar del registro los conejos al darlos de baja"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(260, 8)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(186, 26)
        Me.Button27.TabIndex = 8
        Me.Button27.Text = "Guardar fecha y causa"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(6, 120)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(210, 50)
        Me.Button18.TabIndex = 9
        Me.Button18.Text = "Registrar los conejos seleccionados como bajas"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(222, 120)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(210, 50)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "Ir al registro de bajas"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'NodrizasDataGridView
        '
        Me.NodrizasDataGridView.AllowUserToAddRows = False
        Me.NodrizasDataGridView.AutoGenerateColumns = False
        Me.NodrizasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.NodrizasDataGridView.DataSource = Me.NodrizasBindingSource
        Me.NodrizasDataGridView.Location = New System.Drawing.Point(6, 180)
        Me.NodrizasDataGridView.Name = "NodrizasDataGridView"
        Me.NodrizasDataGridView.Size = New System.Drawing.Size(166, 53)
        Me.NodrizasDataGridView.TabIndex = 11
        Me.NodrizasDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDnodrizas"
        Me.DataGridViewTextBoxColumn1.HeaderText = "IDnodrizas"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 100
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "NumeroFila"
        Me.DataGridViewTextBoxColumn11.HeaderText = "NumeroFila"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 100
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "fecha1"
        Me.DataGridViewTextBoxColumn12.HeaderText = "fecha1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 100
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "fecha2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "fecha2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 100
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "datos1100"
        Me.DataGridViewTextBoxColumn15.HeaderText = "datos1100"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 100
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "datos2100"
        Me.DataGridViewTextBoxColumn16.HeaderText = "datos2100"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 100
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "datos3100"
        Me.DataGridViewTextBoxColumn17.HeaderText = "datos3100"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 100
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "datos4200"
        Me.DataGridViewTextBoxColumn18.HeaderText = "datos4200"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 100
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "datos5200"
        Me.DataGridViewTextBoxColumn19.HeaderText = "datos5200"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 100
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "marcar1"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "marcar1"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 100
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "marcar2"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "marcar2"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Width = 100
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "enlacenodriza"
        Me.DataGridViewTextBoxColumn20.HeaderText = "enlacenodriza"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 100
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "tatoo"
        Me.DataGridViewTextBoxColumn21.HeaderText = "tatoo"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 100
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "observaciones500"
        Me.DataGridViewTextBoxColumn22.HeaderText = "observaciones500"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 100
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "edad"
        Me.DataGridViewTextBoxColumn23.HeaderText = "edad"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 100
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "nombre300"
        Me.DataGridViewTextBoxColumn24.HeaderText = "nombre300"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 100
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "criadorpropie300"
        Me.DataGridViewTextBoxColumn25.HeaderText = "criadorpropie300"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 100
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "sexo"
        Me.DataGridViewTextBoxColumn26.HeaderText = "sexo"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 100
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "foto"
        Me.DataGridViewTextBoxColumn27.HeaderText = "foto"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 100
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "otros200"
        Me.DataGridViewTextBoxColumn28.HeaderText = "otros200"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 100
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "otrosmas200"
        Me.DataGridViewTextBoxColumn29.HeaderText = "otrosmas200"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 100
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "nuevo300"
        Me.DataGridViewTextBoxColumn30.HeaderText = "nuevo300"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 100
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "nuevomas300"
        Me.DataGridViewTextBoxColumn31.HeaderText = "nuevomas300"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 100
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(454, 318)
        Me.TabPage4.TabIndex = 8
        Me.TabPage4.Text = "Imprimir pedigrí"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(6, 8)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(200, 30)
        Me.Button21.TabIndex = 0
        Me.Button21.Text = "Imprimir pedigrí"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Pedigrí de 5 generaciones"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(212, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(230, 15)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Opciones de impresión..."
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label21)
        Me.GroupBox10.Controls.Add(Me.CheckBox7)
        Me.GroupBox10.Controls.Add(Me.CheckBox9)
        Me.GroupBox10.Controls.Add(Me.CheckBox10)
        Me.GroupBox10.Controls.Add(Me.CheckBox12)
        Me.GroupBox10.Controls.Add(Me.CheckBox11)
        Me.GroupBox10.Controls.Add(Me.imagimprime)
        Me.GroupBox10.Controls.Add(Me.Button48)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 80)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(440, 210)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Opciones de impresión"
        '
        'Label21
        '
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label21.Location = New System.Drawing.Point(414, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Label21, "Ocultar las opciones")
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(8, 22)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(250, 19)
        Me.CheckBox7.TabIndex = 1
        Me.CheckBox7.Text = "Poner la fecha"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(8, 46)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(250, 19)
        Me.CheckBox9.TabIndex = 2
        Me.CheckBox9.Text = "Datos del criador"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(8, 70)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(250, 19)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.Text = "Datos del cliente"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(8, 94)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(250, 19)
        Me.CheckBox12.TabIndex = 4
        Me.CheckBox12.Text = "Imprimir la imagen"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(8, 118)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(250, 19)
        Me.CheckBox11.TabIndex = 5
        Me.CheckBox11.Text = "Imagen del conejo en el pedigrí"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'imagimprime
        '
        Me.imagimprime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imagimprime.Location = New System.Drawing.Point(280, 30)
        Me.imagimprime.Name = "imagimprime"
        Me.imagimprime.Size = New System.Drawing.Size(150, 120)
        Me.imagimprime.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imagimprime.TabIndex = 6
        Me.imagimprime.TabStop = False
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(280, 156)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(150, 26)
        Me.Button48.TabIndex = 7
        Me.Button48.Text = "Logo / imagen"
        Me.ToolTip1.SetToolTip(Me.Button48, "Cambiar la imagen impresa entre la foto del conejo y el logo del criadero")
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 740)
        Me.Controls.Add(Me.PajarosDataGridView)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.NumeroLicencia)
        Me.Controls.Add(Me.controlaskin)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.largotexto)
        Me.Controls.Add(Me.PajarosBindingNavigator)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CuniCria - Registro del criadero"
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PajarosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParejasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NodrizasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogotipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PajarosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PajarosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fotoAve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1ave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2ave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3ave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VentasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NodrizasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imagimprime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.PajarosBindingNavigator.ResumeLayout(False)
        Me.PajarosBindingNavigator.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.RegistroContext.ResumeLayout(False)
        Me.SexarContext.ResumeLayout(False)
        Me.Sexo.ResumeLayout(False)
        Me.estado.ResumeLayout(False)
        Me.fotosAve.ResumeLayout(False)
        Me.LogoCriador.ResumeLayout(False)
        Me.MenuGenetica.ResumeLayout(False)
        Me.menupedigri.ResumeLayout(False)
        Me.eliminarfotoave.ResumeLayout(False)
        Me.imagecliente.ResumeLayout(False)
        Me.Contcausas.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
