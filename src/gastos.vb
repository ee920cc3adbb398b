' Declares part of a Windows Forms form class: menu items, toolbar text boxes and data grid
' columns, plus private string fields and a DataGridViewPrinter reference kept as per-form state.
' Because the class is Partial, these declarations merge with the other parts of the same form
' class at compile time.
Imports System.Data.OleDb
Imports System.Globalization.CultureInfo
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.SqlServerCe
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class gastos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods anywhere in this class attach to these controls' events through
    ''' Handles clauses, and rebinds those handlers when a field is reassigned.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These column fields give code in the class typed access to specific grid columns without
    ''' looking them up by name.
    ''' </summary>
    Friend WithEvents IDventas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox6 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox7 As System.Windows.Forms.ToolStripTextBox

    ''' <summary>
    ''' At class level, Dim declares a Private field. This field and the printer reference below
    ''' exist once per form instance and start as Nothing until assigned.
    ''' </summary>
    Dim miportapapeles As String
    Dim MyDataGridViewPrinter As DataGridViewPrinter
    ''' <summary>
    ''' Each of these nine string fields is Private and starts as Nothing, so any code that reads
    ''' one before it is assigned gets Nothing rather than an empty string.
    ''' </summary>
    Private columnauno As String
    Private columnados As String
    Private columnatres As String
    Private columnacuatro As String
    Private columnacinco As String
    Private columnaseis As String
    Private columnasiete As String
    Private columnaocho As String
    Private columnanueve As String


End Class
