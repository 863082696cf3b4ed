' Draws a DevExpress check button in the Office2003 style with dark blue text when it is disabled.
' The button creates its own view info, which hands out a painter wrapping the custom object
' painter only when ButtonStyle is Office2003. Every other style gets the base painter. The object
' painter changes only the fore color for the disabled state and defers to the base painter for
' all other states.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.ViewInfo

Public Class CustomButton
    Inherits CheckButton

    Protected Overrides Function CreateViewInfo() As BaseStyleControlViewInfo
        Return New CustomCheckButtonViewInfo(Me)
    End Function
End Class

Public Class CustomCheckButtonViewInfo
    Inherits CheckButtonViewInfo

    Public Sub New(owner As DevExpress.XtraEditors.CheckButton)
        MyBase.New(owner)
    End Sub

    Protected Overrides Function GetButtonPainter() As EditorButtonPainter
        If CType(Me.OwnerControl, BaseButton).ButtonStyle = BorderStyles.Office2003 Then
            Return New EditorButtonPainter(New CustomFlatButtonObjectPainter())
        End If
        Return MyBase.GetButtonPainter()
    End Function
End Class

Public Class CustomFlatButtonObjectPainter
    Inherits Office2003ButtonObjectPainter

    Public Overrides Function GetForeColor(e As ObjectInfoArgs) As Color
        If e.State = ObjectState.Disabled Then
            Return Color.DarkBlue
        End If
        Return MyBase.GetForeColor(e)
    End Function
End Class
