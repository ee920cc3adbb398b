' Declares the controls and state of a Windows Forms window that holds picture boxes, menu items,
' a context menu, navigation buttons, print dialogs and a print document. This part of the partial
' class holds only declarations, a constructor and disposal. The WithEvents fields let handlers
' elsewhere in the class attach to these controls through Handles clauses. The constructor calls
' InitializeComponent first, because these control fields stay Nothing until something assigns
' them. Disposal releases the component container and then hands off to the base Form.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Visor
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields detaches the Handles-clause
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents GuardarComoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ModoPantallaCompletaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Girar90ªALaDerechaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvertirHorizontalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AjustarAlTamañoDelMarcoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TamañoNormalDeLaImagenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjustarALaVentanaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentrarLaImagenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VistaPreliminarParaImprimirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalirDelVisorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SalirDePantallaCompletaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Girar90ºALaDerechaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvertirHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvertirVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FotoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents CantoTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This field is Public, so code outside this form can read or assign it.
    ''' </summary>
    Public cargarposicionfoto As String
    ''' <summary>
    ''' These Double fields start at 0 until something assigns them.
    ''' </summary>
    Dim ancho As Double
    Dim alto As Double
    Dim anchoventana As Double
    Dim altoventana As Double
    Dim resultado1 As Double
    Dim resultado2 As Double

    Dim psd As PageSetupDialog
    Dim ppd As PrintPreviewDialog
    ''' <summary>
    ''' With WithEvents, events of this PrintDocument, such as PrintPage, can be handled with
    ''' Handles clauses in this class.
    ''' </summary>
    Private WithEvents pDoc As PrintDocument

    Dim ImageToPrint As Image
    ''' <summary>
    ''' This is set to False explicitly, which is the same as the Boolean default.
    ''' </summary>
    Dim Moviendose As Boolean = False
    Dim PrimeraMovida As Boolean = False
    ''' <summary>
    ''' These two fields have no As clause, so they are typed Object, which only Option Strict Off
    ''' allows. They start as a boxed Integer 0, and arithmetic on them goes through late binding.
    ''' </summary>
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0
    Dim cursorimage As Boolean
    Dim nombreImg As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The disposing check skips managed cleanup when the call comes from a finalizer. The
            ' Nothing check covers the case where no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
