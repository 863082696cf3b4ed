' Hosts several post-simulation result views inside one panel and uses a group of toggle buttons
' to choose which view is shown. InitAll must run first: it stores the simulation, creates and
' initialises the child forms, and hides the layout items of the optional views (FDP, 363,
' spherical, subtrack) whose flags are off. The checked-change handler swaps the panel content,
' unchecks the other buttons so that at most one stays on, and falls back to the statistics view
' when none is on. EraseObject disposes the child forms that were created and then this form; the
' remaining buttons open the summary file, the output folder or a print dialog, or raise
' Interaction to the owner.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

Public Class SummaryDisplay
    ''' <summary>
    ''' Assigned by InitAll; every handler below reads it, so it must be set before any button is
    ''' used.
    ''' </summary>
    Public SimulationObj As SimulationCls
    Dim StatisticObj As SummaryStatisticSub
    Dim ExcessObj As ExcessInterferenceDisplay
    Dim LinkChartObj As LinkStatisticsDisplay
    Dim InterferenceChartObj As InterferanceStatsDisplay
    Dim SphericalChartObj As SphericalDisplayPost
    Dim SubtrackChartObj As SubtrackDisplayPost

    Dim FDPChart As FDPDisplay
    Dim REC363Display As Statistics363Display
    ''' <summary>
    ''' Raised with the text "END" by the end button; the owner decides what that action does.
    ''' </summary>
    Public Event Interaction(ByVal action As String)

    ''' <summary>
    ''' The four core views are always created here. The optional views are created only when their
    ''' flag is set, and otherwise stay Nothing. Their layout items are hidden in that case, so
    ''' their buttons cannot be reached and FillPanel is never handed Nothing.
    ''' </summary>
    Public Sub InitAll(ByRef SimulationObj_ As SimulationCls)
        'Assign print button Tooltip
        Print1.ToolTip = PrintChartTooltip

        SimulationObj = SimulationObj_

        StatisticObj = New SummaryStatisticSub

        ExcessObj = New ExcessInterferenceDisplay

        LinkChartObj = New LinkStatisticsDisplay
        InterferenceChartObj = New InterferanceStatsDisplay
        SetupName.Text = SimulationObj.SetupName


        'Initialize Display
        FillPanel(Panel, StatisticObj)
        StatisticsButton.Checked = True
        'Initialize Forms
        StatisticObj.InitSummary(SimulationObj)
        ExcessObj.InitChart(SimulationObj)
        LinkChartObj.InitAll(SimulationObj)
        InterferenceChartObj.InitAll(SimulationObj)

        ' FDPChart exists only when the receiver's FSSFDP flag is set, which EraseObject relies on
        ' through its Nothing check.
        If SimulationObj.SystemObj.VTVRLink.Receiver.FSSFDP Then
            FDPChart = New FDPDisplay
            FDPChart.InitChart(SimulationObj)
            LCIFDP.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LCIFDP.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        If (SimulationObj.SystemObj.Mode363) Then
            REC363Display = New Statistics363Display
            REC363Display.InitChart(SimulationObj)
            LCI363.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LCI363.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        If SimulationObj.PostProcessingMap Then
            LCISpherical.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LCISubtrack.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            SphericalChartObj = New SphericalDisplayPost
            SphericalChartObj.InitChart(SimulationObj)
            SubtrackChartObj = New SubtrackDisplayPost
            SubtrackChartObj.InitChart(SimulationObj)
        Else
            LCISpherical.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCISubtrack.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

    End Sub

    ''' <summary>
    ''' Controls.Clear removes the previously hosted form without disposing it, so each view keeps
    ''' its state and can be shown again later. TopLevel must be False before a Form can be added as
    ''' a child control, because WinForms rejects adding a top-level control. The size is copied
    ''' once from the panel and is not updated if the panel is resized later.
    ''' </summary>
    Private Sub FillPanel(ByVal PC As PanelControl, ByVal frm As Form)
        PC.Controls.Clear()
        frm.TopLevel = False
        frm.Visible = True
        frm.Size = PC.Size
        PC.Controls.Add(frm)

    End Sub

    ''' <summary>
    ''' Each of the eight buttons, when turned on, shows its view and unchecks the other seven. Each
    ''' uncheck re-enters this handler, but that nested call does nothing because its button is off
    ''' and one button is still on. For example, if the excess view is shown and the user clicks its
    ''' button off, every button is off, so the final block sets StatisticsButton on, and the nested
    ''' call shows the statistics view.
    ''' </summary>
    Private Sub CHARTS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        StatisticsButton.CheckedChanged,
        ExcessButton.CheckedChanged,
        LinkParsButton.CheckedChanged,
        InterferenceChart.CheckedChanged,
        FDPButton.CheckedChanged,
        Display363.CheckedChanged,
        DisplaySpherical.CheckedChanged,
        Display2dMap.CheckedChanged

        ' Cases are matched on the control's Name string. A button renamed in the designer without
        ' changing its string here no longer switches views.
        Select Case (CType(sender, CheckButton).Name)
            Case "InterferenceChart"
                If (InterferenceChart.Checked) Then
                    FillPanel(Panel, InterferenceChartObj)
                    StatisticsButton.Checked = False
                    ExcessButton.Checked = False
                    LinkParsButton.Checked = False
                    FDPButton.Checked = False
                    Display363.Checked = False
                    Display2dMap.Checked = False
                    DisplaySpherical.Checked = False
                End If
            Case "StatisticsButton"
                If (StatisticsButton.Checked) Then
                    FillPanel(Panel, StatisticObj)
                    InterferenceChart.Checked = False
                    ExcessButton.Checked = False
                    LinkParsButton.Checked = False
                    FDPButton.Checked = False
                    Display363.Checked = False
                    Display2dMap.Checked = False
                    DisplaySpherical.Checked = False
                End If
            Case "ExcessButton"
                If (ExcessButton.Checked) Then
                    FillPanel(Panel, ExcessObj)
                    InterferenceChart.Checked = False
                    StatisticsButton.Checked = False
                    LinkParsButton.Checked = False
                    FDPButton.Checked = False
                    Display363.Checked = False
                    Display2dMap.Checked = False
                    DisplaySpherical.Checked = False
                End If
            Case "LinkParsButton"
                If (LinkParsButton.Checked) Then
                    FillPanel(Panel, LinkChartObj)
                    InterferenceChart.Checked = False
                    StatisticsButton.Checked = False
                    ExcessButton.Checked = False
                    FDPButton.Checked = False
                    Display363.Checked = False
                    Display2dMap.Checked = False
                    DisplaySpherical.Checked = False
                End If
            Case "FDPButton"
                If (FDPButton.Checked) Then
                    FillPanel(Panel, FDPChart)
                    InterferenceChart.Checked = False
                    StatisticsButton.Checked = False
                    ExcessButton.Checked = False
                    LinkParsButton.Checked = False
                    Display363.Checked = False
                    Display2dMap.Checked = False
                    DisplaySpherical.Checked = False
                End If
            Case "Display363"
                If (Display363.Checked) Then
                    FillPanel(Panel, REC363Display)
                    InterferenceChart.Checked = False
                    StatisticsButton.Checked = False
                    ExcessButton.Checked = False
                    LinkParsButton.Checked = False
                    FDPButton.Checked = False
                    Display2dMap.Checked = False
                    DisplaySpherical.Checked = False
                End If
            Case "DisplaySpherical"
                If (DisplaySpherical.Checked) Then
                    FillPanel(Panel, SphericalChartObj)
                    InterferenceChart.Checked = False
                    StatisticsButton.Checked = False
                    ExcessButton.Checked = False
                    LinkParsButton.Checked = False
                    FDPButton.Checked = False
                    Display363.Checked = False
                    Display2dMap.Checked = False
                End If
            Case "Display2dMap"
                If (Display2dMap.Checked) Then
                    FillPanel(Panel, SubtrackChartObj)
                    InterferenceChart.Checked = False
                    StatisticsButton.Checked = False
                    ExcessButton.Checked = False
                    LinkParsButton.Checked = False
                    FDPButton.Checked = False
                    Display363.Checked = False
                    DisplaySpherical.Checked = False
                End If
        End Select


        ' Reached after every change. It only fires when the last checked button was turned off,
        ' which also means the statistics button cannot be left unchecked on its own.
        If (Not Display363.Checked And
            Not FDPButton.Checked And
            Not LinkParsButton.Checked And
            Not ExcessButton.Checked And
            Not StatisticsButton.Checked And
            Not InterferenceChart.Checked And
            Not Display2dMap.Checked And
            Not DisplaySpherical.Checked) Then
            StatisticsButton.Checked = True
        End If


    End Sub

    Private Sub ENDbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ENDbutton.Click

        RaiseEvent Interaction("END")

    End Sub

    ''' <summary>
    ''' The path is built as OutputFolderPath plus a backslash, SetupName and ".SIM". Process.Start
    ''' on a document path opens it in the shell's associated application. A missing file gives a
    ''' warning popup, and any exception from the start, such as no associated program, gives a
    ''' popup with its message.
    ''' </summary>
    Private Sub SIMfileButton_Click(sender As Object, e As EventArgs) Handles SIMfileButton.Click
        Try
            If System.IO.File.Exists(SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + ".SIM") Then
                System.Diagnostics.Process.Start(SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + ".SIM")

            Else
                Dim Msgbx = New MsgPopUp("WARNING!" + ControlChars.CrLf + "Summary file not found")
                Msgbx.ShowDialog()
                Msgbx.Dispose()
            End If

        Catch ex As Exception
            Dim ErrMsgbx = New MsgPopUp("WARNING!" + ControlChars.CrLf + "Summary file could not be opened" + ControlChars.CrLf + ex.Message)
            ErrMsgbx.ShowDialog()
            ErrMsgbx.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Each view is checked for Nothing because the optional ones exist only when their flags were
    ''' set in InitAll. The core ones are also Nothing if InitAll never ran.
    ''' </summary>
    Public Sub EraseObject()
        If Not IsNothing(StatisticObj) Then
            StatisticObj.Dispose()
        End If
        If Not IsNothing(ExcessObj) Then
            ExcessObj.Dispose()
        End If
        If Not IsNothing(InterferenceChartObj) Then
            InterferenceChartObj.Dispose()
        End If
        If Not IsNothing(LinkChartObj) Then
            LinkChartObj.Dispose()
        End If
        If Not IsNothing(REC363Display) Then
            REC363Display.Dispose()
        End If

        If Not IsNothing(FDPChart) Then
            FDPChart.Dispose()
        End If
        If Not IsNothing(SphericalChartObj) Then
            SphericalChartObj.Dispose()
        End If
        If Not IsNothing(SubtrackChartObj) Then
            SubtrackChartObj.Dispose()
        End If
        ' Finalize alone marks the form disposed under Mono but leaves its window on screen.
        Me.Dispose()
        Me.Finalize()

    End Sub

    ''' <summary>
    ''' Printing uses the rich-edit control inside the simulation's SimFileRTF object. When that
    ''' object is Nothing, the click does nothing.
    ''' </summary>
    Private Sub Print1_Click(sender As Object, e As EventArgs) Handles Print1.Click
        If IsNothing(SimulationObj.SimFileRTF) = False Then
            SimulationObj.SimFileRTF.RichEditControl1.ShowPrintDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens Windows Explorer at the simulation's output folder. Any exception is caught and
    ''' ignored, so a failure shows nothing to the user.
    ''' </summary>
    Private Sub SIMfileButton1_Click(sender As Object, e As EventArgs) Handles OutputFolder.Click
        Try
            System.Diagnostics.Process.Start("explorer.exe", SimulationObj.OutputFolderPath)
        Catch ex As Exception

        End Try
    End Sub
End Class
