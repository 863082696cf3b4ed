' Collects receiver noise temperature and feeder loss, and shows a figure of merit in dB/K from
' them and a gain pushed in from outside. The caller must call setMaxGain and then UpdateGT,
' because only edits to the two inputs recompute the figure. A matched-filter switch shows or
' hides two layout items, and the two sinxx checkboxes are kept mutually exclusive.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils

Public Class HWparSubForm

    ''' <summary>
    ''' Gain in dB that UpdateGT subtracts from; it stays zero until setMaxGain is called.
    ''' </summary>
    Dim MaxGain As Double

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        initFormat()
    End Sub
    Private Sub initFormat()
        SetFormat(NoiseTemp, "###0.00 K")
        SetFormat(FeederLoss, "##0.00 dB")
        SetFormat(GT, "###0.00 dB/K")

        LCIsinx.Visibility = LayoutVisibility.Never
        LCIsinx2.Visibility = LayoutVisibility.Never
        RXMatchedFilter.Text = "MATCHED FILTER: DISABLED"

        ' These defaults give a first result once a gain is set.
        NoiseTemp.Text = 120.ToString
        FeederLoss.Text = 0.ToString

        RXMatchedFilter.Checked = False


        setTooltip(NoiseTemp, "Temperature", ">", "0 K")
        setTooltip(FeederLoss, "Feeder loss", ">=", "0 dB")
    End Sub
    Private Function CheckPars() As Boolean
        Dim procedere As Boolean = True
        ' Each check runs even after an earlier one fails, and the result is True only if both
        ' pass.
        If Not checkTextEditValue(NoiseTemp, ">", 0) Then procedere = False
        If Not checkTextEditValue(FeederLoss, ">=", 0) Then procedere = False


        Return procedere
    End Function
    Public Sub setMaxGain(temp As Double)
        MaxGain = temp
    End Sub
    Public Sub UpdateGT()

        Try
            Dim a As Double
            ' Gain minus loss minus the noise temperature in dB, for example 40 - 1 -
            ' 10*log10(120) = 40 - 1 - 20.79 = 18.21 dB/K.
            a = MaxGain - TextBoxToDouble(FeederLoss.Text) - 10 *
            Math.Log10(TextBoxToDouble(NoiseTemp.Text))

            GT.Text = a.ToString("###0.00 dB/K")
        Catch ex As Exception
            ' Any exception while reading or computing leaves the figure at 0.0.
            GT.Text = "0.0"
        End Try

    End Sub
    Private Sub Various_editValueChanged(sender As Object, e As EventArgs) Handles NoiseTemp.EditValueChanged, FeederLoss.EditValueChanged

        UpdateGT()

        CheckPars()
    End Sub
    Private Sub RXMatchedFilter_CheckedChanged(sender As Object, e As EventArgs) Handles RXMatchedFilter.CheckedChanged
        If RXMatchedFilter.Checked Then
            LCIsinx.Visibility = LayoutVisibility.Always
            LCIsinx2.Visibility = LayoutVisibility.Always
            RXMatchedFilter.Text = "MATCHED FILTER ENABLED"
        Else
            LCIsinx.Visibility = LayoutVisibility.Never
            LCIsinx2.Visibility = LayoutVisibility.Never
            RXMatchedFilter.Text = "MATCHED FILTER" & vbNewLine & "DISABLED"
        End If
        ' Refits the layout after the two items appear or vanish.
        LayoutControl.BestFit()

    End Sub

    Private Sub sinxx_CheckedChanged(sender As Object, e As EventArgs) Handles sinxx.CheckedChanged
        If sinxx.Checked Then
            ' Each handler sets the other box to the opposite state, so exactly one of the two
            ' stays checked.
            sinxx2.Checked = False
        Else
            sinxx2.Checked = True
        End If
    End Sub

    Private Sub sinxx2_CheckedChanged(sender As Object, e As EventArgs) Handles sinxx2.CheckedChanged
        If sinxx2.Checked Then
            sinxx.Checked = False
        Else
            sinxx.Checked = True
        End If
    End Sub


End Class
