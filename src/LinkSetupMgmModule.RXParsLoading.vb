' Copies receiver and modulation settings from a database row into the link setup form and the
' modulation subform. Each function returns an empty string on success, or a fixed error message
' if anything throws. Controls set before the failure keep their new values.
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts
Imports QlmLicenseLib
Partial Module LinkSetupMgmModule

#Region "Database to Form"

    ''' <summary>
    ''' Fills receiver fields only for a complete link. The RXIFIC flag chooses between the
    ''' tracking-loop fields and the IFIC bandwidth field.
    ''' </summary>
    Private Function DStoUILink_RXPars(ByRef LinkSetupObj As LinkSetupMgmForm, row As DataRow) As String
        DStoUILink_RXPars = ""

        Try
            If LinkSetupObj.CompleteLink Then
                LinkSetupObj.HWPars.NoiseTemp.Text = DBLParameterToString(row, "NoiseTemp")
                LinkSetupObj.HWPars.FeederLoss.Text = DBLParameterToString(row, "RXFeederLoss")

                If Not STRParameterToBOOLEAN(row, "RXIFIC") Then

                    ' Stored bandwidths are divided by 1000 for display, so 2500 becomes "2.5".
                    LinkSetupObj.LoopPars.CarrierLoopBW.Text = (DBLParameterToDBL(row, "BWCarrierLoop") / 1000).ToString
                    LinkSetupObj.LoopPars.DataLoopBW.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                    LinkSetupObj.LoopPars.CarrierLoopDeg.Text = DBLParameterToString(row, "TechDegCarrierLoop")
                    LinkSetupObj.LoopPars.DataLoopDeg.Text = DBLParameterToString(row, "TechDegDataLoop")
                    ' Squaring loss is loaded only for the PSK schemes. For any other scheme the
                    ' field keeps its previous text.
                    If STRParameterToString(row, "ModulationScheme") = "BPSK" Or STRParameterToString(row, "ModulationScheme") = "QPSK" Or STRParameterToString(row, "ModulationScheme") = "8PSK" Or STRParameterToString(row, "ModulationScheme") = "16PSK" Then
                        LinkSetupObj.LoopPars.SquaringLoss.Text = DBLParameterToString(row, "SquaringLoss")

                    End If
                Else
                    If STRParameterToBOOLEAN(row, "RXIFIC") Then
                        ' The IFIC bandwidth is read from the same BWDataLoop column as the data
                        ' loop bandwidth.
                        LinkSetupObj.RXIficPars.IFICBandwidth.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                    End If
                End If


                If STRParameterToBOOLEAN(row, "RXMatchedFilter") Then
                    LinkSetupObj.HWPars.RXMatchedFilter.Checked = True
                    ' The two shape boxes are set independently, so a type matching neither leaves
                    ' both unchecked.
                    If STRParameterToString(row, "MatchedFilterType") = "sinxoverxsquared" Then
                        LinkSetupObj.HWPars.sinxx2.Checked = True

                    Else
                        LinkSetupObj.HWPars.sinxx2.Checked = False

                    End If
                    If STRParameterToString(row, "MatchedFilterType") = "sinxoverx" Then
                        LinkSetupObj.HWPars.sinxx.Checked = True

                    Else
                        LinkSetupObj.HWPars.sinxx.Checked = False

                    End If
                Else
                    LinkSetupObj.HWPars.RXMatchedFilter.Checked = False
                    LinkSetupObj.HWPars.sinxx2.Checked = False
                    ' With no matched filter stored, sinxx is checked as the default shape.
                    LinkSetupObj.HWPars.sinxx.Checked = True
                End If
            End If


        Catch
            DStoUILink_RXPars += "Error on UI updating:  RX PARAMETERS"
        End Try

    End Function
    Private Function DStoUILink_Modulation(ByRef ModulationForm As ModulationSubForm2, row As DataRow) As String
        DStoUILink_Modulation = ""

        Try

            ' Leakage is reset to -30 first, so IFIC rows and non-PSK schemes show -30.
            ModulationForm.Leakage.Text = "-30".ToString()


            If Not STRParameterToBOOLEAN(row, "TXIFIC") Then


                ModulationForm.ModulationType.SelectedItem = STRParameterToString(row, "ModulationScheme")
                ' Branches on the combo's resulting selection rather than on the row string.
                Select Case CStr(ModulationForm.ModulationType.SelectedItem)
                    Case "Carrier Only"
                        'nothing to do
                    Case "BPSK", "QPSK", "8PSK", "16PSK"
                        ModulationForm.Leakage.Text = DBLParameterToString(row, "Leakage")
                    Case "Sinewave Subcarrier", "Squarewave Subcarrier"
                        ModulationForm.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                        ' A stored 16000 is shown as "16".
                        ModulationForm.Subcarrier.Text = (DBLParameterToDBL(row, "SubcarrierFrequency") / 1000).ToString
                    Case "BI-PHASE", "Ranging Signal"
                        ModulationForm.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                    Case Else
                        'nothing to do
                End Select
                ' Refreshes the subform only on the non-IFIC path.
                ModulationForm.RefreshView()
            End If


        Catch
            DStoUILink_Modulation += "Error on UI updating:  MODULATION"
        End Try

    End Function

#End Region

End Module
