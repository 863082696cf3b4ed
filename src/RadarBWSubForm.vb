Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports System.ComponentModel
Imports System.Windows.Forms.ComboBox


''' <summary>
''' Numeric editors for radar centre frequency, bandwidth, loop degradation, elevation and rotation
''' speed, with formats, default values and limit checks.
''' </summary>
Public Class RadarBWSubForm

    ''' <summary>
    ''' Raised only from the CenterFrequency value-change handler, with the action
    ''' "FrequencyUpdate".
    ''' </summary>
    Event UserInteraction(ByVal Action As String)


    Sub New()
        '' This call is required by the Windows Form Designer.
        InitializeComponent()

        '' Add any initialization after the InitializeComponent() call.
        initFormat()
    End Sub

    ''' <summary>
    ''' The tooltips describe the same limits that CheckPars enforces; RotationSpeed gets a format
    ''' and a default but no tooltip or check.
    ''' </summary>
    Private Sub initFormat()
        SetFormat(CenterFrequency, "##0.000000 GHz")
        SetFormat(BW, "#######0.00 kHz")
        SetFormat(DataLoopDeg, "##0.00 dB")
        SetFormat(Elevation, "##0.00000 deg")
        SetFormat(RotationSpeed, "##0.000 deg/s")


        ' Defaults are 8 GHz and 1000 kHz, both above the ">" 0 limits.
        CenterFrequency.Text = 8.ToString
        BW.Text = 1000.ToString

        DataLoopDeg.Text = 0.ToString


        RotationSpeed.Text = 0.ToString


        Elevation.Text = 0.ToString


        setTooltip(CenterFrequency, "Frequency", ">", "0 GHz")
        setTooltip(BW, "Bandwidth", ">", "0 kHz")
        setTooltip(DataLoopDeg, "Loop degradation", ">=", "0 dB")
        ' Elevation uses the two-bound rule "=<>=", with 0 and 90 as its limits.
        setTooltip(Elevation, "Elevation", "=<>=", "0", "90 deg")

    End Sub

    'HANDLER CHANGE VALUE
    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles BW.EditValueChanged, DataLoopDeg.EditValueChanged, CenterFrequency.EditValueChanged, Elevation.EditValueChanged
        CheckPars()
    End Sub

    ''' <summary>
    ''' Every check runs instead of stopping at the first failure, so each field is evaluated; for
    ''' example, BW = 0 fails "&gt;" 0 and the result is False.
    ''' </summary>
    Private Function CheckPars() As Boolean
        Dim bCorrectSettings As Boolean = True


        If checkTextEditValue(CenterFrequency, ">", 0) = False Then : bCorrectSettings = False : End If
        If checkTextEditValue(BW, ">", 0) = False Then : bCorrectSettings = False : End If
        If checkTextEditValue(DataLoopDeg, ">=", 0) = False Then : bCorrectSettings = False : End If
        If checkTextEditValue(Elevation, "=<>=", 0, 90) = False Then : bCorrectSettings = False : End If


        Return bCorrectSettings

    End Function

    ''' <summary>
    ''' This runs on every CenterFrequency value change, alongside Various_editValueChanged.
    ''' </summary>
    Private Sub Frequency_Leave(sender As Object, e As EventArgs) Handles CenterFrequency.EditValueChanged
        RaiseEvent UserInteraction("FrequencyUpdate")
    End Sub
End Class
