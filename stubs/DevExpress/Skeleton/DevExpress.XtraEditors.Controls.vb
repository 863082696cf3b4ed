Namespace Global.DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        [Flat]
        [HotFlat]
        [NoBorder]
        [Office2003]
        [Simple]
        [Style3D]
        [UltraFlat]
    End Enum

    Public Enum ButtonPredefines
        [Combo]
        [Down]
        [DropDown]
        [Glyph]
    End Enum

    Public Class ComboBoxItemCollection
        Public Function [Add](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [AddRange](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [Clear]() As Object
            Return Nothing
        End Function
        Public Property [Count] As Object
        Public Function [Insert](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [Remove](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [removeAt](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class EditorButton
        Public Sub New(Optional a0 As Object = Nothing)
        End Sub
        Public Sub New(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing, Optional a9 As Object = Nothing, Optional a10 As Object = Nothing, Optional a11 As Object = Nothing, Optional a12 As Object = Nothing, Optional a13 As Object = Nothing, Optional a14 As Object = Nothing, Optional a15 As Object = Nothing)
        End Sub
    End Class

    Public Class EditorButtonCollection
        Public Function [AddRange](Optional a0 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class EditorButtonImageOptions
        Public Sub New()
        End Sub
    End Class

    Public Enum ProgressViewStyle
        [Solid]
    End Enum

    Public Enum TextEditStyles
        [DisableTextEditor]
        [HideTextEditor]
    End Enum
End Namespace
