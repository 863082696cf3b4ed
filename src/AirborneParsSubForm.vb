''' <summary>
''' Sets up the airborne parameter editors with display formats, tooltips and starting values, then
''' re-runs the range checks whenever tilt angle, frequency, data loop bandwidth or loop degradation
''' is edited. A frequency edit also raises UserInteraction with "FrequencyUpdate" so that the owner
''' of the form can react to it.
''' </summary>
Public Class AirborneParsSubForm


    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initFormat()

    End Sub

    Private Sub initFormat()

        SetFormat(TiltAngle, "##0.00000 deg")
        SetFormat(RotationSpeed, "##0.000 deg/s")
        SetFormat(Frequency, "##0.000000 GHz")
        SetFormat(DataLoopBW, "#######0.00 kHz")
        SetFormat(DataLoopDeg, "##0.00 dB")

        setTooltip(TiltAngle, "Tilt angle", "=<>=", "-90", "90 deg")
        setTooltip(Frequency, "Frequency", ">", "0 GHz")
        setTooltip(DataLoopBW, "Data loop bandwdith", ">", "0 kHz")
        setTooltip(DataLoopDeg, "Loop degradation", ">=", "0 deg")

        TiltAngle.Text = 0.ToString
        RotationSpeed.Text = 0.ToString
        ' The default 8 GHz frequency and 1000 kHz bandwidth both pass the strict
        ' greater-than-zero checks in CheckPars.
        Frequency.Text = 8.ToString
        DataLoopBW.Text = 1000.ToString
        DataLoopDeg.Text = 0.ToString


    End Sub

    Public Event UserInteraction(ByVal Action As String)
   
    ''' <summary>
    ''' Frequency is also handled by Various_EditValueChanged, so one edit both raises the event and
    ''' runs the checks.
    ''' </summary>
    Private Sub Frequency_EditValueChanged(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged

        RaiseEvent UserInteraction("FrequencyUpdate")

    End Sub

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged, DataLoopBW.EditValueChanged, _
        DataLoopDeg.EditValueChanged, TiltAngle.EditValueChanged

        CheckPars()

    End Sub

    Private Function CheckPars() As Boolean

        ' OK is only ever set to False, so every check still runs after an earlier one fails.
        Dim OK As Boolean = True

        If Not checkTextEditValue(TiltAngle, "=<>=", -90, 90) Then
            OK = False
        End If

        If Not checkTextEditValue(Frequency, ">", 0) Then
            OK = False
        End If


        If Not checkTextEditValue(DataLoopBW, ">", 0) Then
            OK = False
        End If


        'the possibility to have a nougthput transmission losses
        'enables to easily simulate an ideal ESM system

        If Not checkTextEditValue(DataLoopDeg, ">=", 0) Then
            OK = False
        End If


        Return OK

    End Function

End Class
