' Checks this machine's license when the form opens, shows the result as red or green label text,
' and lets the user delete the stored keys to deactivate.
Imports DXApplication5.QLM

Public Class LicenseManagerForm
    Protected license As LicenseValidator
    Sub New()
        InitializeComponent()
        license = New LicenseValidator()
        If VerifyLicense() = False Then
            TextLabel.Text = "RFIATnet is NOT ACTIVE in this laptop"
            TextLabel.Appearance.ForeColor = Color.DarkRed
        Else
            TextLabel.Text = "RFIATnet is ACTIVE in this laptop"
            TextLabel.Appearance.ForeColor = Color.DarkGreen
        End If

    End Sub
    Private Function VerifyLicense() As Boolean
        Dim isSuccess As Boolean = False
        Dim strLicenseType As String = String.Empty
        Dim Qlmhd As New QlmLicenseLib.QlmHardware()
        ' VB's And does not short-circuit, so both the BIOS UUID check and the motherboard serial
        ' check always run, and the license counts as valid if either one passes.
        If _
            license.ValidateLicenseAtStartup(Qlmhd.GetBiosUuid(), CType(2, QlmLicenseLib.ELicenseBinding),
                                             isSuccess, strLicenseType) = False And
            license.ValidateLicenseAtStartup(Qlmhd.GetMotherBoardSerialNumber(), CType(2, QlmLicenseLib.ELicenseBinding),
                                             isSuccess, strLicenseType) = False Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub ButtonDeActivate_Click(sender As Object, e As EventArgs) Handles ButtonDeActivate.Click
        ' Keys are deleted only while a license validates, and the label turns red only if the
        ' follow-up check confirms it no longer does.
        If (VerifyLicense() = True) Then
            license.DeleteKeys()
            If (VerifyLicense() = False) Then
                TextLabel.Text = "RFIATnet is NOT ACTIVE in this laptop"
                TextLabel.Appearance.ForeColor = Color.DarkRed
            End If
        End If
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

End Class
