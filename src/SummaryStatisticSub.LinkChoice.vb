' Shows the aggregated, single-link or subset interference results picked in ChooseLink, then
' refreshes the statistics and criteria margin displays.
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class SummaryStatisticSub
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ChooseLink_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChooseLink.SelectedIndexChanged
        Try


            ' ChooseLink items match ResultsInfoList by position; each entry holds a kind tag and,
            ' for list kinds, an index as text.
            Dim SelectedLinkInfo As String() = ResultsInfoList(ChooseLink.SelectedIndex)

            If SelectedLinkInfo(0) = "AGGREGATED" Then
                SelectedInterferenceResults = SimulationObj.SimulationResults.AggregatedStatisticsObj
            End If

            If SelectedLinkInfo(0) = "SINGLELINK" Then
                ' For example, {"SINGLELINK","3"} selects SingleLinkStatisticsList(3).
                SelectedInterferenceResults = SimulationObj.SimulationResults.SingleLinkStatisticsList(CInt(SelectedLinkInfo(1)))
            End If

            If SelectedLinkInfo(0) = "SUBSET" Then
                SelectedInterferenceResults = SimulationObj.SimulationResults.SubsetAggregatedStatisticsList(CInt(SelectedLinkInfo(1)))
            End If

            ' If no tag matched, the earlier selection is redisplayed.
            UpdateInterferenceStats()
            UpdateInterferenceCriteriaMargin()
        Catch ex As Exception

        End Try

    End Sub

End Class
