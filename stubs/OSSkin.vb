' Stand-in for SkinSoft OSSkin (SkinSoft.OSSkin) and SkinSoft VistaStylekit, commercial libraries that skin
' Windows Forms to look like other systems. They are not available here and skinning is rendering only, so
' this component just keeps the settings the program gives it and changes nothing on screen.
Imports System.ComponentModel

Namespace SkinSoft.OSSkin

    ''' <summary>Which controls the skin applies to; the program sets All (3) or 0 (none).</summary>
    Public Enum TargetControls
        All = 3
    End Enum

    ''' <summary>The program names MacOSXBrushed and otherwise sets the style by number (0 to 20).</summary>
    Public Enum SkinStyle
        MacOSXBrushed = 20
    End Enum

    Public Class OSSkin
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetControls As TargetControls
        Public Property Style As SkinStyle
    End Class

End Namespace

Namespace SkinSoft.VistaStylekit

    ''' <summary>Only imported by the program (no type of it is used); this type makes the namespace exist.</summary>
    Public NotInheritable Class VistaStylekitNamespace
        Private Sub New()
        End Sub
    End Class

End Namespace
