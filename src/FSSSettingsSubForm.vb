''' <summary>
''' Settings sub-form whose editors hold elevation, azimuth, an azimuth start/end pair, centre
''' frequency, bandwidth, loop degradation and a step count. The constructor sets display formats,
''' default values and range tooltips once the designer controls exist. Any edit re-runs CheckPars,
''' which checks every field against the ranges its tooltip shows. A centre-frequency edit also
''' raises UserInteraction so the host form can react. The FDP checkbox sets FDPMode, and
''' UpdateFDPVisibility then shows or hides the LCGFDP layout group to match it.
''' </summary>
Public Class FSSSettingsSubForm


#Region "Define Events"
    ''' <summary>
    ''' In the code shown, this is raised only with the action text "FrequencyUpdate".
    ''' </summary>
    Public Event UserInteraction(ByVal Action As String)
#End Region

#Region "Public Variables"
    ''' <summary>
    ''' Read by UpdateFDPVisibility to choose whether LCGFDP is shown; the FDP checkbox handler
    ''' keeps it in step with the checkbox.
    ''' </summary>
    Public FDPMode As Boolean = False
#End Region

#Region "Public Sub New"
    Sub New()

        ' Set questa chiamata È richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
        initFormat()

    End Sub

#End Region

#Region "Initialization"

    ''' <summary>
    ''' Must run after InitializeComponent, because it writes to the designer-created editors.
    ''' </summary>
    Private Sub initFormat()

        FormatAndConstantModule.SetFormat(Elevation, "##0.00000 deg")
        FormatAndConstantModule.SetFormat(Azimuth, "##0.00000 deg")
        FormatAndConstantModule.SetFormat(AzimuthStart, "##0.00000 deg")
        FormatAndConstantModule.SetFormat(AzimuthEnd, "##0.00000 deg")
        FormatAndConstantModule.SetFormat(CenterFrequency, "##0.000000 GHz")
        FormatAndConstantModule.SetFormat(BW, "#######0.00 kHz")
        FormatAndConstantModule.SetFormat(DataLoopDeg, "##0.00 dB")
        FormatAndConstantModule.SetFormat(FDPStep, "###0")

        ' The defaults fall within the ranges that CheckPars enforces, for example azimuth start 0
        ' and end 10, both within 0 to 360.
        Elevation.Text = CStr(0)
        Azimuth.Text = CStr(0)
        AzimuthStart.Text = CStr(0)
        AzimuthEnd.Text = CStr(10)
        CenterFrequency.Text = CStr(8)
        BW.Text = CStr(1)
        DataLoopDeg.Text = CStr(0)
        FDP.Checked = False
        FDPStep.Text = "1"

        FormatAndConstantModule.setTooltip(Elevation, "Elevation", "=<>=", "0", "90 deg")
        FormatAndConstantModule.setTooltip(Azimuth, "Azimuth", "=<>=", "0", "360 deg")
        FormatAndConstantModule.setTooltip(AzimuthStart, "Azimuth", "=<>=", "0", "360 deg")
        FormatAndConstantModule.setTooltip(AzimuthEnd, "Azimuth", "=<>=", "0", "360 deg")
        FormatAndConstantModule.setTooltip(CenterFrequency, "Frequency", ">", "0 GHz")
        FormatAndConstantModule.setTooltip(BW, "Bandwidth", ">", "0 Hz")
        FormatAndConstantModule.setTooltip(DataLoopDeg, "Loop degradation", ">=", "0 dB")
        FormatAndConstantModule.setTooltip(FDPStep, "Step number", ">", "0")


    End Sub


#End Region

#Region "Data Verification"

    ''' <summary>
    ''' Runs every check without stopping at the first failure, so each editor is evaluated; the
    ''' result is True only when all of them pass.
    ''' </summary>
    Private Function CheckPars() As Boolean

        CheckPars = True


        Dim checkPass As Boolean = True

        If FormatAndConstantModule.checkTextEditValue(Elevation, "=<>=", 0, 90) = False Then checkPass = False
        If FormatAndConstantModule.checkTextEditValue(Azimuth, "=<>=", 0, 360) = False Then checkPass = False
        If FormatAndConstantModule.checkTextEditValue(AzimuthStart, "=<>=", 0, 360) = False Then checkPass = False
        If FormatAndConstantModule.checkTextEditValue(AzimuthEnd, "=<>=", 0, 360) = False Then checkPass = False
        If FormatAndConstantModule.checkTextEditValue(CenterFrequency, ">", 0) = False Then checkPass = False
        If FormatAndConstantModule.checkTextEditValue(BW, ">", 0) = False Then checkPass = False
        If FormatAndConstantModule.checkTextEditValue(DataLoopDeg, ">=", 0) = False Then checkPass = False
        If FormatAndConstantModule.checkTextEditValue(FDPStep, ">", 0) = False Then checkPass = False

        ' The start/end comparison runs only when both azimuth values are already within 0 to 360.
        If FormatAndConstantModule.checkTextEditValue(AzimuthStart, "=<>=", 0, 360) And FormatAndConstantModule.checkTextEditValue(AzimuthEnd, "=<>=", 0, 360) Then
            If Not FormatAndConstantModule.checkStartBegin(AzimuthStart, AzimuthEnd) Then checkPass = False
        End If

        CheckPars = checkPass

    End Function

#End Region

#Region "FDP Sub"

    ''' <summary>
    ''' Copies the checkbox state into FDPMode, then refreshes the layout so the LCGFDP group
    ''' matches.
    ''' </summary>
    Private Sub FDP_CheckedChanged(sender As Object, e As EventArgs) Handles FDP.CheckedChanged
        If FDP.Checked = True Then

            FDPMode = True

        End If

        If FDP.Checked = False Then
            FDPMode = False

        End If

        UpdateFDPVisibility()
    End Sub

    ''' <summary>
    ''' Public so a caller that sets FDPMode directly can bring the layout into line with it.
    ''' </summary>
    Public Sub UpdateFDPVisibility()
        'Normal
        If FDPMode = False Then

            Me.LCGFDP.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        Else
            Me.LCGFDP.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        End If
    End Sub


#End Region

#Region "Update Module"

    ''' <summary>
    ''' CenterFrequency is also listed in Various_editValueChanged, so a frequency edit both
    ''' notifies the host and triggers revalidation.
    ''' </summary>
    Private Sub Frequency_editValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CenterFrequency.EditValueChanged
        RaiseEvent UserInteraction("FrequencyUpdate")
    End Sub

    ''' <summary>
    ''' Every field edit revalidates the whole form, not just the edited field.
    ''' </summary>
    Private Sub Various_editValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Elevation.EditValueChanged, CenterFrequency.EditValueChanged, BW.EditValueChanged, DataLoopDeg.EditValueChanged, Azimuth.EditValueChanged, AzimuthStart.EditValueChanged, AzimuthEnd.EditValueChanged, FDPStep.EditValueChanged
        CheckPars()
    End Sub

#End Region

End Class
