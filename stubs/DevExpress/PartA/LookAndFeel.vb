' Stand-in for DevExpress DevExpress.LookAndFeel (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel

Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        WindowsXP = 4
        Skin = 5
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property SkinName As String = ""
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        ''' <summary>
        ''' Settings here affect nothing else, unlike DevExpress, where they set the look and feel
        ''' of the whole application.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class
End Namespace
