Namespace Global.QlmLicenseLib
    Public Enum ELicenseBinding
        [LICENSE_BINDING_MACHINE]
    End Enum

    Public Class QlmHardware
        Public Sub New()
        End Sub
        Public Function [GetBiosUuid]() As Object
            Return Nothing
        End Function
        Public Function [GetMotherBoardSerialNumber]() As Object
            Return Nothing
        End Function
    End Class
End Namespace
