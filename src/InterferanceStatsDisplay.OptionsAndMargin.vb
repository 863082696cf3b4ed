' Handles the form's option controls: which interference parameter is plotted, absolute values or
' margin to criterion, chart type (time values, CDF or histogram), reference time and reference
' bandwidth, plus printing, exports and marker margins. Each option handler updates a shared state
' field (ParameterToShow, InterferenceType, ChartType, ProbabilityType, ReferenceBW) and restyles
' its button group through PressedBtn. It then calls DrawSeries and after that an axis-scaling
' routine, so the redraw always sees the new state and the rescale sees the new series. getMargin
' rebuilds a CDF from SelectedResults for one marker, and ComputeMarginCDF collects the markers
' and turns those margins into a popup report.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts

Partial Public Class InterferanceStatsDisplay
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Dispatches on the button's Name, so the case strings must match the designer names. The
    ''' ParameterToShow strings set here are compared verbatim in getMargin and
    ''' Color_EditValueChanged. In Values mode only the Y axis is rescaled because the X axis spans
    ''' the fixed StartDay..EndDay period. Other chart types rescale both axes.
    ''' </summary>
    Private Sub InterfPars_clicks(sender As Object, e As EventArgs) Handles IoBtn.Click, NoIoBtn.Click, CIBtn.Click, EsNoIoBtn.Click, CaNIBtn.Click
        Select Case CType(sender, SimpleButton).Name

            Case "IoBtn"
                ' Re-clicking the active parameter returns early, which avoids a redraw and keeps
                ' any manual zoom.
                If ParameterToShow = "Io" Then
                    Exit Sub
                End If

                PressedBtn(IoBtn, True)
                PressedBtn(NoIoBtn, False)
                PressedBtn(CIBtn, False)
                PressedBtn(EsNoIoBtn, False)
                PressedBtn(CaNIBtn, False)

                ParameterToShow = "Io"

                DrawSeries()

                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If

            Case "NoIoBtn"
                If ParameterToShow = "No/Io" Then
                    Exit Sub
                End If

                PressedBtn(IoBtn, False)
                PressedBtn(NoIoBtn, True)
                PressedBtn(CIBtn, False)
                PressedBtn(EsNoIoBtn, False)
                PressedBtn(CaNIBtn, False)

                ParameterToShow = "No/Io"

                DrawSeries()

                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If

            Case "CIBtn"
                If ParameterToShow = "C/I" Then
                    Exit Sub
                End If

                PressedBtn(IoBtn, False)
                PressedBtn(NoIoBtn, False)
                PressedBtn(CIBtn, True)
                PressedBtn(EsNoIoBtn, False)
                PressedBtn(CaNIBtn, False)

                ParameterToShow = "C/I"

                DrawSeries()

                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If


            Case "EsNoIoBtn"
                If ParameterToShow = "Es/(No+Io)" Then
                    Exit Sub
                End If

                PressedBtn(IoBtn, False)
                PressedBtn(NoIoBtn, False)
                PressedBtn(CIBtn, False)
                PressedBtn(EsNoIoBtn, True)
                PressedBtn(CaNIBtn, False)

                ParameterToShow = "Es/(No+Io)"

                DrawSeries()

                If ChartType = "Values" Then
                    AdjustChartScaleYAxis()
                Else
                    AdjustChartScaleALL()
                End If

            ' Uses an If/Else form but does the same steps as the other cases.
            Case "CaNIBtn"
                If ParameterToShow = "Ca/(N+I)" Then
                    Exit Sub
                Else

                    PressedBtn(IoBtn, False)
                    PressedBtn(NoIoBtn, False)
                    PressedBtn(CIBtn, False)
                    PressedBtn(EsNoIoBtn, False)
                    PressedBtn(CaNIBtn, True)

                    ParameterToShow = "Ca/(N+I)"

                    DrawSeries()

                    If ChartType = "Values" Then
                        AdjustChartScaleYAxis()
                    Else
                        AdjustChartScaleALL()
                    End If

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Switches between plotting raw values and margin against the criterion. A sender with any
    ''' other name leaves through Case Else before the rescale.
    ''' </summary>
    Private Sub AbsMarg_clicked(sender As Object, e As EventArgs) Handles AbsoluteBtn.Click, MarginBtn.Click

        Select Case CType(sender, SimpleButton).Name
            Case "AbsoluteBtn"
                If InterferenceType = "Absolute" Then Exit Sub
                InterferenceType = "Absolute"
                PressedBtn(AbsoluteBtn, True)
                PressedBtn(MarginBtn, False)
                DrawSeries()
            Case "MarginBtn"
                If InterferenceType = "Margin" Then Exit Sub
                InterferenceType = "Margin"
                PressedBtn(AbsoluteBtn, False)
                PressedBtn(MarginBtn, True)
                DrawSeries()
            Case Else
                Exit Sub
        End Select

        ' Rescaling runs only after a real switch, since both cases exit early when the type is
        ' unchanged.
        If ChartType = "Values" Then
            AdjustChartScaleYAxis()
        Else
            AdjustChartScaleALL()
        End If

    End Sub

    ''' <summary>
    ''' Draws a button as selected (steel blue with white text and no border) or unselected (white
    ''' with slate text and border). Callers pass True for one button of a group and False for the
    ''' rest, so the group behaves like radio buttons.
    ''' </summary>
    Private Sub PressedBtn(ByRef button As SimpleButton, TorF As Boolean)
        If TorF Then
            button.Appearance.BackColor = Color.SteelBlue
            button.Appearance.ForeColor = Color.White
            button.Appearance.BorderColor = Color.Transparent
        Else
            button.Appearance.BackColor = Color.White
            button.Appearance.ForeColor = Color.SlateGray
            button.Appearance.BorderColor = Color.SlateGray
        End If
    End Sub

    ''' <summary>
    ''' MarkerFormObj.DisableAll runs before the early-exit checks, so clicking the active type
    ''' still disables the markers. The margin button is enabled only in CDF mode, because getMargin
    ''' reads a CDF. The reference-time box is shown for CDF and Histogram, and the time-series-kind
    ''' box only for Values.
    ''' </summary>
    Private Sub Type_CheckedChanged(sender As Object, e As EventArgs) Handles Values.Click, CDF.Click, Histogram.Click
        MarkerFormObj.DisableAll()
        Select Case CType(sender, SimpleButton).Name
            Case "CDF"
                If ChartType = "CDF" Then Exit Sub
                ChartType = "CDF"
                PressedBtn(CDF, True)
                PressedBtn(Values, False)
                PressedBtn(Histogram, False)
                LCIBoxReferenceTime.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                MarkerFormObj.MarginButton.Enabled = True
                LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                ' Index 2 (Absolute probability) is not allowed with a CDF. Setting the index to 0
                ' fires BOXReferenceTime_SelectedIndexChanged, which sets ProbabilityType to Total
                ' and redraws, so only the rescale is left to do here.
                If BOXReferenceTime.SelectedIndex = 2 Then
                    BOXReferenceTime.SelectedIndex = 0
                    AdjustChartScaleALL()
                Else
                    DrawSeries()
                    AdjustChartScaleALL()
                End If

            Case "Values"
                If ChartType = "Values" Then Exit Sub
                ChartType = "Values"
                PressedBtn(CDF, False)
                PressedBtn(Values, True)
                PressedBtn(Histogram, False)
                LCIBoxReferenceTime.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                MarkerFormObj.MarginButton.Enabled = False
                LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                DrawSeries()
                AdjustChartScaleALL()

            Case "Histogram"
                If ChartType = "Histogram" Then Exit Sub
                ChartType = "Histogram"
                PressedBtn(CDF, False)
                PressedBtn(Values, False)
                PressedBtn(Histogram, True)
                LCIBoxReferenceTime.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                MarkerFormObj.MarginButton.Enabled = False
                LCIBoxTimeSeriesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                DrawSeries()
                AdjustChartScaleALL()
        End Select

    End Sub
    ''' <summary>
    ''' Maps the reference-time index to ProbabilityType: 0 Total, 1 Contact, 2 Absolute.
    ''' </summary>
    Private Sub BOXReferenceTime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BOXReferenceTime.SelectedIndexChanged

        ' Rejects Absolute while a CDF is shown. Resetting the index re-enters this handler with
        ' index 0, and that inner call does the redraw, so the outer call just exits.
        If ChartType = "CDF" And BOXReferenceTime.SelectedIndex = 2 Then
            BOXReferenceTime.SelectedIndex = 0
            Exit Sub
        End If

        ' Values charts ignore ProbabilityType, so the field and PreviousProbabilityType stay
        ' unchanged in that mode.
        If ChartType = "Values" Then
            Exit Sub
        End If

        Select Case BOXReferenceTime.SelectedIndex

            Case 0
                ProbabilityType = "Total"
            Case 1
                ProbabilityType = "Contact"
            Case 2
                ProbabilityType = "Absolute"
        End Select

        DrawSeries()

        ' Histograms are fully rescaled only when entering or leaving Absolute, because only that
        ' change moves the value scale. Total to Contact keeps the current range. CDFs keep their
        ' fixed percent Y axis.
        If ChartType <> "CDF" Then
            If ProbabilityType = "Absolute" Then
                AdjustChartScaleALL()
            End If

            If ProbabilityType <> "Absolute" And PreviousProbabilityType = "Absolute" Then
                AdjustChartScaleALL()
            End If
        End If

        ' Stored so that the next call can detect a transition out of Absolute.
        PreviousProbabilityType = ProbabilityType
    End Sub
    ''' <summary>
    ''' getIoRefBW_value turns the selected index into ReferenceBW, which getMargin uses to shift Io
    ''' values and their criterion.
    ''' </summary>
    Private Sub DisplayReferenceBW_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DisplayReferenceBW.SelectedIndexChanged

        ReferenceBW = getIoRefBW_value(DisplayReferenceBW.SelectedIndex)

        DrawSeries()

        If ChartType = "Values" Then
            AdjustChartScaleYAxis()
        Else
            AdjustChartScaleALL()
        End If

    End Sub



    ''' <summary>
    ''' The text is parsed, narrowed to Single, then tested for zero; a zero resolution is replaced
    ''' with 1.00 before the redraw. Any other value is redrawn as typed.
    ''' </summary>
    Private Sub ResolutionBox_Leave(sender As Object, e As EventArgs) Handles ResolutionBox.Leave
        If CSng(TextBoxToDouble(ResolutionBox.Text)) = 0 Then
            ResolutionBox.Text = "1.00"
            DrawSeries()
        Else
            DrawSeries()
        End If
    End Sub

    ''' <summary>
    ''' Draws the chart snapshot at the page's top-left corner. The Using block disposes the bitmap
    ''' after each page.
    ''' </summary>
    Private Sub document_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles printDoc.PrintPage
        Using image As Image = getImageFromChart(Chart)
            e.Graphics.DrawImage(image, 0, 0)
        End Using
    End Sub

    ''' <summary>
    ''' Exports the form's Chart to PNG in memory and copies it into a new Bitmap. Image.FromStream
    ''' needs its stream for the image's whole life, and the copy lets both the temporary image and
    ''' the stream be disposed. Setting SizeMode to Zoom changes the chart's print options, and the
    ''' change stays on the chart afterwards.
    ''' </summary>
    Private Function getImageFromChart(chartObj As DevExpress.XtraCharts.ChartControl) As Image
        Dim image1 As Image = Nothing


        Dim ms As New MemoryStream()


        Try
            Chart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Zoom
            Chart.ExportToImage(ms, System.Drawing.Imaging.ImageFormat.Png)

            ' Load the image from MemoryStream.
            Using tmp As Image = Image.FromStream(ms)
                image1 = New Bitmap(tmp)
            End Using
        Finally
            ms.Dispose()
        End Try


        Return image1
    End Function

    ''' <summary>
    ''' Export uses its own resolution and reference-bandwidth controls, independent of the
    ''' displayed chart settings.
    ''' </summary>
    Private Sub ExportCDF_Click(sender As Object, e As EventArgs) Handles CDFButton.Click

        SelectedResults.ComputeInterferenceCDFAndPrint(TextBoxToDouble(ResolutionExport.Text), getIoRefBW_value(ExportRefBW.SelectedIndex), True)

    End Sub

    ''' <summary>
    ''' A colour change redraws only when the picker belongs to the parameter now shown. Other
    ''' pickers take effect the next time their parameter is selected.
    ''' </summary>
    Private Sub Color_EditValueChanged(sender As Object, e As EventArgs) Handles IoColorPick.EditValueChanged, NoIoColorPick.EditValueChanged, CIColorPick.EditValueChanged, EsNoIoColorPick.EditValueChanged, CaNIColorPick.EditValueChanged
        Select Case CType(sender, DevExpress.XtraEditors.ColorPickEdit).Name
            Case "IoColorPick"
                If ParameterToShow = "Io" Then
                    DrawSeries()
                Else
                    Exit Sub
                End If

            Case "NoIoColorPick"
                If ParameterToShow = "No/Io" Then
                    DrawSeries()
                Else
                    Exit Sub
                End If
            Case "CIColorPick"
                If ParameterToShow = "C/I" Then
                    DrawSeries()
                Else
                    Exit Sub
                End If
            Case "EsNoIoColorPick"
                If ParameterToShow = "Es/(No+Io)" Then
                    DrawSeries()
                Else
                    Exit Sub
                End If
            Case "CaNIColorPick"
                If ParameterToShow = "Ca/(N+I)" Then
                    DrawSeries()
                Else
                    Exit Sub
                End If
        End Select


    End Sub

    Private Sub ExportTS_Click(sender As Object, e As EventArgs) Handles ExportTS.Click
        PrintInterferenceParsTimeSeries(SelectedResults, SimulationObj)
    End Sub

    ''' <summary>
    ''' Rebuilds the CDF of the shown parameter on a 0.1-wide grid and asks getCDFMargin for the
    ''' margin at the marker. Yref is a fraction, and ComputeMarginCDF divides the percent by 100
    ''' before calling. ComputeMarginCDF treats -1000000 as no result.
    ''' </summary>
    Private Function getMargin(Xref As Double, Yref As Double) As Single
        Dim ChartWalls As XYDiagram = CType(Chart.Diagram, XYDiagram)
        Dim Ygrid As Single
        Dim RangeInterf As Single = SelectedResults.xRange
        Dim dx As Single = 0.1
        ' Number of grid points. For example, an xRange of 60 gives 60 / 0.1 = 600 points.
        Dim n As Integer = CInt(RangeInterf / dx)


        Dim listInterf As List(Of Single)
        If InterferenceType = "Absolute" Then

            If ParameterToShow = "Io" Then
                ' The Io criterion is shifted from the 30 reference to ReferenceBW, rounded to a
                ' multiple of 10 by CInt, then lowered by half the range so the criterion sits
                ' mid-grid. For example, IoCrit -120 with ReferenceBW 40 gives (-110/10)*10 - 30 =
                ' -140 for a range of 60.
                Ygrid = CInt((SelectedResults.IoCrit + ReferenceBW - 30) / 10) * 10 - RangeInterf / 2
                ' An Iomin of 600 skips this step. Otherwise, if the minimum lies below the grid
                ' start, the start drops by whole steps of 10. For example, start -140 and Iomin
                ' -155 give ceil(15/10) = 2, so the start becomes -160.
                If SelectedResults.Iomin <> 600 And Ygrid > SelectedResults.Iomin Then
                    Ygrid = Ygrid - Math.Ceiling((Ygrid - SelectedResults.Iomin) / 10) * 10
                End If

                ' The samples get the same ReferenceBW - 30 shift as the grid start.
                listInterf = ListAddValue(SelectedResults.IoList, ReferenceBW - 30) ' riferimento a 30 KHz

            End If
            If ParameterToShow = "No/Io" Then
                ' Criterion indexes 0 to 3 belong to No/Io, C/I, Es/(No+Io) and Ca/(N+I), in that
                ' order.
                Ygrid = CInt(SelectedResults.Criterion(0) / 10) * 10 - RangeInterf / 2
                listInterf = SelectedResults.NoIoList
            End If
            If ParameterToShow = "C/I" Then
                Ygrid = CInt(SelectedResults.Criterion(1) / 10) * 10 - RangeInterf / 2
                listInterf = SelectedResults.CIList
            End If
            If ParameterToShow = "Es/(No+Io)" Then
                Ygrid = CInt(SelectedResults.Criterion(2) / 10) * 10 - RangeInterf / 2
                listInterf = SelectedResults.EsNoIoList
            End If
            If ParameterToShow = "Ca/(N+I)" Then
                Ygrid = CInt(SelectedResults.Criterion(3) / 10) * 10 - RangeInterf / 2
                listInterf = SelectedResults.CaNIList
            End If
        Else

            ' In margin mode the grid is centred on zero margin.
            Ygrid = -RangeInterf / 2

            If ParameterToShow = "Io" Then
                ' Io alone goes through ListReverse and is given the negated IoCrit. The ratio
                ' parameters pass their criterion unchanged.
                listInterf = ListMargin(ListReverse(SelectedResults.IoList), -SelectedResults.IoCrit)
            End If
            If ParameterToShow = "No/Io" Then
                listInterf = ListMargin(SelectedResults.NoIoList, SelectedResults.Criterion(0))
            End If
            If ParameterToShow = "C/I" Then
                listInterf = ListMargin(SelectedResults.CIList, SelectedResults.Criterion(1))
            End If
            If ParameterToShow = "Es/(No+Io)" Then
                listInterf = ListMargin(SelectedResults.EsNoIoList, SelectedResults.Criterion(2))
            End If
            If ParameterToShow = "Ca/(N+I)" Then
                listInterf = ListMargin(SelectedResults.CaNIList, SelectedResults.Criterion(3))
            End If
        End If

        Dim xcdf(1) As Single
        Dim ycdf(1) As Single


        ' The initial one-element arrays are discarded, and the arrays are resized to n points and
        ' zero-filled.
        ReDim xcdf(n - 1)
        ReDim ycdf(n - 1)

        ' With fewer than two samples, or with ProbabilityType Absolute, no CDF is generated and
        ' getCDFMargin receives the zero-filled arrays.
        If n > 1 And dx > 0 Then
            If listInterf.Count > 1 Then

                ' Total normalises by the simulation's NumberOfStep and Contact by VTVRContact.
                ' The last argument is False only for absolute Io.
                If ProbabilityType = "Total" Then
                    If ParameterToShow = "Io" And InterferenceType = "Absolute" Then
                        GenerateCDF(listInterf, xcdf, ycdf, dx, n, Ygrid, SimulationObj.NumberOfStep, False)
                    Else
                        GenerateCDF(listInterf, xcdf, ycdf, dx, n, Ygrid, SimulationObj.NumberOfStep, True)
                    End If


                ElseIf ProbabilityType = "Contact" Then
                    If ParameterToShow = "Io" And InterferenceType = "Absolute" Then
                        GenerateCDF(listInterf, xcdf, ycdf, dx, n, Ygrid, SelectedResults.VTVRContact, False)
                    Else
                        GenerateCDF(listInterf, xcdf, ycdf, dx, n, Ygrid, SelectedResults.VTVRContact, True)
                    End If

                Else
                    ' ProbabilitType Absolute
                    ' Non presentata CDF
                End If
            End If
        End If

        Dim marg As Single = -1000000

        ' Io calls pass the extra argument 30, which matches the 30 reference used above.
        If ParameterToShow = "Io" Then
            marg = getCDFMargin(Xref, Yref, xcdf, ycdf, 30)
        Else
            marg = getCDFMargin(Xref, Yref, xcdf, ycdf)
        End If

        Return marg

    End Function

    ''' <summary>
    ''' Builds a fixed-width text report for the checked markers and shows it in a modal
    ''' MarginPopUp. The report lists each marker's X (in dB, or the Io unit for the chosen
    ''' bandwidth) and Y in percent, then one row holding the setup name and a margin per marker.
    ''' </summary>
    Private Sub ComputeMarginCDF()

        Dim Body As String = "                           COMPUTED MARGIN                        " & ControlChars.NewLine
        Body = Body & "------------------------------------------------------------------------" & ControlChars.NewLine & ControlChars.NewLine
        Dim unit As String = "dB"


        Dim ListMarker As List(Of Double()) = New List(Of Double())


        If ParameterToShow = "Io" Then
            unit = getIoRefBW_unitmeasure(DisplayReferenceBW.SelectedIndex)
        End If

        If MarkerFormObj.MarkerBtn1.Checked Then
            ListMarker.Add({TextBoxToDouble(MarkerFormObj.X1.Text), TextBoxToDouble(MarkerFormObj.Y1.Text)})
        End If
        If MarkerFormObj.MarkerBtn2.Checked Then
            ListMarker.Add({TextBoxToDouble(MarkerFormObj.X2.Text), TextBoxToDouble(MarkerFormObj.Y2.Text)})
        End If
        If MarkerFormObj.MarkerBtn3.Checked Then
            ListMarker.Add({TextBoxToDouble(MarkerFormObj.X3.Text), TextBoxToDouble(MarkerFormObj.Y3.Text)})
        End If

        ' Nothing is shown when no marker is checked.
        If ListMarker.Count <= 0 Then
            Exit Sub
        End If

        For i As Integer = 0 To ListMarker.Count - 1
            Body = Body & "Mark " & (i + 1).ToString() & "    X: " & ListMarker(i)(0).ToString("##0.00", culture_enUS) & " " & unit & "       Y: " & ListMarker(i)(1).ToString("##0.0000", culture_enUS) & " %" & ControlChars.NewLine
        Next

        ' The label column is 40 characters wide, and each marker column is right-aligned in 13
        ' characters so the margins sit under their headers.
        Body = Body & ControlChars.NewLine & " ".PadRight(40)

        For j As Integer = 0 To ListMarker.Count - 1
            Body = Body & ("      Mark" & (j + 1).ToString() & "  ").PadLeft(13)
        Next
        Body = Body & ControlChars.NewLine

        Body = Body & (SimulationObj.SetupName & SelectedResults.OutputFileSuffix).PadRight(40)

        Dim marg As Single

        For k As Integer = 0 To ListMarker.Count - 1
            ' Marker Y is entered in percent, so for example 5 becomes 0.05 for getMargin.
            marg = getMargin(ListMarker(k)(0), ListMarker(k)(1) / 100)

            If marg <> -1000000 Then
                Body = Body & ("   " & marg.ToString("##00.00 dB", culture_enUS)).PadLeft(13)
            Else
                Body = Body & ("       N/A   ").PadLeft(13)
            End If
        Next
        Body = Body & ControlChars.NewLine


        ' The dialog is disposed explicitly because a form shown with ShowDialog is not disposed
        ' when it closes.
        Dim myPopup As MarginPopUp = New MarginPopUp(Body)
        myPopup.ShowDialog()
        myPopup.Dispose()

    End Sub

    Private Sub AutoRangeBtn_Click(sender As Object, e As EventArgs) Handles AutoRangeBtn.Click
        AdjustChartScaleALL()
    End Sub

    ''' <summary>
    ''' In CDF mode a zero lower Y bound is replaced with YcdfMin before SetRange applies the typed
    ''' range.
    ''' </summary>
    Private Sub PlotRangeTextBox_Leave(sender As Object, e As EventArgs) Handles X1.Leave, X2.Leave, Y1.Leave, Y2.Leave

        If ChartType = "CDF" And TextBoxToDouble(Y1.Text) = 0 Then
            Y1.Text = YcdfMin.ToString()
        End If

        SetRange()

    End Sub

    ''' <summary>
    ''' Resets the axes to the defaults for each chart type. It does nothing before isInitialized is
    ''' set or when the chart has no XY diagram.
    ''' </summary>
    Private Sub AdjustChartScaleALL()
        Dim ChartWalls As XYDiagram = CType(Chart.Diagram, XYDiagram)
        If isInitialized = True And ChartWalls IsNot Nothing Then

            ' A CDF gets a Y axis from YcdfMin to 100 percent with no side margins, so the curve
            ' touches the plot edges, and an automatic X range.
            If ChartType = "CDF" Then
                ChartWalls.AxisY.WholeRange.AutoSideMargins = False
                ChartWalls.AxisY.WholeRange.SideMarginsValue = 0
                ChartWalls.AxisY.VisualRange.AutoSideMargins = False
                ChartWalls.AxisY.VisualRange.SideMarginsValue = 0

                ChartWalls.AxisY.WholeRange.MinValue = YcdfMin
                ChartWalls.AxisY.WholeRange.MaxValue = 100

                ChartWalls.AxisX.WholeRange.AutoSideMargins = True
                ChartWalls.AxisX.VisualRange.AutoSideMargins = True
                ChartWalls.AxisX.WholeRange.Auto = True
                ChartWalls.AxisX.VisualRange.Auto = True


            ElseIf ChartType = "Histogram" Then
                ChartWalls.AxisX.WholeRange.AutoSideMargins = True
                ChartWalls.AxisX.VisualRange.AutoSideMargins = True
                ChartWalls.AxisY.WholeRange.AutoSideMargins = True
                ChartWalls.AxisY.VisualRange.AutoSideMargins = True

                ChartWalls.AxisY.WholeRange.Auto = True
                ChartWalls.AxisX.WholeRange.Auto = True

                ChartWalls.AxisY.VisualRange.Auto = True
                ChartWalls.AxisX.VisualRange.Auto = True

            ElseIf ChartType = "Values" Then


                ChartWalls.AxisX.WholeRange.AutoSideMargins = True
                ChartWalls.AxisX.VisualRange.AutoSideMargins = True
                ChartWalls.AxisY.WholeRange.AutoSideMargins = True
                ChartWalls.AxisY.VisualRange.AutoSideMargins = True

                ChartWalls.AxisY.WholeRange.Auto = True
                ChartWalls.AxisY.VisualRange.Auto = True


                ' Values charts pin the whole X range to StartDay..EndDay while the visible range
                ' and the Y axis stay automatic.
                ChartWalls.AxisX.WholeRange.Auto = False
                ChartWalls.AxisX.VisualRange.Auto = True

                ChartWalls.AxisX.WholeRange.MinValue = StartDay
                ChartWalls.AxisX.WholeRange.MaxValue = EndDay

            End If


            ' After the axes are set, GetValues runs and ManualScaleFlag is cleared, which marks
            ' the scale as automatic again.
            GetValues()
            ManualScaleFlag = False

        End If
    End Sub
End Class
