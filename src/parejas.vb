<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class parejas
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CorregirTodasLasJaulasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Tratamiento1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons that share one parent container are mutually exclusive, so checking one
    ''' unchecks the others in that container.
    ''' </summary>
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents fechanacimiento As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PonerFechaALosNacimientosSeleccionadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Huevos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HuevosBuenos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HuevosMalos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nacidos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents NuevaCríaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FechaDeLaCamadaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Checked is a Boolean, so a database null in a bound column needs handling before it reaches
    ''' this control.
    ''' </summary>
    Friend WithEvents Marcar2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This is the same ActiveX wrapper as AxMonthView3. It has the same registration requirement,
    ''' and its properties cannot be used before the control has been created.
    ''' </summary>
    Friend WithEvents AxMonthView1 As AxMSComCtl2.AxMonthView
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Contcausas As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MueteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The grid bound to this source shows only what its Filter and the current row of its parent
    ''' source allow. An empty grid can mean a filter, not an empty table.
    ''' </summary>
    Friend WithEvents NodrizasBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fill follows the same ClearBeforeFill rule for this adapter.
    ''' </summary>
    Friend WithEvents NodrizasTableAdapter As CuniCriav1.AviCDatosDataSetTableAdapters.NodrizasTableAdapter
    Friend WithEvents NodrizasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PuestasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumeroHuevo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OtroDato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaNacer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anilla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Varidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Otrodato1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Estado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nodrizamarcar As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents nodrizanombre As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Fields declared with Dim at class level are Private. A Boolean starts as False until
    ''' something sets it.
    ''' </summary>
    Private cargainfopuesta As Boolean
    ''' <summary>
    ''' This starts as Nothing and must be assigned before any member is used.
    ''' </summary>
    Dim buscarfecha As TextBox
    Dim numero As String
    Dim nota As String
    Dim jaula As String
    ''' <summary>
    ''' A Color field starts as Color.Empty, not as a visible colour. Test it with IsEmpty rather
    ''' than comparing it with Color.Black.
    ''' </summary>
    Dim coloruno As Color
    Dim colordos As Color
    Dim colortres As Color
    ''' <summary>
    ''' These strings start as Nothing. In Visual Basic, comparing Nothing with "" using = gives
    ''' True, but calling a member such as Length on Nothing throws NullReferenceException.
    ''' </summary>
    Dim colornumero1 As String
    Dim colornumero2 As String
    Dim colornumero3 As String
    ''' <summary>
    ''' This starts as Nothing until an instance is assigned.
    ''' </summary>
    Dim MyDataGridViewPrinter As DataGridViewPrinter
    ''' <summary>
    ''' Byte holds only 0 to 255, and Visual Basic checks integer overflow by default. Storing 255 +
    ''' 1 back into this field raises an OverflowException instead of wrapping to 0.
    ''' </summary>
    Dim copiarporta As Byte
    Dim imrpimircriasoparejas As String
    Dim MiEdad As String
End Class
