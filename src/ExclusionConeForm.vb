''' <summary>
''' Dialog for editing an exclusion angle between 0 and 180 degrees, with a label explaining when
''' transmission ceases for the chosen link direction. Each edit re-checks the angle, refreshing
''' that label and enabling AcceptData only for a valid value. setLink switches direction and
''' refreshes the text, while getLabel gives callers a two-line caption. AcceptData closes the
''' dialog with Yes.
''' </summary>
Public Class ExclusionConeForm
    Public isDownlink As Boolean = True
    Public Sub New()
        InitializeComponent()
        setdefault()
        AcceptData.DialogResult = Windows.Forms.DialogResult.Yes
        CancelButton.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
    Public Sub setdefault()
        SetFormat(ExclusionAngle, "##0.0")
        ExclusionAngle.Text = "0.0"

        setTooltip(ExclusionAngle, "Exclusion angle", "<>=", "0", "180 deg")
    End Sub

    Private Sub ExclusionAngle_EditValueChanged(sender As Object, e As EventArgs) Handles ExclusionAngle.EditValueChanged

        If Not CheckPars() Then
            AcceptData.Enabled = False
        Else
            AcceptData.Enabled = True
        End If
    End Sub
    Private Function CheckPars() As Boolean

        ' A failed check clears the label, so no message describes a rejected angle.
        If Not checkTextEditValue(ExclusionAngle, "<>=", 0, 180) Then
            LabelCone.Text = ""
            Return False
        End If
        ' Two decimals are shown, so a typed "5" reads "5.00 deg".
        If isDownlink Then LabelCone.Text = "When the interfering SAT is seen" + vbCrLf + "by the victim ES with an angle" + vbCrLf + "minor than " + getDBLfromTEXT(ExclusionAngle.Text).ToString("##0.00") + " deg" + vbCrLf + "the transmission ceases"
        If Not isDownlink Then LabelCone.Text = "When the victim SAT is seen" + vbCrLf + "by the interfering ES with an angle" + vbCrLf + "minor than " + getDBLfromTEXT(ExclusionAngle.Text).ToString("##0.00") + " deg" + vbCrLf + "the transmission ceases"

        Return True
    End Function
    Public Sub setLink(_isDownlink As Boolean)
        isDownlink = _isDownlink
        ' The Boolean result is ignored, so AcceptData keeps its state; only the wording follows
        ' the new direction.
        CheckPars()
    End Sub

    Public Function getLabel(isActive As Boolean) As String
        Dim tmpLAbel As String = ""

        ' The four conditions cover every combination, so exactly one assigns tmpLAbel.
        If isDownlink And Not isActive Then tmpLAbel = "DOWNLINK" + vbCrLf + "EXCLUSION CONE"
        ' The " deg" suffix sits inside the format string, so 12.5 gives "12.50 deg".
        If isDownlink And isActive Then tmpLAbel = "DL EXCLUSION CONE" + vbCrLf + getDBLfromTEXT(ExclusionAngle.Text).ToString("##0.00 deg")

        If Not isDownlink And Not isActive Then tmpLAbel = "UPLINK" + vbCrLf + "EXCLUSION CONE"
        If Not isDownlink And isActive Then tmpLAbel = "UL EXCLUSION CONE" + vbCrLf + getDBLfromTEXT(ExclusionAngle.Text).ToString("##0.00 deg")
        Return tmpLAbel
    End Function
End Class
