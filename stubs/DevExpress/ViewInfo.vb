' Stand-in for the DevExpress.XtraEditors.ViewInfo and DevExpress.XtraEditors.Drawing namespaces of the DevExpress
' WinForms suite: the view info through which a CheckButton picks the painter of its text colour (the program's
' CustomButton replaces it).
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Drawing

Namespace Global.DevExpress.XtraEditors.Drawing

    Public Class EditorButtonPainter
        Public Sub New(painter As Office2003ButtonObjectPainter)
            Me.Painter = painter
        End Sub

        Friend ReadOnly Property Painter As Office2003ButtonObjectPainter
    End Class
End Namespace

Namespace Global.DevExpress.XtraEditors.ViewInfo

    Public Class BaseStyleControlViewInfo
        Public Sub New(owner As Control)
            OwnerControl = owner
        End Sub

        Public ReadOnly Property OwnerControl As Control
    End Class

    Public Class CheckButtonViewInfo
        Inherits BaseStyleControlViewInfo

        Public Sub New(owner As CheckButton)
            MyBase.New(owner)
        End Sub

        Protected Overridable Function GetButtonPainter() As EditorButtonPainter
            Return New EditorButtonPainter(New Office2003ButtonObjectPainter())
        End Function

        Friend Function ButtonPainter() As EditorButtonPainter
            Return GetButtonPainter()
        End Function
    End Class
End Namespace
