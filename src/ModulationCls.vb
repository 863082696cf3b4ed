''' <summary>
''' Turns one row of modulation settings into carrier and data power levels in dB relative to the
''' total, plus ranging tone and code levels and a spread-spectrum processing gain, all chosen by
''' the ModulationScheme string. The constructor fills the public fields once. The two spread-factor
''' functions then read ModulationScheme and CarrierLeveldB to give the dB offset for a flux density
''' in a reference bandwidth.
''' </summary>
Public Class ModulationCls
    Public ModulationScheme As String
    Public DataLeveldB As Double = 0
    Public CarrierLeveldB As Double = 0
    Public ModulationIndex As Double
    Public SubcarrierFrequency As Double = 0
    Public SpreadSpectrumChipRate As Double
    Public SpreadSpectrumInfoRate As Double
    Public DespreadingLoss As Double
    Public ProcessingGain As Double
    ''' <summary>
    ''' These stay at −999 unless the scheme is Hybrid Ranging Signal.
    ''' </summary>
    Public ToneLeveldB As Double = -999
    Public CodeLeveldB As Double = -999
    Public RNGModIndex As Double = 0


    ''' <summary>
    ''' With VTorIT = "VT", PSK carriers use the negated SquaringLoss; any other value uses Leakage.
    ''' An exception inside the Try ends construction quietly, keeping the fields set so far and the
    ''' declared defaults.
    ''' </summary>
    Public Sub New(row As DataRow, VTorIT As String)
        Try
            ModulationScheme = STRParameterToString(row, "ModulationScheme")
            Select Case ModulationScheme
                Case "BPSK", "QPSK", "8PSK", "16PSK"
                    If VTorIT = "VT" Then
                        CarrierLeveldB = -DBLParameterToDBL(row, "SquaringLoss")
                    Else
                        CarrierLeveldB = DBLParameterToDBL(row, "Leakage")
                    End If

                    SubcarrierFrequency = 0
                    DataLeveldB = 0

                    ModulationIndex = 1.57

                Case "Carrier Only"
                    CarrierLeveldB = 0
                    DataLeveldB = -99
                    SubcarrierFrequency = 0
                    ModulationIndex = 0.0001

                Case "Sinewave Subcarrier"
                    ModulationIndex = DBLParameterToDBL(row, "ModulationIndex")
                    SubcarrierFrequency = DBLParameterToDBL(row, "SubcarrierFrequency")
                    Dim Jn, Jn1, Jn2 As Double
                    ' The carrier level comes from the magnitude of the first Bessel output, and
                    ' data from the second output plus 3 dB. An index of 0 sets data to −99 dB
                    ' instead of taking a logarithm.
                    BesselValue(ModulationIndex, Jn, Jn1, Jn2)

                    CarrierLeveldB = 20 * Math.Log10(Math.Abs(Jn))


                    If ModulationIndex = 0 Then
                        DataLeveldB = -99
                    Else
                        DataLeveldB = 3 + 20 * Math.Log10(Jn1)
                    End If

                Case "Squarewave Subcarrier"
                    ModulationIndex = DBLParameterToDBL(row, "ModulationIndex")
                    SubcarrierFrequency = DBLParameterToDBL(row, "SubcarrierFrequency")
                    ' The index is in radians, and carrier and data take cos² and sin² of the
                    ' power, summing to 0 dB. An index of 1 rad gives carrier -5.35 dB and
                    ' data -1.50 dB. Above π/2 the level is taken from the cosine's magnitude.
                    CarrierLeveldB = 20 * Math.Log10(Math.Abs(Math.Cos(ModulationIndex)))

                    If ModulationIndex = 0 Then
                        DataLeveldB = -99
                    Else
                        DataLeveldB = 20 * Math.Log10(Math.Sin(ModulationIndex))
                    End If
                ' Same cos²/sin² power split as the squarewave case.
                Case "BI-PHASE"
                    SubcarrierFrequency = 0
                    ModulationIndex = DBLParameterToDBL(row, "ModulationIndex")
                    CarrierLeveldB = 20 * Math.Log10(Math.Abs(Math.Cos(ModulationIndex)))

                    If ModulationIndex = 0 Then
                        DataLeveldB = -99
                    Else
                        DataLeveldB = 20 * Math.Log10(Math.Sin(ModulationIndex))
                    End If

                Case "Ranging Signal"
                    SubcarrierFrequency = 0
                    ModulationIndex = DBLParameterToDBL(row, "ModulationIndex")

                    Dim Jn, Jn1, Jn2 As Double
                    BesselValue(ModulationIndex, Jn, Jn1, Jn2)

                    CarrierLeveldB = 20 * Math.Log10(Math.Abs(Jn))

                    If ModulationIndex = 0 Then
                        DataLeveldB = -99
                    Else
                        DataLeveldB = 3 + 20 * Math.Log10(Jn1)
                    End If

                Case "Spread Spectrum"
                    SpreadSpectrumChipRate = DBLParameterToDBL(row, "SpreadSpectrumChipRate")
                    DespreadingLoss = DBLParameterToDBL(row, "DespreadingLoss")
                    SpreadSpectrumInfoRate = DBLParameterToDBL(row, "SymbolRate")
                    ' Example: 3,000,000 chips/s over 3000 symbols/s gives 30 dB, less
                    ' DespreadingLoss.
                    ProcessingGain = 10 * Math.Log10(SpreadSpectrumChipRate / SpreadSpectrumInfoRate) - DespreadingLoss
                    CarrierLeveldB = -6
                    DataLeveldB = 0
                    SubcarrierFrequency = 0
                    ModulationIndex = 1.57

                Case "Hybrid Ranging Signal"
                    ModulationIndex = DBLParameterToDBL(row, "ModulationIndex")
                    SubcarrierFrequency = DBLParameterToDBL(row, "ToneFrequency")
                    ' The tone index is divided by RadToDeg before its cosine and sine are taken.
                    RNGModIndex = DBLParameterToDBL(row, "ToneModulationIndex") / RadToDeg

                    Dim Jn, Jn1, Jn2 As Double
                    BesselValue(ModulationIndex, Jn, Jn1, Jn2)

                    CarrierLeveldB = 20 * Math.Log10(Math.Abs(Jn))

                    If ModulationIndex = 0 Then
                        DataLeveldB = -99
                    Else
                        DataLeveldB = 3 + 20 * Math.Log10(Jn1)
                    End If

                    ' A zero tone index becomes 0.001 so sin² stays above zero, giving CodeLeveldB
                    ' ≈ −60 dB plus DataLeveldB.
                    If RNGModIndex = 0 Then
                        RNGModIndex = 0.001
                    End If

                    ' Tone and code split the data power by cos² and sin² of the tone index.
                    ToneLeveldB = 10 * Math.Log10(Math.Cos(RNGModIndex) ^ 2) + DataLeveldB
                    CodeLeveldB = 10 * Math.Log10(Math.Sin(RNGModIndex) ^ 2) + DataLeveldB

                Case "Noise-Density"
                    CarrierLeveldB = -99
            End Select
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' A frequency below 10 picks a 4000 Hz reference bandwidth; otherwise the reference is 1 MHz.
    ''' PSK signals faster than the reference lose 10·log10(rate/refBW) dB, offset by 10·log10 of
    ''' bits per symbol (3, 4.77 and 6 for 2, 3 and 4 bits); slower ones return 0. Example: BPSK at
    ''' 1,000,000 symbols/s against 4000 Hz gives −23.98 dB.
    ''' </summary>
    Public Function SetPFDSpreadFactor(symbolrate As Double, frequency As Double) As Double

        Dim refBW As Double
        Dim SpreadFactor As Double = 0

        If frequency < 10 Then
            refBW = 4000 'Hz
        Else
            refBW = 10 ^ 6
        End If

        If symbolrate > refBW And ModulationScheme = "BPSK" Then SpreadFactor = -10 * Math.Log10(symbolrate / refBW)
        If symbolrate > refBW And ModulationScheme = "QPSK" Then SpreadFactor = 3 - 10 * Math.Log10(symbolrate / refBW)
        If symbolrate > refBW And ModulationScheme = "8PSK" Then SpreadFactor = 4.77 - 10 * Math.Log10(symbolrate / refBW)
        If symbolrate > refBW And ModulationScheme = "16PSK" Then SpreadFactor = 6 - 10 * Math.Log10(symbolrate / refBW)

        ' Bi-phase and subcarrier schemes return their carrier level regardless of rate; schemes
        ' not named here return 0.
        If ModulationScheme = "BI-PHASE" Then SpreadFactor = CarrierLeveldB
        If ModulationScheme = "Sinewave Subcarrier" Then SpreadFactor = CarrierLeveldB
        If ModulationScheme = "Squarewave Subcarrier" Then SpreadFactor = CarrierLeveldB

        ' Returns the reference bandwidth in dB-Hz: 36.02 for 4000 Hz or 60 for 1 MHz.
        If ModulationScheme = "Noise-Density" Then SpreadFactor = 10 * Math.Log10(refBW)

        Return (SpreadFactor)
    End Function
    ''' <summary>
    ''' Same rules as SetPFDSpreadFactor, except that the caller supplies the reference bandwidth.
    ''' </summary>
    Public Function SetEPFDSpreadFactor(symbolrate As Double, refBW As Double) As Double

        Dim SpreadFactor As Double = 0

        If symbolrate > refBW And ModulationScheme = "BPSK" Then SpreadFactor = -10 * Math.Log10(symbolrate / refBW)
        If symbolrate > refBW And ModulationScheme = "QPSK" Then SpreadFactor = 3 - 10 * Math.Log10(symbolrate / refBW)
        If symbolrate > refBW And ModulationScheme = "8PSK" Then SpreadFactor = 4.77 - 10 * Math.Log10(symbolrate / refBW)
        If symbolrate > refBW And ModulationScheme = "16PSK" Then SpreadFactor = 6 - 10 * Math.Log10(symbolrate / refBW)

        If ModulationScheme = "BI-PHASE" Then SpreadFactor = CarrierLeveldB
        If ModulationScheme = "Sinewave Subcarrier" Then SpreadFactor = CarrierLeveldB
        If ModulationScheme = "Squarewave Subcarrier" Then SpreadFactor = CarrierLeveldB

        If ModulationScheme = "Noise-Density" Then SpreadFactor = 10 * Math.Log10(refBW)

        Return (SpreadFactor)
    End Function

    Public Sub Dispose()
        Finalize()
    End Sub

End Class
