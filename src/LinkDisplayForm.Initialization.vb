' Initialize stores the system, chooses aggregated statistics or else the first single-link entry,
' flags carrier-only modulation and blanks the display; UpdateAll later refreshes position, link
' budget and info for one index, then interference.
Partial Public Class LinkDisplayForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Initialize(ByRef _SystemObj As SystemCls, ByVal SimulationResults As ResultsStatisticsMgmCls)
        Me.SystemObj = _SystemObj

        If SimulationResults.AggregatedStatisticsObj IsNot Nothing Then
            Me.ResultsStatisticsObj = SimulationResults.AggregatedStatisticsObj
        End If
        ' Reached only without aggregated statistics, so SingleLinkStatisticsList must then hold
        ' an entry at index 0.
        If SimulationResults.AggregatedStatisticsObj Is Nothing Then
            Me.ResultsStatisticsObj = SimulationResults.SingleLinkStatisticsList(0)
        End If

        Me.LCIInfoLabelVictim.Text = " " & vbNewLine
        Me.LCILinkBudgetVLabel.Text = " " & vbNewLine & " "

        If SystemObj.VTVRLink.Transmitter.ModulationObj.ModulationScheme = "Carrier Only" Then
            isCarrierOnly = True
        End If

        SetBlank()
    End Sub

    Public Sub UpdateAll(ByVal index As Integer)
        UpdatePosition(index)
        UpdateLinkBudget(index)
        UpdateInfo(index)
        UpdateInterference()
    End Sub
End Class
