''' <summary>
''' Collects receiver loop settings: carrier and data loop bandwidths, their degradations, and
''' squaring loss. The constructor sets display formats, defaults and tooltips, and every edit to
''' the five fields re-runs the range checks. External code calls UpdateIt with a modulation name
''' and symbol rate. It hides the squaring-loss item and data loop group, then shows them and
''' presets values to suit the scheme. The IFIC button only raises UserInteraction with "gotoIFIC"
''' for a subscriber to act on.
''' </summary>
Public Class RecLoopSubForm
    Public Event UserInteraction(Action As String)
    Public Sub New()
        InitializeComponent()
        Initformat()
    End Sub
    Private Sub Initformat()
        SetFormat(CarrierLoopBW, "#######0.00 kHz")
        SetFormat(CarrierLoopDeg, "##0.00 dB")
        SetFormat(DataLoopBW, "#######0.00 kHz")
        SetFormat(DataLoopDeg, "##0.00 dB")
        SetFormat(SquaringLoss, "##0.00 dB")
        'default val
        CarrierLoopBW.Text = 1S
        CarrierLoopDeg.Text = 0S
        DataLoopBW.Text = 10S
        DataLoopDeg.Text = 0S
        SquaringLoss.Text = 6S
        ' .setTooltip
        setTooltip(CarrierLoopBW, "Bandwidth", ">", "0 kHz")
        setTooltip(CarrierLoopDeg, "Loop degradation", ">=", "0 dB")
        setTooltip(DataLoopBW, "Bandwidth", ">", "0 kHz")
        setTooltip(DataLoopDeg, "Technological losses", ">=", "0 dB")
        setTooltip(SquaringLoss, "Squaring loss", ">=", "0 dB")
    End Sub
    Private Function CheckPars() As Boolean
        Dim isvalid = True
        ' Every check runs even after an earlier one fails, so each field is evaluated on each
        ' pass. Bandwidths must be strictly positive, while losses may be zero.
        If Not checkTextEditValue(CarrierLoopBW, ">", 0) Then isvalid = False
        If Not checkTextEditValue(CarrierLoopDeg, ">=", 0) Then isvalid = False
        If Not checkTextEditValue(DataLoopBW, ">", 0) Then isvalid = False
        If Not checkTextEditValue(DataLoopDeg, ">=", 0) Then isvalid = False
        If Not checkTextEditValue(SquaringLoss, ">=", 0) Then isvalid = False
        Return isvalid
    End Function
    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles CarrierLoopBW.EditValueChanged, CarrierLoopDeg.EditValueChanged, DataLoopBW.EditValueChanged, DataLoopDeg.EditValueChanged, SquaringLoss.EditValueChanged
        CheckPars()
    End Sub
    Public Sub UpdateIt(modulationScheme As String, symbolrate As Double)
        ' Both start hidden, so "Carrier Only" or any unlisted scheme leaves them hidden and skips
        ' the value presets.
        Me.LCISquaringLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LCGDataRecLoop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Select Case modulationScheme
            Case "BPSK"
                Me.LCISquaringLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                SquaringLoss.Text = 6S
                ' Across BPSK to 16PSK, squaring loss rises 6 dB per step and the symbol rate is
                ' divided by 1 to 4. For example, 8PSK at rate 12 gives 18 dB and a data bandwidth
                ' of "4".
                DataLoopBW.Text = symbolrate.ToString
                Me.LCGDataRecLoop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Case "QPSK"
                Me.LCISquaringLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                SquaringLoss.Text = 12S
                DataLoopBW.Text = (symbolrate / 2S).ToString
                Me.LCGDataRecLoop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Case "8PSK"
                Me.LCISquaringLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                SquaringLoss.Text = 18S
                DataLoopBW.Text = (symbolrate / 3S).ToString
                Me.LCGDataRecLoop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Case "16PSK"
                Me.LCISquaringLoss.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                SquaringLoss.Text = 24S
                DataLoopBW.Text = (symbolrate / 4S).ToString
                Me.LCGDataRecLoop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Case "BI-PHASE"
                ' Bi-phase doubles the rate, so rate 12 gives "24"; squaring loss stays hidden and
                ' keeps its previous text.
                DataLoopBW.Text = (symbolrate * 2S).ToString
                Me.LCGDataRecLoop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Case "Squarewave Subcarrier", "Sinewave Subcarrier", "Ranging Signal"
                DataLoopBW.Text = symbolrate.ToString
                Me.LCGDataRecLoop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Case "Carrier Only"
            Case "Spread Spectrum"
                DataLoopBW.Text = symbolrate.ToString
                Me.LCGDataRecLoop.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End Select
        ' Refits the layout after the visibility changes so hidden items free their space.
        Me.LayoutControl.BestFit()
    End Sub

    Private Sub IficButton_Click(sender As Object, e As EventArgs) Handles IficButton.Click
        RaiseEvent UserInteraction("gotoIFIC")
    End Sub

End Class
