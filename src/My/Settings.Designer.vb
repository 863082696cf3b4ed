Option Strict On
Option Explicit On

''' <summary>
''' The settings class behind My.Settings. The program keeps no setting of its own, so it holds
''' only the shared instance that MySettingsProperty hands out.
''' </summary>
Partial Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings()), Settings)

    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property
End Class
