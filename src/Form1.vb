' Declares the state of the main Windows Forms form: the designer-created controls, plus fields
' that the form's code shares across its methods. Two grids, one for Nodrizas and one for Ventas,
' each follow the same chain: a typed-dataset table adapter, then a BindingSource, then a
' DataGridView. A set of eight print pipelines follows, each made of a page setup dialog, a
' preview dialog and a PrintDocument. The remaining fields are images, a grid printer helper, an
' MCI sound entry point and running Single totals, all kept at form level so their values persist
' between event handlers.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents lets any method of the form subscribe to these controls' events through a Handles
    ''' clause; assigning a new object to the field moves those subscriptions to the new control.
    ''' </summary>
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite its name, this field is typed as ToolStripTextBox, so it offers editable Text inside
    ''' the menu and has no menu-item behaviour such as Checked or a DropDown.
    ''' </summary>
    Friend WithEvents CuniCriaToolStripMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BajasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MuertoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' NodrizasBindingSource sits between the adapter-filled table and the grid. The grid shows the
    ''' binding source's current list and position, and grid edits land in the in-memory DataTable.
    ''' Those edits reach the database only when the table adapter's Update is called.
    ''' </summary>
    Friend WithEvents NodrizasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NodrizasTableAdapter As CuniCriav1.AviCDatosDataSetTableAdapters.NodrizasTableAdapter
    Friend WithEvents NodrizasDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These numbered columns say nothing about their content through their names; the
    ''' DataPropertyName set on each one decides which table field it shows, so that property must
    ''' be checked before relying on any column here.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' These columns are the only ones in this set with descriptive names, but they still bind
    ''' through DataPropertyName like the numbered ones.
    ''' </summary>
    Friend WithEvents FechaNacimiento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FPadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FPadreAnilla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FPadreVariedad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FMadre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FMadreAnilla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FMadreVariedad As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The Ventas grid repeats the Nodrizas chain with its own adapter and binding source, so the
    ''' two grids share no currency position or pending edits.
    ''' </summary>
    Friend WithEvents VentasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VentasTableAdapter As CuniCriav1.AviCDatosDataSetTableAdapters.VentasTableAdapter
    Friend WithEvents VentasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' TextBox49 and CheckBox19 are declared apart from the designer's grouped controls, so their
    ''' placement on the form can only be found through their Parent at run time.
    ''' </summary>
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox17 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GuardarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Images are held at form level so a picture assigned in one method is still available after
    ''' that method returns, for example when a later event draws it; both fields start as Nothing.
    ''' </summary>
    Private ImageToPrint As Image
    Private ImageToPrint2 As Image
    ''' <summary>
    ''' A Label field, not a control created by the designer list above, so it stays Nothing until
    ''' code assigns it.
    ''' </summary>
    Private pestañacliente As Label
    ''' <summary>
    ''' Boolean flags start False when the form is constructed.
    ''' </summary>
    Private desconectaautostar As Boolean
    ''' <summary>
    ''' Binds to the ANSI entry point of winmm's MCI command interface. The command is sent as text,
    ''' and any reply is written into lpstrReturnString, up to uReturnLength characters. The call
    ''' returns 0 on success or a nonzero MCI error code, so the result must be checked to detect a
    ''' failed command.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
    ''' <summary>
    ''' Each numbered triple is a separate print pipeline: the page setup dialog edits settings, the
    ''' preview dialog renders the document, and the PrintDocument raises the page events. Keeping
    ''' eight independent instances lets each report keep its own paper and margin settings.
    ''' </summary>
    Private psd As PageSetupDialog
    Private ppd As PrintPreviewDialog
    ''' <summary>
    ''' WithEvents on every PrintDocument lets PrintPage, BeginPrint and EndPrint handlers attach
    ''' with Handles clauses; PrintPage fires once per page until the handler sets HasMorePages to
    ''' False.
    ''' </summary>
    Private WithEvents pDoc As Drawing.Printing.PrintDocument
    Private psd2 As PageSetupDialog
    Private ppd2 As PrintPreviewDialog
    Private WithEvents pDoc2 As Drawing.Printing.PrintDocument
    Private psd3 As PageSetupDialog
    Private ppd3 As PrintPreviewDialog
    Private WithEvents pDoc3 As Drawing.Printing.PrintDocument

    Private psd4 As PageSetupDialog
    Private ppd4 As PrintPreviewDialog
    Private WithEvents pDoc4 As Drawing.Printing.PrintDocument

    Private psd5 As PageSetupDialog
    Private ppd5 As PrintPreviewDialog
    Private WithEvents pDoc5 As Drawing.Printing.PrintDocument

    Private psd6 As PageSetupDialog
    Private ppd6 As PrintPreviewDialog
    Private WithEvents pDoc6 As Drawing.Printing.PrintDocument

    Private psd7 As PageSetupDialog
    Private ppd7 As PrintPreviewDialog
    Private WithEvents pDoc7 As Drawing.Printing.PrintDocument

    Private psd8 As PageSetupDialog
    Private ppd8 As PrintPreviewDialog
    Private WithEvents pDoc8 As Drawing.Printing.PrintDocument
    ''' <summary>
    ''' A form-level field keeps a single instance alive across successive PrintPage calls, whereas
    ''' a local variable would start over on every page.
    ''' </summary>
    Private MyDataGridViewPrinter As DataGridViewPrinter 'variable global solo  para la impresion del historico
    Private nvaes As Single
    ''' <summary>
    ''' Single keeps only about seven significant digits, so a total of 1234567.89 is stored as
    ''' 1234568, and adding many fractional amounts can drift by small amounts. All of these start
    ''' at 0 with the form.
    ''' </summary>
    Private impoave, impuesto, totalaves, totalimpu, total, totalporave As Single ' para poder imprimir global
End Class
