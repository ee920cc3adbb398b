Imports System.Data.SqlServerCe
Imports System.Data.OleDb


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public sipedidri As Boolean = False '20090709 para saber si ya ha insertado un pedrigri.
    Private imagelogo As Boolean = False

    Private Moviendose As Boolean = False

    Public contrPedrigri As Integer = 0

#Region "guardar sonido para las tatus"
    Dim guadasonido As String = ""
#End Region


    Private ordenatatoo As Boolean = False

    Private PrimeraMovida As Boolean = False
    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0

    ''' <summary>
    ''' Clipboard text starts empty and is kept per form instance.
    ''' </summary>
    Private portapapeles As String = ""
    Private portapapelesgenetica As String = ""
    Private portapapelespedigri As String = ""

    Private jaulaordenada As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is always disposed, even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms

End Class
