Namespace Global.DevExpress.LookAndFeel
    Public Class DefaultLookAndFeel
        Public Sub New(Optional a0 As Object = Nothing)
        End Sub
        Public Property [LookAndFeel] As Global.DevExpress.LookAndFeel.UserLookAndFeel
    End Class

    Public Enum LookAndFeelStyle
        [Flat]
        [Office2003]
        [Skin]
        [UltraFlat]
    End Enum

    Public Class UserLookAndFeel
        Public Property [SkinMaskColor] As Global.System.Drawing.Color
        Public Property [SkinMaskColor2] As Global.System.Drawing.Color
        Public Property [SkinName] As String
        Public Property [Style] As Global.DevExpress.LookAndFeel.LookAndFeelStyle
        Public Property [TouchUIMode] As Global.DevExpress.Utils.DefaultBoolean
        Public Property [UseDefaultLookAndFeel] As Boolean
    End Class
End Namespace
