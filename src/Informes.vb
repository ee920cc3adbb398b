' Declares the designer-maintained fields of a Windows Forms form. These are menu items,
' separators, a combo box, a context menu, a PrintDocument, and a DataGridView whose text and
' check-box columns are also held as fields. The form also keeps a private Integer and a
' DataGridViewPrinter. Each control field is Friend WithEvents, so code in the same assembly can
' reach it and Handles clauses bind to whatever instance it holds.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Informes
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Renaming any of these WithEvents fields means renaming every Handles clause that names it,
    ''' or that code stops compiling.
    ''' </summary>
    Friend WithEvents STEPLineaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' As a WithEvents field, assigning a new PrintDocument here moves Handles-clause handlers from
    ''' the old instance to the new one.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents NumeroHuevoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaPuestaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OvoscopioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaNacerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EstadoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaAnillarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaSalirDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is the only check-box column among the grid column fields, and all the others are text
    ''' columns.
    ''' </summary>
    Friend WithEvents Marcar2DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents nodrizanumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nodrizajaula As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nodrizanota As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Obserevacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Otrodato2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' As an Integer field, it starts at 0 when the form is created and keeps its value until some
    ''' code assigns it.
    ''' </summary>
    Private printingPageIndex As Integer

    ''' <summary>
    ''' Starts as Nothing, so calling any member on it before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Private MyDataGridViewPrinter As DataGridViewPrinter

End Class
