''' <summary>
''' Turns the dish diameter, efficiency, roll-off angles and gain constants typed into the form into
''' a maximum gain and two roll-off gains. Construction sets box formats, default values and
''' tooltips. Leaving any input box runs ComputeValues, which reads the public Frequency, and then
''' CheckPars. Frequency must be set first, because a zero value makes ComputeValues return without
''' updating the results.
''' </summary>
Public Class SpecialAntennaForm
    ''' <summary>
    ''' These four fields hold the last parsed inputs. Zero inputs are replaced by defaults in
    ''' ComputeValues, and the defaults stay stored here.
    ''' </summary>
    Dim phi2I As Double
    Dim phi3I As Double
    Dim K2i As Double
    Dim k1i As Double
    Public Frequency As Double
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        InitFormat()

    End Sub

    ''' <summary>
    ''' The computation runs before validation, so the output boxes update even for inputs CheckPars
    ''' rejects. Its result is discarded.
    ''' </summary>
    Private Sub RollOffStart_Leave(sender As Object, e As EventArgs) Handles RollOffStart.Leave, RollOffEnd.Leave, GainConstant.Leave, LogConstant.Leave, Diam.Leave, Eff.Leave
        ComputeValues()

        CheckPars()
    End Sub
    Private Sub InitFormat()

        SetFormat(RollOffStart, "##0.00000 deg")
        SetFormat(RollOffEnd, "##0.00000 deg")
        SetFormat(GainConstant, "#0.00 dBi")
        SetFormat(LogConstant, "##0.00 dB")
        SetFormat(MaxGainBox, "#0.00 dBi")
        SetFormat(GainBack, "#0.00 dBi")
        SetFormat(GainFirst, "#0.00 dBi")
        SetFormat(Diam, "###0.00 m")
        SetFormat(Eff, "#00 \%")


        RollOffStart.Text = 1.ToString
        RollOffEnd.Text = 48.ToString
        LogConstant.Text = 25.ToString
        GainConstant.Text = 32.ToString

        setTooltip(Diam, "Diameter", ">", "0 m")
        setTooltip(Eff, "Efficiency", "=<>=", "0", "100 %")
        setTooltip(RollOffStart, "Roll off angle", "=<>=", "0", "180 deg")
        setTooltip(RollOffEnd, "Roll off angle", "=<>=", "0", "180 deg")

    End Sub

    ''' <summary>
    ''' Every check runs instead of stopping at the first failure, so each bad box gets flagged. The
    ''' order check runs only when both angles are in range.
    ''' </summary>
    Private Function CheckPars() As Boolean
        CheckPars = True

        If checkTextEditValue(Diam, ">", 0) = False Then
            CheckPars = False
        End If
        If checkTextEditValue(Eff, "=<>=", 0, 100) = False Then
            CheckPars = False
        End If
        If checkTextEditValue(RollOffStart, "=<>=", 0, 180) = False Then
            CheckPars = False
        End If
        If checkTextEditValue(RollOffEnd, "=<>=", 0, 180) = False Then
            CheckPars = False
        End If
        If checkTextEditValue(RollOffStart, "=<>=", 0, 180) = True And checkTextEditValue(RollOffEnd, "=<>=", 0, 180) = True Then
            If checkStartBegin(RollOffStart, RollOffEnd) = False Then
                CheckPars = False
            End If
        End If


    End Function

    Sub ComputeValues()

        phi2I = TextBoxToDouble(RollOffStart.Text)
        phi3I = TextBoxToDouble(RollOffEnd.Text)
        K2i = TextBoxToDouble(LogConstant.Text)
        k1i = TextBoxToDouble(GainConstant.Text)

        Dim eI As Double = TextBoxToDouble(Eff.Text) / 100
        Dim dI As Double = TextBoxToDouble(Diam.Text)
        ' For d = 1 and Frequency = 10 this gives 1e7 / 299792.458, about 33.36.
        Dim pklamIm = (dI / 299792.458 * Frequency * 10 ^ 6)

        ' A zero efficiency, diameter or frequency would make the logarithms below infinite, so the
        ' boxes keep their previous values.
        If (eI * Frequency * dI) = 0 Then
            Exit Sub
        End If

        Dim [const] As Double = 109.81415890099115
        ' For eI = 0.6, d = 1 and Frequency = 10: 109.814 × 0.6 × 100 is about 6588.8, which gives
        ' 38.19 dBi.
        Dim gainc As Double = 10 * Math.Log10([const] * eI * (dI ^ 2) * (Frequency ^ 2))
        Dim why = Math.Log10(pklamIm)

        Dim phi2C As Double
        Dim gainCalc1 As Double
        Dim gainCalc2 As Double
        Dim GainConst As Double

        ' A zero end angle becomes 48, the same default the box starts with.
        If phi3I = 0 Then
            phi3I = 48
        End If

        ' With a ratio of 33.36, the start-angle default is about 3.00 and the k1 default is 52 −
        ' 15.23 = 36.77.
        If pklamIm < 100 Then
            phi2C = 100 / (pklamIm)
            If phi2I = 0 Then
                phi2I = phi2C
            End If

            gainCalc2 = 52 - 10 * Math.Log10(pklamIm)
            If k1i = 0 Then
                k1i = gainCalc2
            End If

            If K2i = 0 Then
                K2i = 25
            End If
            why = Math.Log10(pklamIm)
            gainCalc1 = k1i - K2i * Math.Log10(phi2I)
            ' With k1 = 32, K2 = 25 and an end angle of 48: 32 − 25 × 1.681 gives about −10.03.
            gainCalc2 = k1i - K2i * Math.Log10(phi3I)
        Else
            ' At or above 100, a ratio of 200 gives 15.85 × 200^−0.6, about 0.66.
            phi2C = 15.85 * (pklamIm ^ -0.6)
            If phi2I = 0 Then
                phi2I = phi2C
            End If
            GainConst = 32
            If k1i = 0 Then
                k1i = GainConst
            End If


            If K2i = 0 Then
                K2i = 25
            End If
            gainCalc1 = k1i - K2i * Math.Log10(phi2I)
            gainCalc2 = k1i - K2i * Math.Log10(phi3I)
        End If

        ' The results use the same display formats that InitFormat gave these boxes.
        MaxGainBox.Text = gainc.ToString("#0.00 dBi")
        GainFirst.Text = gainCalc1.ToString("#0.00 dBi")
        GainBack.Text = gainCalc2.ToString("#0.00 dBi")


    End Sub


End Class
