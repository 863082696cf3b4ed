' Stand-in for the DevExpress.LookAndFeel, DevExpress.Skins and DevExpress.UserSkins namespaces of the DevExpress
' WinForms suite. There are no skins here: Windows Forms draws the controls, so the look-and-feel settings are kept
' as values only.
Imports System.ComponentModel

Namespace Global.DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Skin = 2
        Office2003 = 3
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property SkinMaskColor As Color
        Public Property SkinMaskColor2 As Color
        Public Property Style As LookAndFeelStyle
        Public Property TouchUIMode As DevExpress.Utils.DefaultBoolean
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

    ''' <summary>The application-wide look-and-feel component a form's designer places in its components.</summary>
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class
End Namespace

Namespace Global.DevExpress.Skins
    Public Class SkinManager
        ''' <summary>Form frames are drawn by the window manager here; there is nothing to switch on.</summary>
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class
End Namespace

Namespace Global.DevExpress.UserSkins
    Public Class BonusSkins
        ''' <summary>No skin library exists here, so there are no extra skins to register.</summary>
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace
