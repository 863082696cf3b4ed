''' <summary>
''' Transmitter parameter inputs: the constructor applies unit format strings, seeds default values
''' and attaches limit tooltips. Afterwards, any change to frequency, symbol rate, attenuation or
''' feeder loss reruns the bound checks over all four fields. Frequency and symbol rate changes also
''' raise UserInteraction with an action name for the host to act on. SetIFICON and SetIFICOFF hide
''' or restore the symbol rate, feeder loss and power rows together.
''' </summary>
Public Class TXparsVTSubForm

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Call initFormat()
    End Sub


    Private Sub initFormat()
        SetFormat(TXPower, "##0.000 dBW")
        SetFormat(Frequency, "##0.000000 GHz")
        SetFormat(SymbolRate, "#######0.00 ks/s")
        SetFormat(AddAttenuation, "##0.00 dB")
        SetFormat(FeederLoss, "##0.00 dB")

        ' Under the masks above, these defaults read as 10 dBW, 8 GHz and 10 ks/s.
        TXPower.Text = 10.ToString
        Frequency.Text = 8.ToString
        SymbolRate.Text = 10.ToString
        AddAttenuation.Text = 0.ToString
        FeederLoss.Text = 0.ToString

        setTooltip(Frequency, "Frequency", ">", "0 GHz")
        setTooltip(SymbolRate, "Symbol rate", ">", "0 ksym/s")
        setTooltip(AddAttenuation, "Attenuation", ">=", "0 dB")
        setTooltip(FeederLoss, "Feeder loss", ">=", "0 dB")


    End Sub

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles SymbolRate.EditValueChanged, Frequency.EditValueChanged, FeederLoss.EditValueChanged, AddAttenuation.EditValueChanged
        ' The Boolean result is discarded, so an edit is never blocked here.
        Call CheckPars()
    End Sub

    Private Function CheckPars() As Boolean
        ' Each check runs even after an earlier one fails, so every field gets checked; True only
        ' when all four pass.
        Dim globalCheck As Boolean = True

        If Not checkTextEditValue(Frequency, ">", 0) Then
            globalCheck = False
        End If
        If Not checkTextEditValue(SymbolRate, ">", 0) Then
            globalCheck = False
        End If
        If Not checkTextEditValue(AddAttenuation, ">=", 0) Then
            globalCheck = False
        End If
        If Not checkTextEditValue(FeederLoss, ">=", 0) Then
            globalCheck = False
        End If

        Return globalCheck
    End Function


    Public Sub SetIFICON()
        ' Never removes these rows from the layout; SetIFICOFF is the inverse that brings them
        ' back.
        LCISymbolRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCIFeederLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCITXPower.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub

    Public Sub SetIFICOFF()
        LCISymbolRate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIFeederLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCITXPower.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
    End Sub

    Private Sub Frequency_Leave(sender As Object, e As EventArgs) Handles Frequency.EditValueChanged
        ' Fires on every value change rather than on leaving the field, alongside
        ' Various_EditValueChanged for the same event.
        RaiseEvent UserInteraction("FrequencyUpdate")
    End Sub


    Private Sub SymbolRate_Leave(sender As Object, e As EventArgs) Handles SymbolRate.EditValueChanged
        RaiseEvent UserInteraction("SymbolRateUpdate")
    End Sub

    Public Event UserInteraction(ByVal Action As String)
End Class
