' Fills a four-column interference results panel when the system flags an interference event or a
' criterion excess, and blanks the panel otherwise. For each metric, the obtained value comes from
' the first link or from the aggregated metrics, depending on the statistics object's aggregation
' flag. The criterion is subtracted from that value, and the difference is wrapped in a green or
' red color tag. Each column also gets the sign-flipped minimum margin, total events per contact
' as a percentage, and the burst count. Statistics arrays use index 0 for No/Io, 1 for C/I, 2 for
' Es/(No+Io) and 3 for Ca/(N+I).
Imports System.ComponentModel.Design
Imports System.Windows.Forms
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Localization
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.Utils.Frames
Imports System.Drawing.Printing
Imports ALRILIXIntfroGUI
Imports DevExpress.XtraPivotGrid
Imports System.Threading.Thread


Partial Public Class LinkDisplayForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Rebuilds every column's text in one pass, so it can be called repeatedly. The C/I and
    ''' Es/(No+Io) columns show N/A for carrier-only runs.
    ''' </summary>
    Private Sub UpdateInterference()

        Dim NoverI As Double

        Dim DoverI As Double

        Dim CoverNI As Double

        Dim EboverNoIo As Double

        If SystemObj.InterferenceEventFlag = True Or SystemObj.InterferenceExcessFlag = True Then

            ' A single space in the label marks the panel as blank. Headers are written only on
            ' the first call after blanking, and the else branch restores the space so that a
            ' later event rewrites them.
            If InterferenceLabel.Text = " " Then
                InterferenceLabel.Text = "Objective Criterion" & vbCrLf & "Obtained Current Levels" & vbCrLf & "Obtained Current Margin" & vbCrLf & vbCrLf & "Maximum Criterion Excess" & vbCrLf & "Objective Criterion not met" & vbCrLf & "Number of Failure Events"
                LCINoIo.Text = "No/Io"
                LCICI.Text = "C/I"
                LCICaNI.Text = "Ca/(N+I)"
                LCIEsNoIo.Text = "Es/(No+Io)"

            End If

            ' Exactly one of these two checks applies, so NoverI always takes either the first
            ' link's value or the aggregated one.
            If ResultsStatisticsObj.isAggregated = False Then
                NoverI = SystemObj.ITVRLink(0).NoverI
            End If

            If ResultsStatisticsObj.isAggregated = True Then
                NoverI = SystemObj.AggregatedMetrics.NoverI
            End If

            ' For example, an obtained value of -8.0 against a criterion of -10.0 gives an excess
            ' of 2.00 dB.
            Dim NoverICriterionExcessTemp As Double = NoverI - SystemObj.NoverICrit


            Dim NoverICriterionTemp As String = SystemObj.NoverICrit.ToString("##0.00 dB", culture_enUS)

            ' The minimum margin is negated and shown without a unit, so a MarginMin(0) of -3.456
            ' displays as 3.46.
            Dim No_Io_String As String = (-ResultsStatisticsObj.MarginMin(0)).ToString("###0.00", culture_enUS)

            ' The percent format multiplies by 100, so 3 events over 1200 contacts displays as
            ' 0.2500%.
            Dim Number_of_interference_event_per_vtvr_contact_string As String = (ResultsStatisticsObj.TotalEvents(0) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000%", culture_enUS)

            ' The format leaves a trailing space, and a count of zero still prints as 0.
            Dim Number_of_interferences_event_unmasked_string As String = ResultsStatisticsObj.NumberOfBurst(0).ToString("######0 ", culture_enUS)

            Dim ObtainedNIo As String = NoverI.ToString("##0.00 dB", culture_enUS)

            Dim NoverICriterionExcess As String

            ' The comparison is strict, so an excess of exactly 0 dB is colored red.
            If NoverI - SystemObj.NoverICrit > 0 Then
                NoverICriterionExcess = GreenColor & NoverICriterionExcessTemp.ToString("##0.00 dB", culture_enUS) & "</color>"
            Else
                NoverICriterionExcess = RedColor & NoverICriterionExcessTemp.ToString("##0.00 dB", culture_enUS) & "</color>"
            End If
            ' Lines are joined in the same order as the row headings in InterferenceLabel. The
            ' double line break matches the blank line between the obtained margin and the maximum
            ' excess heading.
            ColumnNoIo.Text = NoverICriterionTemp & vbCrLf & ObtainedNIo & vbCrLf & NoverICriterionExcess & vbCrLf & vbCrLf & No_Io_String & vbCrLf & Number_of_interference_event_per_vtvr_contact_string & vbCrLf & Number_of_interferences_event_unmasked_string

            ' When only the carrier is analysed, the C/I computation is skipped entirely and the
            ' column shows N/A.
            If isCarrierOnly = False Then

                If ResultsStatisticsObj.isAggregated = False Then
                    DoverI = SystemObj.ITVRLink(0).DoverI
                End If

                If ResultsStatisticsObj.isAggregated = True Then
                    DoverI = SystemObj.AggregatedMetrics.DoverI
                End If


                Dim DoverICriterionExcessTemp As Double = DoverI - SystemObj.DoverICrit


                Dim DoverICriterionTemp As String = SystemObj.DoverICrit.ToString("##0.00 dB", culture_enUS)

                ' C/I statistics are read from index 1 of the margin, event and burst arrays.
                Dim C_I_String As String = (-ResultsStatisticsObj.MarginMin(1)).ToString("###0.00", culture_enUS)

                Dim Number_of_interference_event_per_vtvr_contact_string_CI As String = (ResultsStatisticsObj.TotalEvents(1) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000%", culture_enUS)

                Dim Number_of_interferences_event_unmasked_string_CI As String = ResultsStatisticsObj.NumberOfBurst(1).ToString("######0 ", culture_enUS)

                Dim ObtainedDI As String = DoverI.ToString("##0.00 dB", culture_enUS)

                Dim DoverICriterionExcess As String

                If DoverI - SystemObj.DoverICrit > 0 Then
                    DoverICriterionExcess = GreenColor & DoverICriterionExcessTemp.ToString("##0.00 dB", culture_enUS) & "</color>"
                Else
                    DoverICriterionExcess = RedColor & DoverICriterionExcessTemp.ToString("##0.00 dB", culture_enUS) & "</color>"
                End If
                ' The C/I column uses the same seven-line layout as the No/Io column, so the rows
                ' stay aligned with the shared heading label.
                ColumnCI.Text = DoverICriterionTemp & vbCrLf & ObtainedDI & vbCrLf & DoverICriterionExcess & vbCrLf & vbCrLf & C_I_String & vbCrLf & Number_of_interference_event_per_vtvr_contact_string_CI & vbCrLf & Number_of_interferences_event_unmasked_string_CI
            ElseIf isCarrierOnly = True Then
                ColumnCI.Text = "N/A"

            End If


            ' Ca/(N+I) is computed even in carrier-only mode, unlike C/I and Es/(No+Io).
            If ResultsStatisticsObj.isAggregated = False Then
                CoverNI = SystemObj.ITVRLink(0).CoverNI
            End If

            If ResultsStatisticsObj.isAggregated = True Then
                CoverNI = SystemObj.AggregatedMetrics.CoverNI
            End If

            Dim CoverNICriterionExcessTemp As Double = CoverNI - SystemObj.CoverNICrit


            Dim CoverNICriterionTemp As String = SystemObj.CoverNICrit.ToString("##0.00 dB", culture_enUS)

            Dim ObtainedCi As String = CoverNI.ToString("##0.00 dB", culture_enUS)

            ' Ca/(N+I) statistics are read from index 3, not 2, even though this column sits
            ' before Es/(No+Io) on screen.
            Dim Ci_NI_String As String = (-ResultsStatisticsObj.MarginMin(3)).ToString("###0.00", culture_enUS)

            Dim Number_of_interference_event_per_vtvr_contact_string_CaNI As String = (ResultsStatisticsObj.TotalEvents(3) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000%", culture_enUS)

            Dim Number_of_interferences_event_unmasked_string_CaNI As String = ResultsStatisticsObj.NumberOfBurst(3).ToString("######0 ", culture_enUS)
            Dim ColNreeCIcriterionExcess As String

            ' The strict test matches the other columns, so meeting the criterion exactly is
            ' colored red.
            If CoverNI - SystemObj.CoverNICrit > 0 Then
                ColNreeCIcriterionExcess = GreenColor & CoverNICriterionExcessTemp.ToString("##0.00 dB", culture_enUS) & "</color>"
            Else
                ColNreeCIcriterionExcess = RedColor & CoverNICriterionExcessTemp.ToString("##0.00 dB", culture_enUS) & "</color>"
            End If
            ColumnCaNI.Text = CoverNICriterionTemp & vbCrLf & ObtainedCi & vbCrLf & ColNreeCIcriterionExcess & vbCrLf & vbCrLf & Ci_NI_String & vbCrLf & Number_of_interference_event_per_vtvr_contact_string_CaNI & vbCrLf & Number_of_interferences_event_unmasked_string_CaNI

            If isCarrierOnly = False Then
                If ResultsStatisticsObj.isAggregated = False Then
                    ' The value read here is EboverNoIo, and it is placed under the Es/(No+Io)
                    ' heading. Its statistics are read from index 2.
                    EboverNoIo = SystemObj.ITVRLink(0).EboverNoIo
                End If

                If ResultsStatisticsObj.isAggregated = True Then
                    EboverNoIo = SystemObj.AggregatedMetrics.EboverNoIo
                End If

                Dim EsNoIoCriterionExcessTemp As Double = EboverNoIo - SystemObj.EboverNoIoCrit


                Dim EbNoIoCriterionTemp As String = SystemObj.EboverNoIoCrit.ToString("##0.00 dB", culture_enUS)

                Dim Es_No_Io_String As String = (-ResultsStatisticsObj.MarginMin(2)).ToString("###0.00", culture_enUS)

                Dim Number_of_interference_event_per_vtvr_contact_string_EsNoIo As String = (ResultsStatisticsObj.TotalEvents(2) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000%", culture_enUS)

                Dim Number_of_interferences_event_unmasked_string_EsNoIo As String = ResultsStatisticsObj.NumberOfBurst(2).ToString("######0 ", culture_enUS)

                Dim ObtainedEsNoIo As String = EboverNoIo.ToString("##0.00 dB", culture_enUS)

                Dim EsNoIoCriterionExcess As String

                ' An obtained value of 12.5 against a criterion of 10.0 gives 2.50 dB in green.
                If EboverNoIo - SystemObj.EboverNoIoCrit > 0 Then
                    EsNoIoCriterionExcess = GreenColor & EsNoIoCriterionExcessTemp.ToString("##0.00 dB", culture_enUS) & "</color>"
                Else
                    EsNoIoCriterionExcess = RedColor & EsNoIoCriterionExcessTemp.ToString("##0.00 dB", culture_enUS) & "</color>"
                End If
                ColumnEsNoIo.Text = EbNoIoCriterionTemp & vbCrLf & ObtainedEsNoIo & vbCrLf & EsNoIoCriterionExcess & vbCrLf & vbCrLf & Es_No_Io_String & vbCrLf & Number_of_interference_event_per_vtvr_contact_string_EsNoIo & vbCrLf & Number_of_interferences_event_unmasked_string_EsNoIo
            ElseIf isCarrierOnly = True Then
                ColumnEsNoIo.Text = "N/A"

            End If

        Else
            ' Blanking runs only when the label is not already blank, so repeated calls with no
            ' interference flags leave the controls untouched.
            If InterferenceLabel.Text <> " " Then
                InterferenceLabel.Text = " "
                ColumnCI.Text = " "
                ColumnCaNI.Text = " "
                ColumnEsNoIo.Text = " "
                ColumnNoIo.Text = " "
                LCINoIo.Text = " "
                LCIEsNoIo.Text = " "
                LCICI.Text = " "
                LCICaNI.Text = " "
            End If
        End If
    End Sub




End Class
