' Builds a GSO satellite entry form whose longitude and ID fields are checked together whenever
' either one changes.
Imports DevExpress.XtraEditors

Public Class GSODynSubFormVertt
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        SetFormat(GSOLongitude, "##0.00000 deg")
        GSOLongitude.Text = "0.0"

        ID.Text = "GSO Satellite"

        ' The "=<>=" bounds of -180 and 180 match those tested in CheckPars, so the tooltip and
        ' the check must change together.
        setTooltip(GSOLongitude, "Longitude", "=<>=", "-180", "180 deg")

        ' Add any initialization after the InitializeComponent() call.
        ID.ToolTip = "The ID shall be shorten than " + MaxIDLength.ToString + " characters"

    End Sub


    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles GSOLongitude.EditValueChanged, ID.EditValueChanged
        CheckPars()
    End Sub

    ''' <summary>
    ''' Both checks always run, even after one fails, and the result is False if either fails.
    ''' </summary>
    Private Function CheckPars() As Boolean

        Dim conditionsOK As Boolean = True

        If ((checkTextEditValue(GSOLongitude, "=<>=", -180, 180)) = False) Then
            conditionsOK = False
        End If

        If checkLengthID(ID) = False Then
            conditionsOK = False
        End If

        Return conditionsOK

    End Function
End Class
