''' <summary>
''' Shows the state of a running simulation in a small form: a step and relative-time line, plus a
''' status message whose text and group background colour come from the interference flags and link
''' state of SimulationObj.SystemObj. Initialize fills the interferer combo from ITVRLink and hides
''' it when there is at most one link. UpdateInfo refreshes the text and colour from whatever
''' SimulationObj currently holds, and SetBlank clears both labels and resets the colour to white.
''' The Export and Print buttons do no work here; they only raise Interaction with a command string
''' for the owner to act on.
''' </summary>
Public Class LinkTopForm


#Region "Events"
    ''' <summary>
    ''' Raised with "EXPORT" or "PRINT" by the two button handlers below, so a subscriber must match
    ''' those exact strings.
    ''' </summary>
    Event Interaction(ByVal interactionName As String)
#End Region

#Region "Constructor"

    ''' <summary>
    ''' Initializes a new instance of the <see cref="LinkTopForm"/> class.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ExportTxt.ToolTip = "Export info in a .txt file"
        Print.ToolTip = "Print info"
    End Sub

#End Region

#Region "Public Procedures"

    ''' <summary>
    ''' Updates the information.
    ''' </summary>
    ''' <param name="SimulationObj">The simulation object.</param>
    Public Sub UpdateInfo(ByRef SimulationObj As SimulationCls)


        ' A SimulationStep below 1 shows the relative time with four decimals, for example
        ' "12.3456 s"; otherwise whole seconds are shown. The step number is right-aligned in 10
        ' characters, so iStep 42 becomes eight spaces followed by "42".
        If SimulationObj.SimulationStep < 1 Then
            InfoLabel.Text = "Step: " & SimulationObj.iStep.ToString("########0").PadLeft(10) & _
                             "     Relative Time: " & SimulationObj.RelativeTime.ToString("########0.0000 s")
        Else
            InfoLabel.Text = "Step: " & SimulationObj.iStep.ToString("########0").PadLeft(10) & _
                             "     Relative Time: " & SimulationObj.RelativeTime.ToString("########0 s")
        End If

        ' The four branches cover every combination of the event and excess flags, so exactly one
        ' of them runs. An active event always gives a red shade, with Maroon instead of DarkRed
        ' when excess is also set.
        If SimulationObj.SystemObj.InterferenceEventFlag And Not SimulationObj.SystemObj.InterferenceExcessFlag Then
            LCStatus.Text = "INTERFERENCE ON GOING"
            LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkRed

        ElseIf SimulationObj.SystemObj.InterferenceEventFlag And SimulationObj.SystemObj.InterferenceExcessFlag Then
            LCStatus.Text = "INTERFERENCE EXCESS ON GOING"
            LayoutControlGroup1.AppearanceGroup.BackColor = Color.Maroon
        ElseIf Not SimulationObj.SystemObj.InterferenceEventFlag And Not SimulationObj.SystemObj.InterferenceExcessFlag Then
            ' On a link that is not one-way, visibility is checked first and transmission second.
            ' A one-way link always gets LightGreen, and only the message depends on RS2017Mode.
            If Not SimulationObj.SystemObj.VTVRLink.isOneWay Then
                If SimulationObj.SystemObj.VTVRLink.LinkVisibility Then
                    If Not SimulationObj.SystemObj.VTVRLink.LinkTransmission Then
                        LCStatus.Text = "VICTIM TX is VISIBLE by VICTIM RX  - NO TRANSMISSION"
                        LayoutControlGroup1.AppearanceGroup.BackColor = Color.LightGreen
                    ElseIf SimulationObj.SystemObj.VTVRLink.LinkTransmission Then
                        LCStatus.Text = "VICTIM TX is TRANSMITTING to VICTIM RX - NO INTERFERENCE"
                        LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkGreen
                    End If
                ElseIf Not SimulationObj.SystemObj.VTVRLink.LinkVisibility Then
                    LCStatus.Text = "VICTIM TX is NOT VISIBLE by VICTIM RX"
                    LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkGray
                End If
            Else
                ' These two tests are complementary, so exactly one of the two messages is
                ' written.
                If SimulationObj.SystemObj.VTVRLink.Receiver.RS2017Mode Then
                    LCStatus.Text = "NO INTERFERENCE"
                End If
                If Not SimulationObj.SystemObj.VTVRLink.Receiver.RS2017Mode Then
                    LCStatus.Text = "INTERFERER IS NOT VISIBLE BY THE VICTIM"
                End If
                LayoutControlGroup1.AppearanceGroup.BackColor = Color.LightGreen
            End If

        ElseIf Not SimulationObj.SystemObj.InterferenceEventFlag And SimulationObj.SystemObj.InterferenceExcessFlag Then
            ' With exactly one interferer, the margins come from ITVRLink(0); otherwise they come
            ' from AggregatedMetrics. A negative margin marks a criterion as not met. For example,
            ' MarginCoverNI -3 with MarginEboverNoIo 2 selects the Ca/(N+I) message. If neither
            ' margin is negative, or either margin is exactly zero, no branch matches, and the
            ' label and colour keep their previous values.
            If SimulationObj.SystemObj.NumberofInterferer = 1 Then
                If SimulationObj.SystemObj.ITVRLink(0).MarginCoverNI < 0 And _
                    SimulationObj.SystemObj.ITVRLink(0).MarginEboverNoIo > 0 Then
                    LCStatus.Text = "Ca/(N+I) CRITERION NOT MET - IT NOT VISIBLE"
                    LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkRed
                ElseIf SimulationObj.SystemObj.ITVRLink(0).MarginEboverNoIo < 0 And _
                       SimulationObj.SystemObj.ITVRLink(0).MarginCoverNI > 0 Then
                    LCStatus.Text = "Es/(No+Io) CRITERION NOT MET - IT NOT VISIBLE"
                    LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkRed
                ElseIf SimulationObj.SystemObj.ITVRLink(0).MarginEboverNoIo < 0 And _
                       SimulationObj.SystemObj.ITVRLink(0).MarginCoverNI < 0 Then
                    LCStatus.Text = "Ca/(N+I) and Es/(No+Io) CRITERIONS NOT MET"
                    LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkRed
                End If
            Else
                ' This uses the same margin tests as the single-interferer case above, applied to
                ' the aggregated figures.
                If SimulationObj.SystemObj.AggregatedMetrics.MarginCoverNI < 0 And _
                    SimulationObj.SystemObj.AggregatedMetrics.MarginEboverNoIo > 0 Then
                    LCStatus.Text = "Ca/(N+I) CRITERION NOT MET - IT NOT VISIBLE"
                    LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkRed
                ElseIf SimulationObj.SystemObj.AggregatedMetrics.MarginEboverNoIo < 0 And _
                       SimulationObj.SystemObj.AggregatedMetrics.MarginCoverNI > 0 Then
                    LCStatus.Text = "Es/(No+Io) CRITERION NOT MET - IT NOT VISIBLE"
                    LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkRed
                ElseIf SimulationObj.SystemObj.AggregatedMetrics.MarginEboverNoIo < 0 And _
                       SimulationObj.SystemObj.AggregatedMetrics.MarginCoverNI < 0 Then
                    LCStatus.Text = "Ca/(N+I) and Es/(No+Io) CRITERIONS NOT MET"
                    LayoutControlGroup1.AppearanceGroup.BackColor = Color.DarkRed
                End If
            End If
         
        End If

    End Sub

    ''' <summary>
    ''' Sets the information labels to blank.
    ''' </summary>
    Public Sub SetBlank()
        LCStatus.Text = " "
        InfoLabel.Text = " "
        ' White is also the colour shown before the first UpdateInfo call that sets a status.
        LayoutControlGroup1.AppearanceGroup.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Initializes the Link Information form.
    ''' </summary>
    ''' <param name="SimulationObj">Simulation object.</param>
    Public Sub Initialize(ByRef SimulationObj As SimulationCls)

        Dim tmpLinkItem As String
        Dim iITLink As Integer

        ' Each entry is numbered from 1 and followed by the transmitter's PlayerID, so index 0
        ' with PlayerID "A" gives "1.  A". Entries are appended to whatever the combo list already
        ' holds.
        For iITLink = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
            tmpLinkItem = iITLink + 1 & ".  " & SimulationObj.SystemObj.ITVRLink.Item(iITLink).Transmitter.PlayerID
            ChooseInterferer.Properties.Items.AddRange(New Object() {tmpLinkItem})

        Next iITLink
        ChooseInterferer.SelectedIndex = 0
        ' With one link or none there is nothing to choose, so the combo's layout item is hidden
        ' and LCIStatus is widened to 628.
        If SimulationObj.SystemObj.ITVRLink.Count <= 1 Then
            LCICombo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCIStatus.Width = 628
        End If
        LCStatus.BackColor = Color.Transparent
    End Sub
#End Region

#Region "GUI Procedures"
    ''' <summary>
    ''' Handles the Click event of the ExportTxt control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub ExportTxt_Click(sender As Object, e As EventArgs) Handles ExportTxt.Click
        ' The export action itself is left to whatever handles Interaction.
        RaiseEvent Interaction("EXPORT")
    End Sub

    ''' <summary>
    ''' Handles the Click event of the Print control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print.Click
        ' As with export, printing is carried out by the Interaction subscriber.
        RaiseEvent Interaction("PRINT")
    End Sub
#End Region
End Class
