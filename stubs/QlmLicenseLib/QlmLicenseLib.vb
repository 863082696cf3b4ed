' Stands in for QlmLicenseLib, the outside licence library, with only the members the program's
' LicenseValidator and forms call: QlmHardware (this machine's identifiers), ELicenseBinding, and
' QlmLicense, which keeps the activation keys for this user and validates a key. No licence can be
' had for the real library, so this one never accepts a key: every validation fails with a message.
Imports System.IO

Namespace Global.QlmLicenseLib

    Public Enum ELicenseBinding
        ''' <summary>The key is bound to this computer (the program also passes it as CType(2, ...)).</summary>
        LICENSE_BINDING_MACHINE = 2
    End Enum

    ''' <summary>Reads this machine's identifiers where Linux exposes them; throws when they can't be read.</summary>
    Public Class QlmHardware
        Public Function GetBiosUuid() As String
            Return ReadId("/sys/class/dmi/id/product_uuid")
        End Function

        Public Function GetMotherBoardSerialNumber() As String
            Return ReadId("/sys/class/dmi/id/board_serial")
        End Function

        Private Shared Function ReadId(path As String) As String
            Dim id As String = File.ReadAllText(path).Trim()
            If id = "" Then Throw New IOException("No identifier in " & path)
            Return id
        End Function
    End Class

    ''' <summary>The licence: stored keys and their validation, which always refuses.</summary>
    Public Class QlmLicense
        Private ReadOnly keyFile As String = Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "QlmLicenseLib", "keys.txt")

        ''' <summary>Keeps the activation and computer keys for this user.</summary>
        Public Sub StoreKeys(activationKey As String, computerKey As String)
            Directory.CreateDirectory(Path.GetDirectoryName(keyFile))
            File.WriteAllLines(keyFile, {activationKey, computerKey})
        End Sub

        ''' <summary>The stored keys, or empty strings when none are stored.</summary>
        Public Sub ReadKeys(ByRef activationKey As String, ByRef computerKey As String)
            Dim keys As String() = If(File.Exists(keyFile), File.ReadAllLines(keyFile), {})
            activationKey = If(keys.Length > 0, keys(0), "")
            computerKey = If(keys.Length > 1, keys(1), "")
        End Sub

        Public Sub DeleteKeys()
            If File.Exists(keyFile) Then File.Delete(keyFile)
        End Sub

        ''' <summary>
        ''' Validates a key for a computer. No key is valid for this library: it returns False, with the
        ''' reason in message.
        ''' </summary>
        Public Function ValidateLicense(activationKey As String, computerKey As String, computerID As String,
                                        binding As ELicenseBinding, ByRef message As String) As Boolean
            If String.IsNullOrWhiteSpace(activationKey) Then
                message = "No license key was entered."
            Else
                message = "The license key " & activationKey.Trim() & " is not valid for this computer" &
                    If(String.IsNullOrEmpty(computerID), "", " (" & computerID & ")") & "."
            End If
            Return False
        End Function
    End Class

End Namespace
