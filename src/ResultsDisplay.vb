' Hosts the results dashboard of a running simulation: it embeds child forms into panels, pushes
' per-step updates to them, and turns user actions into calls on the shared simulation object.
' InitAll must run first, since it stores the simulation, picks the link text form the link setup
' needs, creates the chart windows and wires their close, open and interaction events back to the
' handlers here. UpdateResultsDashboard then runs on each step and on interferer changes, swapping
' in a message screen in fast mode and otherwise refreshing text, ribbons and the charts whose
' Show boxes are checked. ChartUpdatingFlag, set by OpenForm and recomputed by CloseForm, gates
' that chart refresh, and DisposeObjects releases everything at the end.
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Container

Public Class ResultsDisplay

    Public InteractionObj As New InteractionForm
    Dim ProgressObj As New ProgressForm
    Public ShowObj As New ShowForm
    Dim LinkDisplayObj As LinkDisplayForm
    Dim LinkDisplayOneParObj As LinkDisplayOneParForm
    Dim MultipleStationsDisplayObj As MultipleStationsLinkDisplayForm
    Dim FastModeObj As New FastModeForm
    Public LinkTopObj As New LinkTopForm
    ''' <summary>
    ''' True while the fast-mode message screen is in the panels, and at start, so that the first
    ''' normal update embeds the real forms.
    ''' </summary>
    Dim isBlank As Boolean = True

    Dim SimulationObj As SimulationCls

    Public AntennaDisplayObj As AntennaPatternDisplay
    Public MapDisplayObj As MapDisplay
    Public SpectrumDisplayObj As SpectrumDisplay
    Public SphericalDisplayObj As SphericalDisplay
    Public SubtrackObj As SubtrackDisplay
    ''' <summary>
    ''' Set when any interferer link is a multiple link; it decides whether the multiple-stations
    ''' option is offered.
    ''' </summary>
    Dim MultipleInterferer As Boolean = False
    Dim MultipleIndex As Integer = 0

    ''' <summary>
    ''' Chart windows are refreshed on each update only while this is True.
    ''' </summary>
    Public ChartUpdatingFlag As Boolean = False

    'events
    Public Event StopSimulation(action As String)

    Public LinkDisplayRTF As New RTFManager

#Region "Initialize & update"
    ''' <summary>
    ''' Builds the dashboard for one simulation; the later update and handler methods read the
    ''' objects created here.
    ''' </summary>
    Public Sub InitAll(ByRef _SimulationObj As SimulationCls)
        SimulationObj = _SimulationObj

        FillPanel(PCProgress, ProgressObj)
        FillPanel(PCInteraction, InteractionObj)
        FillPanel(PCShow, ShowObj)
        FillPanel(PCTop, LinkTopObj)
        ' Two-way links whose receiver flag is off get the full link display, and all others get
        ' the one-parameter form; UpdateResultsDashboard tests the same condition so that it only
        ' uses the form created here.
        If (SimulationObj.SystemObj.VTVRLink.isOneWay = False) And (SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False) Then
            LinkDisplayObj = New LinkDisplayForm
            LinkDisplayObj.Initialize(SimulationObj.SystemObj, SimulationObj.SimulationResults)
            FillPanel(PCText, LinkDisplayObj)
        Else
            LinkDisplayOneParObj = New LinkDisplayOneParForm
            LinkDisplayOneParObj.Initialize(SimulationObj.SystemObj, SimulationObj.SimulationResults)
            FillPanel(PCText, LinkDisplayOneParObj)
        End If

        ProgressObj.InitInfo(SimulationObj)
        LinkTopObj.Initialize(SimulationObj)

        'antenna display
        AntennaDisplayObj = New AntennaPatternDisplay
        MapDisplayObj = New MapDisplay
        SpectrumDisplayObj = New SpectrumDisplay
        SphericalDisplayObj = New SphericalDisplay
        SubtrackObj = New SubtrackDisplay

        AntennaDisplayObj.InitAntennaPattern(SimulationObj)
        MapDisplayObj.initDisplay(SimulationObj)
        SpectrumDisplayObj.InitChart(SimulationObj)
        SphericalDisplayObj.InitChart(SimulationObj)
        SubtrackObj.InitChart(SimulationObj)

        ' Each multiple link found creates a new stations form and replaces the earlier reference,
        ' so MultipleIndex ends up holding the last such index.
        For i = 0 To SimulationObj.SystemObj.ITVRLink.Count - 1
            If SimulationObj.SystemObj.ITVRLink(i).isMultipleLink = True Then
                MultipleInterferer = True
                MultipleIndex = i
                MultipleStationsDisplayObj = New MultipleStationsLinkDisplayForm
                MultipleStationsDisplayObj.initForm(SimulationObj.SystemObj)
                AddHandler MultipleStationsDisplayObj.closeEvent, AddressOf CloseButtonHandler
                ShowObj.LCIMultipleStations.Visibility = LayoutVisibility.Always
                ShowObj.LayoutControl1.BestFit()
            End If
        Next
        ' With no multiple link the stations option is hidden, so its checkbox is not offered and
        ' the stations form, which was never created, is not reached.
        If MultipleInterferer = False Then
            ShowObj.LCIMultipleStations.Visibility = LayoutVisibility.Never
            ShowObj.LayoutControl1.BestFit()
        End If

        'Events
        AddHandler ShowObj.CloseEvent, AddressOf CloseForm
        AddHandler ShowObj.OpenEvent, AddressOf OpenForm

        AddHandler AntennaDisplayObj.CloseEvent, AddressOf CloseButtonHandler
        AddHandler SpectrumDisplayObj.CloseEvent, AddressOf CloseButtonHandler
        AddHandler MapDisplayObj.CloseEvent, AddressOf CloseButtonHandler
        AddHandler SphericalDisplayObj.CloseEvent, AddressOf CloseButtonHandler
        AddHandler SubtrackObj.CloseEvent, AddressOf CloseButtonHandler

        AddHandler InteractionObj.ProceedToEvent, AddressOf HandlerProceedTo
        AddHandler InteractionObj.Interaction, AddressOf HandlerInteraction
        AddHandler MapDisplayObj.Interaction, AddressOf HandlerInteraction
        AddHandler SphericalDisplayObj.Interaction, AddressOf HandlerInteraction
        AddHandler SubtrackObj.Interaction, AddressOf HandlerInteraction
        AddHandler LinkTopObj.Interaction, AddressOf HandlerInteraction

    End Sub

    ''' <summary>
    ''' Embeds a form in a panel after removing whatever the panel held, which is how the blank
    ''' screen and the real forms replace each other.
    ''' </summary>
    Private Sub FillPanel(ByVal PC As PanelControl, ByVal frm As Form)

        PC.Controls.Clear()
        ' Initialize form
        frm.TopLevel = False
        frm.Visible = True
        ' The size is copied once, so the form does not follow later panel resizes.
        frm.Size = PC.Size
        ' Add it to the panel cotnrol
        PC.Controls.Add(frm)

    End Sub

    ''' <summary>
    ''' Refreshes the dashboard for the current simulation step and the interferer chosen in the top
    ''' ribbon.
    ''' </summary>
    Public Sub UpdateResultsDashboard()
        Dim Index As Integer = LinkTopObj.ChooseInterferer.SelectedIndex
        ' The division is floating point and the result is rounded on conversion to Integer; for
        ' example, step 3 of 8 gives 37.5, which becomes 38.
        Dim progress As Integer = SimulationObj.iStep / SimulationObj.NumberOfStep * 100
        ProgressObj.UpdateProgress(progress)

        If SimulationObj.FastMode = True Then
            ' The message screen is set up only once per fast-mode period, on the first update
            ' after normal display.
            If isBlank = False Then
                SetBlankScreen("PROCESSING... PLEASE WAIT")
                isBlank = True
            End If
        Else

            'simulation panel
            If (SimulationObj.SystemObj.VTVRLink.isOneWay = False) And (SimulationObj.SystemObj.VTVRLink.Receiver.IFICflag = False) Then
                ' After a blank period the panels hold the message form or nothing, so the real
                ' forms are embedded again before they are updated.
                If isBlank = True Then FillPanel(PCText, LinkDisplayObj)
                LinkDisplayObj.UpdateAll(Index)
            Else
                If isBlank = True Then FillPanel(PCText, LinkDisplayOneParObj)
                LinkDisplayOneParObj.UpdateAll(Index)
            End If

            'update multiple stations
            If ShowObj.ShowMultipleStations.Checked = True Then
                MultipleStationsDisplayObj.UpdateDisplay(Index)
            End If

            'top ribbon
            If isBlank = True Then FillPanel(PCTop, LinkTopObj)
            'show ribbon
            If isBlank = True Then FillPanel(PCShow, ShowObj)

            LinkTopObj.UpdateInfo(SimulationObj)
            If ChartUpdatingFlag = True Then
                If ShowObj.ShowAntennaChart.Checked = True Then AntennaDisplayObj.UpdateCrossAngle()
                If ShowObj.ShowMapChart.Checked = True Then MapDisplayObj.UpdateMapDisplay()
                If ShowObj.ShowSpectrumChart.Checked = True Then SpectrumDisplayObj.UpdateSpectrumChart()
                If ShowObj.ShowSphericalChart.Checked = True Then SphericalDisplayObj.UpdatePlayersPosition()
                If ShowObj.ShowSubtrackChart.Checked = True Then SubtrackObj.UpdatePlayersPosition()
            End If

            ' Later updates skip re-embedding until fast mode blanks the screen again.
            isBlank = False
        End If


    End Sub

    ''' <summary>
    ''' Field initializers run in declaration order, and LinkTopObj is declared above, so this
    ''' refers to the ribbon's existing combo box and lets interferer changes redraw the dashboard
    ''' at once.
    ''' </summary>
    Public WithEvents ChooseInterferer As ComboBoxEdit = LinkTopObj.ChooseInterferer
    Private Sub ChangeInterferer(sender As Object, e As EventArgs) Handles ChooseInterferer.SelectedIndexChanged
        UpdateResultsDashboard()
    End Sub

    ''' <summary>
    ''' Shows only a message in the text panel and empties both ribbon panels; this sets up the
    ''' condition that UpdateResultsDashboard later tests through isBlank.
    ''' </summary>
    Public Sub SetBlankScreen(ByVal str As String)
        FastModeObj.LABEL.Text = str
        FillPanel(PCText, FastModeObj)
        PCShow.Controls.Clear()
        PCTop.Controls.Clear()
    End Sub
