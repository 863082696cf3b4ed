''' <summary>
''' Dialog that checks a user-entered license key against this machine's identifier through the
''' validator passed in, and shows the outcome in the label. A successful check sets a flag, stores
''' the key, and disables further registering. When the dialog closes, that flag decides whether it
''' returns OK or Cancel, so the caller learns the outcome from DialogResult.
''' </summary>
Public Class RFIATnetActivationForm

    Private Sub btnActivate_Click(sender As Object, e As EventArgs) Handles ButtonRegister.Click
        TryActivation(sender, e)
    End Sub

    Private Sub TryActivation(sender As Object, e As EventArgs)

        Try
            Dim lastError As String = String.Empty
            ' Reset before each attempt so that a failed or throwing retry makes the close button
            ' return Cancel.
            licenseIsValid = False

            If licenseValidator.ValidateLicense(InputKey.Text, "", computerID, QlmLicenseLib.ELicenseBinding.LICENSE_BINDING_MACHINE, False, lastError) Then
                TextLabel.Text = "Your license is now registered."
                licenseIsValid = True
                ' Runs only after validation succeeds; an exception raised here is shown by the
                ' handler below.
                licenseValidator.QlmLicenseObject.StoreKeys(InputKey.Text, "")
                ButtonRegister.Enabled = False
                ButtonClose.Text = "START RFIAT"
            Else
                TextLabel.Text = "Your license failed to register."
            End If

        Catch ex As Exception
            TextLabel.Text = "Your license failed to register. " & ex.Message
        End Try

    End Sub

    Private licenseValidator As QLM.LicenseValidator
    Private computerID As String
    Private licenseIsValid As Boolean

    Public Sub New(ByRef licenseValidator As QLM.LicenseValidator, computerID As String)
        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        Me.licenseValidator = licenseValidator
        Me.computerID = computerID
        ComputerKey.Text = computerID
        InputKey.Text = licenseValidator.ActivationKey
        TextLabel.Text = ""
    End Sub


    Private Sub QlmLicenseFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Refills the key box on load, replacing any text set after construction.
        InputKey.Text = licenseValidator.ActivationKey
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        ' The flag set by the last activation attempt chooses the DialogResult the caller
        ' receives.
        If licenseIsValid = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()
    End Sub


End Class
