' Sub-form for an interference power density calculation where each edit of bandwidth or power
' level recomputes the output power and symbol rate fields. Edits to bandwidth or symbol rate also
' rerun the range checks on those two fields.
Imports DevExpress.XtraEditors

Public Class InterferencePowerDensitySubForm

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        initFormat()


    End Sub
    Private Sub initFormat()

        Call SetFormat(Me.Bandwidth, "######0.00 kHz")
        Call SetFormat(Me.PowerLevel, "##0.000 dBW")
        Call SetFormat(Me.PowerLevelOut, "##0.000 dBW")
        Call SetFormat(Me.SymbolRate, "#######0.00 ks/s")

        ' Default inputs: with these, updateValues would give 10 dBW output power and 100 ks/s
        ' symbol rate.
        Bandwidth.Text = 10.ToString
        PowerLevel.Text = 0.ToString

        ' Set the tooltip associated With a given Control.
        Call setTooltip(Me.Bandwidth, "Bandwidth", ">", "0", "0 kHz")
        Call setTooltip(Me.SymbolRate, "Symbol rate", ">=", "0 ks/s")
    End Sub
    ''' <summary>
    ''' Output power is input power plus 10 dB, and symbol rate is bandwidth times 10, so 10 kHz
    ''' gives 100 ks/s.
    ''' </summary>
    Private Sub updateValues()
        Dim bandwidthValue As Double = TextBoxToDouble(Me.Bandwidth.Text)
        Dim powerLevelValue As Double = TextBoxToDouble(Me.PowerLevel.Text)
        Me.PowerLevelOut.Text = (powerLevelValue + 10).ToString
        Me.SymbolRate.Text = (bandwidthValue * 10).ToString
    End Sub

    Private Sub Bandwidth_EditValueChanged(sender As Object, e As EventArgs) Handles Bandwidth.EditValueChanged
        Call updateValues()
    End Sub
    Private Sub PowerLevel_EditValueChanged(sender As Object, e As EventArgs) Handles PowerLevel.EditValueChanged
        Call updateValues()
    End Sub
    Private Function CheckPars() As Boolean
        ' Each check runs even after an earlier one fails, so both fields are validated in one
        ' pass.
        Dim ret As Boolean = True

        If Not checkTextEditValue(Me.Bandwidth, ">", 0) Then
            ret = False
        End If

        If Not checkTextEditValue(Me.SymbolRate, ">=", 0) Then
            ret = False
        End If


        Return ret

    End Function

    ''' <summary>
    ''' Also wired to Bandwidth, so a bandwidth edit runs both this check and updateValues.
    ''' </summary>
    Private Sub SymbolRate_EditValueChanged(sender As Object, e As EventArgs) Handles Bandwidth.EditValueChanged, SymbolRate.EditValueChanged
        Call CheckPars()
    End Sub
End Class
