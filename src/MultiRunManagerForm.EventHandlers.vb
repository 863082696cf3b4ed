' Event handlers for the form that sets up and runs multiple simulations, plus the step that
' exports interference charts from a finished run. The OK button acts as a three-way control
' driven by the shared isRunning and isOnGoing flags: it starts a run, aborts one, or calls
' SetMgM. OutputIo reads simulationObj, which must be set first. It copies marker settings into a
' temporary chart, either from the simulation's Io criterion list or from the custom marker
' controls, exports images, and then disposes of the chart.
Imports DXApplication5.FormatAndConstantModule

Partial Public Class MultiRunManagerForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub ActionCloseEventHandler()
    Public Delegate Sub MultiRunMgmEventObjEventHandler()

    'RAISE EVENT FOR ACTIONS ON THIS FORM 

    Private Sub OutputIo()

        ' A new chart is created on every call and disposed of at the end, so no marker state
        ' carries over between exports.
        InterferenceChartObj = New InterferanceStatsDisplay
        InterferenceChartObj.InitAll(simulationObj)

        If IoModeFromFile.Checked Then

            Dim BWval As Double = simulationObj.SystemObj.ReferenceBW
            Dim X_1, X_2 As Double

            ' The chart's reference bandwidth selector is set from the system's ReferenceBW before
            ' any markers are applied.
            setIoRefBW_combo(BWval, InterferenceChartObj.DisplayReferenceBW)

            ' Each criterion entry holds a label in column 0, an X value in column 1 and a Y value
            ' in column 2. Entry 0 fills marker 1 and entry 1 fills marker 2. Later entries are
            ' parsed but set no marker.
            For i As Integer = 0 To simulationObj.SimulationResults.IoCriterionList.Count - 1

                X_1 = getDBLfromTEXT(simulationObj.SimulationResults.IoCriterionList.Item(i)(1))
                X_2 = getDBLfromTEXT(simulationObj.SimulationResults.IoCriterionList.Item(i)(2))

                If i = 0 Then

                    InterferenceChartObj.MarkerFormObj.MarkerBtn1.Checked = True
                    InterferenceChartObj.MarkerFormObj.X1.Text = X_1.ToString
                    InterferenceChartObj.MarkerFormObj.Y1.Text = X_2.ToString
                    InterferenceChartObj.MarkerFormObj.Label1.Text = simulationObj.SimulationResults.IoCriterionList.Item(i)(0)

                End If

                If i = 1 Then

                    InterferenceChartObj.MarkerFormObj.MarkerBtn2.Checked = True
                    InterferenceChartObj.MarkerFormObj.X2.Text = X_1.ToString
                    InterferenceChartObj.MarkerFormObj.Y2.Text = X_2.ToString
                    InterferenceChartObj.MarkerFormObj.Label2.Text = simulationObj.SimulationResults.IoCriterionList.Item(i)(0)

                End If

            Next

            ' UpdateMarker is called once, after both markers are filled, so the chart picks up
            ' the finished values.
            InterferenceChartObj.MarkerFormObj.UpdateMarker()

            ' In file mode the chart is exported twice, with reference time index 0 and then index
            ' 1, so one call produces two images.
            InterferenceChartObj.BOXReferenceTime.SelectedIndex = 0
            InterferenceChartObj.ExportImageBG()

            InterferenceChartObj.BOXReferenceTime.SelectedIndex = 1
            InterferenceChartObj.ExportImageBG()

            InterferenceChartObj.Dispose()

        Else

            ' A marker whose button is unchecked is not copied, so the chart keeps its own
            ' defaults for that marker.
            If MarkerBtn1.Checked Then

                InterferenceChartObj.MarkerFormObj.MarkerBtn1.Checked = MarkerBtn1.Checked
                InterferenceChartObj.MarkerFormObj.Label1.Text = Label1.Text
                InterferenceChartObj.MarkerFormObj.X1.Text = X1.Text
                InterferenceChartObj.MarkerFormObj.Y1.Text = Y1.Text
                InterferenceChartObj.MarkerFormObj.Color1.Color = Color1.Color
                InterferenceChartObj.MarkerFormObj.Kind1.SelectedIndex = Kind1.SelectedIndex

            End If

            If MarkerButton2.Checked Then

                InterferenceChartObj.MarkerFormObj.MarkerBtn2.Checked = MarkerButton2.Checked
                InterferenceChartObj.MarkerFormObj.Label2.Text = Label2.Text
                InterferenceChartObj.MarkerFormObj.X2.Text = X2.Text
                InterferenceChartObj.MarkerFormObj.Y2.Text = Y2.Text
                InterferenceChartObj.MarkerFormObj.Color2.Color = Color2.Color
                InterferenceChartObj.MarkerFormObj.Kind2.SelectedIndex = Kin2.SelectedIndex

            End If

            ' In custom mode the user's reference time and bandwidth choices are copied by index,
            ' so both combos must list items in the same order as the chart's.
            InterferenceChartObj.BOXReferenceTime.SelectedIndex = CONTACTvsSIMULATION.SelectedIndex
            InterferenceChartObj.DisplayReferenceBW.SelectedIndex = REFERENCEbw.SelectedIndex

            InterferenceChartObj.MarkerFormObj.UpdateMarker()
            InterferenceChartObj.ExportImageBG()

            InterferenceChartObj.Dispose()

        End If

    End Sub

    Private Sub OKBtn_Click(sender As Object, e As EventArgs) Handles OKBtn.Click


        ' If a run is in progress, clearing GoFlag tells the simulation to stop and isAborted
        ' records the abort. If it is ongoing but not running, the form is refreshed with SetMgM.
        ' If nothing is ongoing, a new multi-run starts. Running while not ongoing matches no
        ' branch and does nothing.
        If isRunning And isOnGoing Then

            isRunning = False

            If simulationObj IsNot Nothing Then
                simulationObj.GoFlag = False
            End If

            LabelMulti.Text = "SIMULATIONS ABORTED"

            isAborted = True
            SetOKBtn()
            OKBtn.Text = "OK"

        ElseIf isOnGoing And Not isRunning Then

            SetMgM()

        ElseIf Not isOnGoing Then

            StartMultiRun()

        End If


    End Sub

    Private Sub IoCHART_CheckedChanged(sender As Object, e As EventArgs) Handles IoCHART.CheckedChanged

        ' Toggling the Io chart option refreshes the form through SetMgM.
        SetMgM()

    End Sub

    Private Sub SectrumCHART_CheckedChanged(sender As Object, e As EventArgs) Handles SectrumCHART.CheckedChanged

        ' The spectrum chart option is handled the same way as the Io chart option.
        SetMgM()

    End Sub

    Private Sub CardView1_RowCountChanged(sender As Object, e As EventArgs) Handles CardView1.RowCountChanged

        ' OK is enabled only when at least one card exists, so an empty list cannot start a run.
        If Me.CardView1.RowCount > 0 Then

            Me.OKBtn.Enabled = True

        Else

            Me.OKBtn.Enabled = False

        End If

    End Sub

    Private Sub CancelBtn_Click(sender As Object, e As EventArgs) Handles CancelBtn.Click

        ' Cancel does not close the form itself. It raises ActionClose and leaves closing to
        ' whoever handles that event.
        RaiseEvent ActionClose()

    End Sub

    Private Sub AutoRangeBtn_CheckedChanged(sender As Object, e As EventArgs) Handles AutoRangeBtn.CheckedChanged

        ' With auto range on, the manual centre frequency and bandwidth inputs are disabled and
        ' their caption is greyed.
        If AutoRangeBtn.Checked Then

            LCIFrequency.AppearanceItemCaption.ForeColor = Color.Gainsboro

            CentreFrequency.Enabled = False
            Bandwidth.Enabled = False

        Else

            LCIFrequency.AppearanceItemCaption.ForeColor = Color.Black

            CentreFrequency.Enabled = True
            Bandwidth.Enabled = True

        End If

    End Sub

    Private Sub IoFromFile_CheckedChanged(sender As Object, e As EventArgs) Handles IoModeFromFile.CheckedChanged

        ' In file mode every custom marker control is disabled, because OutputIo then takes its
        ' markers from the simulation's criterion list instead.
        If IoModeFromFile.Checked Then

            LabelIo.Text = "Io CHART MARKERS | FROM SETFILE (.XML)"

            MarkerBtn1.Enabled = False
            MarkerButton2.Enabled = False
            X1.Enabled = False
            X2.Enabled = False
            Y1.Enabled = False
            Y2.Enabled = False
            Label1.Enabled = False
            Label2.Enabled = False
            REFERENCEbw.Enabled = False
            CONTACTvsSIMULATION.Enabled = False
            Color1.Enabled = False
            Color2.Enabled = False
            Kind1.Enabled = False
            Kin2.Enabled = False

        Else

            LabelIo.Text = "INTERFERENCE DENSITY CHART MARKERS| CUSTOM"

            MarkerBtn1.Enabled = True
            MarkerButton2.Enabled = True
            X1.Enabled = True
            X2.Enabled = True
            Y1.Enabled = True
            Y2.Enabled = True
            Label1.Enabled = True
            Label2.Enabled = True
            REFERENCEbw.Enabled = True
            CONTACTvsSIMULATION.Enabled = True
            Color1.Enabled = True
            Color2.Enabled = True
            Kind1.Enabled = True
            Kin2.Enabled = True

        End If

    End Sub


End Class
