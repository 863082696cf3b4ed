Imports QlmLicenseLib

Namespace QLM

    ''' <summary>
    ''' Checks the licence of this computer through the licence library: reads the activation key
    ''' stored for this user, validates a key for a computer id and binding, stores a key that
    ''' validates and deletes the stored keys.
    ''' </summary>
    Public Class LicenseValidator

        Private m_license As QlmLicense = New QlmLicense
        Private m_activationKey As String = String.Empty
        Private m_computerKey As String = String.Empty

        Public Sub New()
            m_license.ReadKeys(m_activationKey, m_computerKey)
        End Sub

        ''' <summary>
        ''' The activation key stored on this computer, "" when none is stored. The activation dialog
        ''' shows it in its key field.
        ''' </summary>
        Public ReadOnly Property ActivationKey As String
            Get
                Return m_activationKey
            End Get
        End Property

        ''' <summary>
        ''' The library's licence object; the activation dialog stores an accepted key through it.
        ''' </summary>
        Public ReadOnly Property QlmLicenseObject As QlmLicense
            Get
                Return m_license
            End Get
        End Property

        ''' <summary>
        ''' Validates the stored key for computerID. The keys are read again first, so a key stored by
        ''' the activation dialog since the last call is the one checked. isValid is set to the result
        ''' and returnMsg to the library's message.
        ''' </summary>
        Public Function ValidateLicenseAtStartup(ByVal computerID As String, ByVal binding As ELicenseBinding, ByRef isValid As Boolean, ByRef returnMsg As String) As Boolean
            m_license.ReadKeys(m_activationKey, m_computerKey)
            isValid = ValidateLicense(m_activationKey, m_computerKey, computerID, binding, False, returnMsg)
            Return isValid
        End Function

        ''' <summary>
        ''' Validates activationKey for computerID with the given binding; errorMsg gets the library's
        ''' message. A key that validates is stored when storeKeys is True.
        ''' </summary>
        Public Function ValidateLicense(ByVal activationKey As String, ByVal computerKey As String, ByVal computerID As String, ByVal binding As ELicenseBinding, ByVal storeKeys As Boolean, ByRef errorMsg As String) As Boolean
            Dim isValid As Boolean = m_license.ValidateLicense(activationKey, computerKey, computerID, binding, errorMsg)
            If isValid And storeKeys Then
                m_license.StoreKeys(activationKey, computerKey)
                m_activationKey = activationKey
                m_computerKey = computerKey
            End If
            Return isValid
        End Function

        ''' <summary>
        ''' Removes the stored keys, so the next validation finds no key.
        ''' </summary>
        Public Sub DeleteKeys()
            m_license.DeleteKeys()
            m_activationKey = String.Empty
            m_computerKey = String.Empty
        End Sub

    End Class

End Namespace