#End Region

#Region "Handlers"


    ''' <summary>
    ''' Called when a chart window reports its own close; it clears the matching Show checkbox so
    ''' the ribbon matches the window state, and unknown names do nothing.
    ''' </summary>
    Public Sub CloseButtonHandler(ByVal windowName As String)
        Select Case windowName
            Case "SPECTRUM"
                ShowObj.ShowSpectrumChart.Checked = False
            Case "ANTENNA"
                ShowObj.ShowAntennaChart.Checked = False
            Case "SPHERICAL"
                ShowObj.ShowSphericalChart.Checked = False
            Case "MAP"
                ShowObj.ShowMapChart.Checked = False
            Case "SUBTRACK"
                ShowObj.ShowSubtrackChart.Checked = False
            Case "MULTIPLE"
                ShowObj.ShowMultipleStations.Checked = False
        End Select
    End Sub


    ''' <summary>
    ''' Hides windows without disposing them, so OpenForm can show them again.
    ''' </summary>
    Public Sub CloseForm(ByVal windowName As String)
        Select Case windowName
            Case "SPECTRUM"
                SpectrumDisplayObj.Hide()
            Case "ANTENNA"
                AntennaDisplayObj.Hide()
            Case "SPHERICAL"
                SphericalDisplayObj.Hide()
            Case "SUBTRACK"
                SubtrackObj.Hide()
            Case "MAP"
                MapDisplayObj.Hide()
            Case "MULTIPLE"
                MultipleStationsDisplayObj.Hide()
            Case "ALL"
                ShowObj.CloseALLForms()

        End Select

        ' Chart updates keep running after a close while any chart window is still shown.
        ChartUpdatingFlag = False
        ' The multiple-stations box is left out of this test because its refresh is not gated by
        ' the flag.
        If (ShowObj.ShowAntennaChart.Checked Or ShowObj.ShowMapChart.Checked Or ShowObj.ShowSpectrumChart.Checked Or ShowObj.ShowSphericalChart.Checked Or ShowObj.ShowSubtrackChart.Checked) Then
            ChartUpdatingFlag = True
        End If

    End Sub

    ''' <summary>
    ''' In single-step mode the simulation is not advancing by itself, so a window that has just
    ''' opened is drawn at once with the current step's data.
    ''' </summary>
    Private Sub OpenForm(ByVal windowName As String)
        Select Case windowName
            Case "SPECTRUM"
                SpectrumDisplayObj.Show()
                If SimulationObj.SingleStep Then SpectrumDisplayObj.UpdateSpectrumChart()
            Case "ANTENNA"
                AntennaDisplayObj.Show()
                If SimulationObj.SingleStep Then AntennaDisplayObj.UpdateCrossAngle()
            Case "SPHERICAL"
                SphericalDisplayObj.Show()
                If SimulationObj.SingleStep Then SphericalDisplayObj.UpdatePlayersPosition()
            Case "SUBTRACK"
                SubtrackObj.Show()
                If SimulationObj.SingleStep Then SubtrackObj.UpdatePlayersPosition()
            Case "MAP"
                MapDisplayObj.Show()
                If SimulationObj.SingleStep Then MapDisplayObj.UpdateMapDisplay()
            Case "MULTIPLE"
                MultipleStationsDisplayObj.Show()
                If SimulationObj.SingleStep Then MultipleStationsDisplayObj.UpdateDisplay(LinkTopObj.ChooseInterferer.SelectedIndex)
        End Select

        ' Set for every name, so the chart refresh runs on the next update.
        ChartUpdatingFlag = True
    End Sub



    ''' <summary>
    ''' Records which condition the simulation should stop at, then runs fast until it is reached;
    ''' unknown names set no condition but still change the mode.
    ''' </summary>
    Private Sub HandlerProceedTo(ByVal EventName As String)
        Select Case EventName
            Case "VISIBILITY"
                SimulationObj.VictimVisibilityEvent = True
            Case "INTERFERENCE"
                SimulationObj.InterferenceEvent = True
            Case "LINK"
                SimulationObj.VictimLinkEvent = True
            Case "EXCESS"
                SimulationObj.InterferenceExcess = True
        End Select


        If Not SimulationObj.SimulationCompleteFlag Then
            ' A single-step run is paused, so it must be restarted after the mode change; a
            ' continuous run only needs the mode switch, and a run already in fast mode is left as
            ' it is.
            If SimulationObj.SingleStep Then
                SimulationObj.ActivateOperationalMode("FAST")
                SimulationObj.GoSimulation()

            Else
                If SimulationObj.SingleStep = False And SimulationObj.FastMode = False Then
                    SimulationObj.ActivateOperationalMode("FAST")
                End If
            End If
        End If

    End Sub

    Private Sub HandlerInteraction(ByVal interactionName As String)

        ' Once the simulation is complete, every interaction is ignored.
        If Not SimulationObj.SimulationCompleteFlag Then
            Select Case interactionName
                Case "NEXT"
                    SimulationObj.OneStepSimulation()

                Case "SINGLE STEP"
                    SimulationObj.ActivateOperationalMode("SINGLE")

                Case "CONTINUOS"
                    SimulationObj.ActivateOperationalMode("CONTINUOS")
                    SimulationObj.GoSimulation()

                Case "FAST"
                    ' Chart windows are hidden before fast mode, matching the blank screen that
                    ' the update method then shows.
                    CloseForm("ALL")
                    If SimulationObj.SingleStep Then
                        SimulationObj.ActivateOperationalMode("FAST")
                        SimulationObj.GoSimulation()
                    Else
                        SimulationObj.ActivateOperationalMode("FAST")
                    End If

                Case "STOP"
                    CloseForm("ALL")
                    SimulationObj.RaiseStopEvent()

                Case "EXPORT"
                    If SimulationObj.SingleStep Then
                        ' The file name is built from the output folder, the setup name and the
                        ' step, with no extension added; for step 12 it ends in "_Info_12".
                        Dim pathinfo As String = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_Info_" + SimulationObj.iStep.ToString
                        ' Whichever link display form InitAll created writes the document into the
                        ' shared RTF manager.
                        If LinkDisplayObj IsNot Nothing Then
                            LinkDisplayObj.CreateDoc(LinkDisplayRTF)

                            LinkDisplayRTF.RichEditControl1.SaveDocument(pathinfo, DevExpress.XtraRichEdit.DocumentFormat.Rtf)

                        Else
                            LinkDisplayOneParObj.CreateDoc(LinkDisplayRTF)
                            LinkDisplayRTF.RichEditControl1.SaveDocument(pathinfo, DevExpress.XtraRichEdit.DocumentFormat.Rtf)
                        End If
                        Dim MsgPopUpObj As New MsgPopUp_ExportFile
                        MsgPopUpObj.addFile(pathinfo)
                        MsgPopUpObj.ShowDialog()
                        ' The popup is disposed here only when it closes with OK.
                        If MsgPopUpObj.DialogResult = DialogResult.OK Then MsgPopUpObj.Dispose()
                    End If

                Case "PRINT"
                    If SimulationObj.SingleStep Then
                        If LinkDisplayObj IsNot Nothing Then
                            LinkDisplayObj.CreateDoc(LinkDisplayRTF)
                            LinkDisplayRTF.RichEditControl1.ShowPrintDialog()
                        Else
                            LinkDisplayOneParObj.CreateDoc(LinkDisplayRTF)
                            LinkDisplayRTF.RichEditControl1.ShowPrintDialog()
                        End If
                    End If

            End Select
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Disposes the embedded forms and chart windows, then drops the references; link and stations
    ''' forms are checked first because only some of them were created.
    ''' </summary>
    Public Sub DisposeObjects()
        InteractionObj.Dispose()
        ProgressObj.Dispose()
        ShowObj.Dispose()
        If LinkDisplayOneParObj IsNot Nothing Then LinkDisplayOneParObj.Dispose()
        If LinkDisplayObj IsNot Nothing Then LinkDisplayObj.Dispose()
        If MultipleStationsDisplayObj IsNot Nothing Then MultipleStationsDisplayObj.Dispose()
        FastModeObj.Dispose()
        LinkTopObj.Dispose()
        AntennaDisplayObj.Dispose()
        MapDisplayObj.Dispose()
        SpectrumDisplayObj.Dispose()
        SphericalDisplayObj.Dispose()
        SubtrackObj.Dispose()

        InteractionObj = Nothing
        ProgressObj = Nothing
        ShowObj = Nothing
        If LinkDisplayOneParObj IsNot Nothing Then LinkDisplayOneParObj = Nothing
        If LinkDisplayObj IsNot Nothing Then LinkDisplayObj = Nothing
        FastModeObj = Nothing
        LinkTopObj = Nothing
        AntennaDisplayObj = Nothing
        MapDisplayObj = Nothing
        SpectrumDisplayObj = Nothing
        SphericalDisplayObj = Nothing
        SubtrackObj = Nothing

    End Sub

End Class
