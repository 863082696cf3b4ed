' Sets up a form for one satellite's ID and longitude, and re-runs the field checks whenever
' either value changes.
Imports DevExpress.XtraEditors

Public Class GSODynSubForm

  Public Sub New()

    ' This call is required by the designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    FormatAndConstantModule.SetFormat(GSOLongitude, "##0.00000 deg")

    GSOLongitude.Text = "0.0"
    ID.Text = "GSO Satellite"


    Me.ID.ToolTip = "The ID shall be shorten than " & MaxIDLength.ToString & " characters"

    FormatAndConstantModule.setTooltip(GSOLongitude, "Longitude", "=<>=", "-180", "180 deg")

  End Sub

  ''' <summary>
  ''' Both fields share this handler, and the Boolean result is ignored here.
  ''' </summary>
  Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles ID.EditValueChanged, GSOLongitude.EditValueChanged
    CheckPars()

  End Sub

  ''' <summary>
  ''' Both checks always run, even after one fails, so the result is True only when both pass.
  ''' </summary>
  Private Function CheckPars() As Boolean
    CheckPars = True

    If Not checkTextEditValue(GSOLongitude, "=<>=", -180, 180) Then
      CheckPars = False
    End If

    If Not checkLengthID(ID) Then
      CheckPars = False
    End If

  End Function
End Class
