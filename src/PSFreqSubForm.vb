Imports DevExpress.XtraEditors.DXErrorProvider

Public Class PSFreqSubForm
    Public Event UserInteraction(Action As String)
    ''' <summary>
    ''' One window instance lives as long as this panel and is only shown or hidden.
    ''' </summary>
    Public RS2017FormObj As New SurfaceAreaForm

    Public Sub New()
        InitializeComponent()
        initFormat()

        ' Closing the area window only hides it and leaves RS2017 checked, so OpenArea can bring
        ' it back.
        AddHandler RS2017FormObj.CloseEvent, AddressOf hideRS2017

        RS2017.Text = "RS2017 RECTANGLE ASSESSMENT - NOT ACTIVE"
        LCIOpenArea.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

    End Sub
    Private Sub initFormat()
        SetFormat(Frequency, "##0.000000 GHz")
        SetFormat(TechDeg, "##0.00 dB")
        SetFormat(Bandwidth, "#######0.00 kHz")

        ' Set after the formats. The defaults 8, 0 and 1000 pass the checks in CheckPars.
        Me.Frequency.Text = CStr(8)
        Me.TechDeg.Text = CStr(0)
        Me.Bandwidth.Text = CStr(1000)

        setTooltip(Frequency, "Frequency", ">", "0 GHz")
        setTooltip(TechDeg, "Degradation", ">=", "0 dB")
        setTooltip(Bandwidth, "Bandwidth", ">", "0 kHz")
    End Sub
    'check all values and alert to user if something is wrong
    Private Function CheckPars() As Boolean
        ' Every field is checked with no early exit, so each wrong value gets its own alert.
        Dim OutputChk As Boolean = True
        If Not checkTextEditValue(Frequency, ">", 0) Then OutputChk = False
        If Not checkTextEditValue(TechDeg, ">=", 0) Then OutputChk = False
        If Not checkTextEditValue(Bandwidth, ">", 0) Then OutputChk = False
        Return OutputChk
    End Function
    Private Sub RSbutton_CheckedChanged(sender As Object, e As EventArgs) Handles RS2017.CheckedChanged
        If RS2017.Checked = True Then
            'Check check button status for info button visibility
            RS2017.Text = "RS2017 RECTANGLE ASSESSMENT - ACTIVE"
            'Check check button status for additional form visibility
            RS2017FormObj.Show()
            Me.LCIOpenArea.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If


        If RS2017.Checked = False Then
            RS2017FormObj.Hide()
            'Check check button status for info button visibility
            RS2017.Text = "RS2017 RECTANGLE ASSESSMENT - NOT ACTIVE"
            'Check check button status for additional form visibility
            Me.LCIOpenArea.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub


    Sub hideRS2017()
        'Check check button status for additional form visibility
        RS2017FormObj.Hide()
    End Sub

    Private Sub OpenArea_Click(sender As Object, e As EventArgs) Handles OpenArea.Click
        'Check check button status for additional form visibility
        RS2017FormObj.Show()
    End Sub
    ''' <summary>
    ''' Runs on every edit-value change, not only on leaving the field, and even when the new value
    ''' fails its check.
    ''' </summary>
    Private Sub Frequency_Leave(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged
        RaiseEvent UserInteraction("FrequencyUpdate")
    End Sub
    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged, TechDeg.EditValueChanged, Bandwidth.EditValueChanged
        CheckPars()
    End Sub
End Class
