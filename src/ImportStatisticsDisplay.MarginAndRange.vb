' Backs a chart form that compares CDF curves from several loaded files, and covers five jobs:
' switching the plotted parameter, reporting margins at user markers, opening a run's .SIM
' summary, setting axis ranges and X grid spacing, and removing or reordering loaded files. The
' handlers share form state: ParameterToShow picks the CDF columns, SelectedFile and NumberOfFiles
' index into FilesTable, SeriesList, Chart.Series and the CardView1 rows, and those four
' collections are kept in the same order. Parameter changes and reordering end in UpdateAll. Range
' edits go through SetRange, and auto-ranging goes through AdjustChartScale; both finish with
' setGridSpacing.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Partial Public Class ImportStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One handler serves all five parameter buttons, and the sender's Name picks the branch. A
    ''' redraw happens only when the selection actually changes. That branch highlights its own
    ''' button, resets the other four, stores the parameter label and calls UpdateAll, so clicking
    ''' the active button does nothing. The label strings must match the ones compared in getMargin
    ''' and ComputeMargin.
    ''' </summary>
    Private Sub InterfPars_clicks(sender As Object, e As EventArgs) Handles CaNIBtn.Click, EsNoIoBtn.Click, CIBtn.Click, NoIoBtn.Click, IoBtn.Click
        Select Case CType(sender, SimpleButton).Name
            Case "IoBtn"
                If ParameterToShow <> "Io" Then
                    PressedBtn(IoBtn, True)
                    PressedBtn(NoIoBtn, False)
                    PressedBtn(CIBtn, False)
                    PressedBtn(EsNoIoBtn, False)
                    PressedBtn(CaNIBtn, False)
                    ParameterToShow = "Io"
                    UpdateAll()
                End If
            Case "NoIoBtn"
                If ParameterToShow <> "No/Io" Then
                    PressedBtn(IoBtn, False)
                    PressedBtn(NoIoBtn, True)
                    PressedBtn(CIBtn, False)
                    PressedBtn(EsNoIoBtn, False)
                    PressedBtn(CaNIBtn, False)
                    ParameterToShow = "No/Io"
                    UpdateAll()
                End If
            Case "CIBtn"
                If ParameterToShow <> "C/I" Then
                    PressedBtn(IoBtn, False)
                    PressedBtn(NoIoBtn, False)
                    PressedBtn(CIBtn, True)
                    PressedBtn(EsNoIoBtn, False)
                    PressedBtn(CaNIBtn, False)
                    ParameterToShow = "C/I"
                    UpdateAll()
                End If
            Case "EsNoIoBtn"
                If ParameterToShow <> "Es/(No+Io)" Then
                    PressedBtn(IoBtn, False)
                    PressedBtn(NoIoBtn, False)
                    PressedBtn(CIBtn, False)
                    PressedBtn(EsNoIoBtn, True)
                    PressedBtn(CaNIBtn, False)
                    ParameterToShow = "Es/(No+Io)"
                    UpdateAll()
                End If
            Case "CaNIBtn"
                If ParameterToShow <> "Ca/(N+I)" Then
                    PressedBtn(IoBtn, False)
                    PressedBtn(NoIoBtn, False)
                    PressedBtn(CIBtn, False)
                    PressedBtn(EsNoIoBtn, False)
                    PressedBtn(CaNIBtn, True)
                    ParameterToShow = "Ca/(N+I)"
                    UpdateAll()
                End If
            Case Else
                'DO NOTHING
        End Select
    End Sub

    ''' <summary>
    ''' TorF True gives the pressed look (SteelBlue fill, white text, no border). False gives the
    ''' idle look (white fill, SlateGray text and border).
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
    ''' Builds a fixed-width text table with one row per loaded file and one column per checked
    ''' marker, up to three. Each cell comes from getMargin, and the table is shown in a modal
    ''' MarginPopUp. If no marker is checked, no dialog appears.
    ''' </summary>
    Private Sub ComputeMargin()
        Dim StrPop As String = "                           COMPUTED MARGIN                        " + vbCrLf
        StrPop += "------------------------------------------------------------------------" + vbCrLf + vbCrLf
        Dim unitmeasure As String = "dB"
        Dim MarkerPos As New List(Of Double())
        ' Only Io takes its unit from the reference-bandwidth selector. Every other parameter is
        ' labelled in dB.
        If ParameterToShow = "Io" Then
            unitmeasure = ReferenceBWmodule.getIoRefBW_unitmeasure(REFERENCEbw.SelectedIndex)
        End If
        If MarkerFormObj.MarkerBtn1.Checked Then
            MarkerPos.Add({TextBoxToDouble(MarkerFormObj.X1.Text), TextBoxToDouble(MarkerFormObj.Y1.Text)})
        End If
        If MarkerFormObj.MarkerBtn2.Checked Then
            MarkerPos.Add({TextBoxToDouble(MarkerFormObj.X2.Text), TextBoxToDouble(MarkerFormObj.Y2.Text)})
        End If
        If MarkerFormObj.MarkerBtn3.Checked Then
            MarkerPos.Add({TextBoxToDouble(MarkerFormObj.X3.Text), TextBoxToDouble(MarkerFormObj.Y3.Text)})
        End If

        If MarkerPos.Count > 0 Then
            Dim LocalMargin As Single
            For ii = 0 To MarkerPos.Count - 1
                ' en-US culture forces a point as decimal separator whatever the machine locale.
                ' Marker Y is entered and shown as a percentage.
                StrPop += "Mark " + (ii + 1).ToString + "    X: " + MarkerPos(ii)(0).ToString("##0.00", culture_enUS) + " " + unitmeasure + "       Y: " + MarkerPos(ii)(1).ToString("##0.0000", culture_enUS) + " %" + vbCrLf
            Next
            ' Forty blank characters line up the marker headings with the file names below, which
            ' are padded to 40. Each column is padded to 13 characters.
            StrPop += vbCrLf + " ".PadRight(40)
            For ii = 0 To MarkerPos.Count - 1
                StrPop += ("      Mark" + (ii + 1).ToString + "  ").PadLeft(13)
            Next
            StrPop += vbCrLf
            For ii = 0 To NumberOfFiles - 1
                StrPop += STRParameterToString(FilesTable.Rows(ii), "DisplayName").PadRight(40)
                For jj = 0 To MarkerPos.Count - 1
                    ' Marker Y is turned from a percentage into a fraction, so a marker at Y 5 %
                    ' is passed as 0.05.
                    LocalMargin = getMargin(ii, MarkerPos(jj)(0), MarkerPos(jj)(1) / 100)
                    ' -1000000 is the value getMargin keeps when the file's CDF cannot be loaded,
                    ' and such cells print as N/A.
                    If LocalMargin <> -1000000.0F Then
                        StrPop += ("   " + LocalMargin.ToString("###0.00 dB", culture_enUS)).PadLeft(13)
                    Else
                        StrPop += ("       N/A   ").PadLeft(13)
                    End If
                Next
                StrPop += vbCrLf
            Next
            ' The popup is disposed after ShowDialog returns, because a modal form is not disposed
            ' when it closes.
            Dim MarginPopUpObj As New MarginPopUp(StrPop)
            MarginPopUpObj.ShowDialog()
            MarginPopUpObj.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Loads the file's CDF table and picks the X column for the current parameter and the matching
    ''' threshold column, scaled by the file's Scale. It then hands both to MathModule.getCDFMargin,
    ''' adding the reference-bandwidth value for Io. If LoadCDF fails, the -1000000 sentinel is
    ''' returned.
    ''' </summary>
    Private Function getMargin(FileNumber As Integer, Xref As Double, Yref As Double) As Single
        getMargin = -1000000.0F
        Dim Npoints As Integer = 0
        Dim Ncomponents As Integer = 0
        Dim PlottingData(,) As Single
        Dim IoREFBW As Single = 0
        If LoadCDF(FileNumber, PlottingData, Npoints, Ncomponents) Then
            ' Scale is a percentage, and only values in (0, 100] change the curve. For example,
            ' Scale 50 gives a factor of 0.5, so a CDF value of 0.8 becomes 0.4. Zero, negative or
            ' larger values leave the factor at 1.
            Dim Fvalue As Double = DBLParameterToDBL(FilesTable.Rows(FileNumber), "Scale")
            Dim CDFPlottingFactor As Double = 1
            If Fvalue > 0 And Fvalue <= 100 Then
                CDFPlottingFactor = Fvalue / 100
            End If
            'loadCDF gives all the data from 1 file and the number of component
            Dim ComponentToPlot As Integer = 0
            'the function will plot only on of the components in order to reduce the loading in the chart
            'the index of the component is: 
            '<0: xaxes
            '   3: Ioratio
            '   6: CIratio
            '   9: EsNoIoratio
            '  12: CanIratio
            If ParameterToShow = "Io" Then
                ComponentToPlot = 0
            End If
            If ParameterToShow = "No/Io" Then
                ComponentToPlot = 3 'cod_parIoratio
            End If
            If ParameterToShow = "C/I" Then
                ComponentToPlot = 6 'cod_parCIratio
            End If
            If ParameterToShow = "Es/(No+Io)" Then
                ComponentToPlot = 9 'cod_parEsNoIoratio
            End If
            If ParameterToShow = "Ca/(N+I)" Then
                ComponentToPlot = 12 'cod_parCaNIratio
            End If
            'Threshold component is in p+2 position
            Dim ThComp As Integer
            ' The threshold column follows the parameter column: offset 1 for CT, offset 2 for ST,
            ' and offset 1 for any other CTorST value. For example, C/I with ST reads X from
            ' column 6 and Y from column 8.
            ThComp = ComponentToPlot + 1
            If CTorST = "CT" Then
                ThComp = ComponentToPlot + 1
            End If
            If CTorST = "ST" Then
                ThComp = ComponentToPlot + 2
            End If
            ' With Npoints of 0, these declarations give empty arrays and the copy loop does not
            ' run.
            Dim CDF_X(Npoints - 1) As Single
            Dim CDF_Y(Npoints - 1) As Single
            For jj = 0 To Npoints - 1
                CDF_X(jj) = PlottingData(jj, ComponentToPlot)
                CDF_Y(jj) = PlottingData(jj, ThComp) * CSng(CDFPlottingFactor)
            Next
            ' Column 0 means Io, whose margin also depends on the selected reference bandwidth.
            If ComponentToPlot = 0 Then
                IoREFBW = ReferenceBWmodule.getIoRefBW_value(REFERENCEbw.SelectedIndex)
                getMargin = MathModule.getCDFMargin(Xref, Yref, CDF_X, CDF_Y, IoREFBW)
            Else
                getMargin = MathModule.getCDFMargin(Xref, Yref, CDF_X, CDF_Y)
            End If
        End If


    End Function

    ''' <summary>
    ''' Looks for the .SIM summary beside the selected CDF, with the same folder and base name, and
    ''' opens it through the shell. Replace is case-sensitive, so a lower-case .cdf extension stays
    ''' in the name and the fallback search decides. Any exception raised here shows the "Summary
    ''' file not found" warning.
    ''' </summary>
    Private Sub OpenSummary_click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If NumberOfFiles > 0 Then
            Dim CDfFilePath As String = STRParameterToString(FilesTable.Rows(SelectedFile), "Filepath")
            Dim FileNameNoExt As String = GetFilenameFromFilePath(CDfFilePath).Replace(".CDF", "")
            Dim SimFilePath As String = GetFolderFromFilePath(CDfFilePath) + "\" + FileNameNoExt + ".SIM"
            Try
                If System.IO.File.Exists(SimFilePath) Then
                    Process.Start(SimFilePath)
                Else
                    'try getting only the sim files as there is one
                    Dim files As String() = System.IO.Directory.GetFiles(GetFolderFromFilePath(CDfFilePath), "*.SIM")
                    ' If the folder holds zero or several .SIM files, nothing opens and no warning
                    ' is shown.
                    If files.Count = 1 Then
                        Process.Start(files(0))
                    End If
                End If
            Catch ex As Exception
                Dim WarningObj As New MsgPopUp("WARNING!" + vbCrLf + "Summary file not found")
                WarningObj.ShowDialog()
                WarningObj.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Applies the four text-box values as the fixed whole range of both axes, with side margins
    ''' set to zero so the plot starts exactly at the typed limits. It then recomputes the X grid
    ''' step. Nothing happens until the form is initialized and the chart has an XY diagram.
    ''' </summary>
    Private Sub SetRange()
        Dim diagram As XYDiagram = Chart.Diagram

        If isInitialized = True And diagram IsNot Nothing Then

            Dim Xmin As Double = TextBoxToDouble(X1.Text)
            Dim Xmax As Double = TextBoxToDouble(X2.Text)

            Dim Ymin As Double = TextBoxToDouble(Y1.Text)
            Dim Ymax As Double = TextBoxToDouble(Y2.Text)

            diagram.AxisX.WholeRange.AutoSideMargins = False
            diagram.AxisX.WholeRange.SideMarginsValue = 0
            diagram.AxisX.VisualRange.AutoSideMargins = False
            diagram.AxisX.VisualRange.SideMarginsValue = 0

            diagram.AxisX.WholeRange.Auto = False
            diagram.AxisX.WholeRange.MaxValue = Xmax
            diagram.AxisX.WholeRange.MinValue = Xmin

            diagram.AxisY.WholeRange.AutoSideMargins = False
            diagram.AxisY.WholeRange.SideMarginsValue = 0
            diagram.AxisY.VisualRange.AutoSideMargins = False
            diagram.AxisY.VisualRange.SideMarginsValue = 0

            diagram.AxisY.WholeRange.Auto = False
            diagram.AxisY.WholeRange.MaxValue = Ymax
            diagram.AxisY.WholeRange.MinValue = Ymin

            setGridSpacing()

        End If
    End Sub

    ''' <summary>
    ''' Chooses the X grid step from the visual range width, with finer steps when the chart has
    ''' more than four series. With at most four series: under 2 gives 0.1, 3 to 5 gives 0.25, 5 to
    ''' 15 gives 1, then 5, 10, 20 or 25 for wider ranges that are exact multiples. A width matching
    ''' no branch keeps the previous spacing.
    ''' </summary>
    Private Sub setGridSpacing()
        Dim XYvisualRange As Double
        XYvisualRange = CDbl(diagram.AxisX.VisualRange.MaxValue) - CDbl(diagram.AxisX.VisualRange.MinValue)
        diagram.AxisX.NumericScaleOptions.AutoGrid = True
        If Chart.Series.Count <= 4 Then
            If XYvisualRange < 2 Then
                diagram.AxisX.NumericScaleOptions.GridSpacing = 0.1
            End If
            If XYvisualRange >= 3 And XYvisualRange < 5 Then
                diagram.AxisX.NumericScaleOptions.GridSpacing = 0.25
            End If
            If XYvisualRange >= 5 And XYvisualRange < 15 Then
                diagram.AxisX.NumericScaleOptions.GridSpacing = 1
            End If
            If XYvisualRange < 75 And XYvisualRange >= 15 Then
                ' CInt rounds to the nearest integer, so this test holds only for exact multiples.
                ' A width of 40 gives CInt(8)*5 = 40 and sets 5. A width of 42 gives CInt(8.4)*5 =
                ' 40, so the spacing stays as it was.
                If CInt(XYvisualRange / 5) * 5 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 5
                End If
            End If
            If XYvisualRange < 150 And XYvisualRange >= 75 Then
                If CInt(XYvisualRange / 10) * 10 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 10
                End If
            End If
            If XYvisualRange >= 150 Then
                If CInt(XYvisualRange / 20) * 20 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 20
                End If
                ' This check runs after the 20 check, so a width that is a multiple of both ends
                ' with 25. For example, 200 first sets 20 and then 25.
                If CInt(XYvisualRange / 25) * 25 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 25
                End If
            End If
        Else
            ' With more than four series: under 1.5 gives 0.25, 1.5 to 5 gives 0.5, 5 to 8 gives
            ' 1, and 8 to 16 gives 2 when the width is even. Wider ranges use 5, 10, 20 or 25 when
            ' the width is an exact multiple.
            If XYvisualRange < 1.5 Then
                diagram.AxisX.NumericScaleOptions.GridSpacing = 0.25
            End If
            If (XYvisualRange >= 1.5 And XYvisualRange < 5) Then
                diagram.AxisX.NumericScaleOptions.GridSpacing = 0.5
            End If
            If XYvisualRange >= 5 And XYvisualRange < 8 Then
                diagram.AxisX.NumericScaleOptions.GridSpacing = 1
            End If

            If XYvisualRange < 16 And XYvisualRange >= 8 Then
                If CInt(XYvisualRange / 2) * 2 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 2
                End If
            End If
            If XYvisualRange < 35 And XYvisualRange >= 16 Then
                If CInt(XYvisualRange / 5) * 5 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 5
                End If
            End If
            If XYvisualRange < 70 And XYvisualRange >= 35 Then
                If CInt(XYvisualRange / 10) * 10 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 10
                End If
            End If
            If XYvisualRange > 70 Then
                If CInt(XYvisualRange / 20) * 20 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 20
                End If
                If CInt(XYvisualRange / 25) * 25 = XYvisualRange Then
                    diagram.AxisX.NumericScaleOptions.GridSpacing = 25
                End If
            End If
        End If
    End Sub

    Private Sub AutoRangeBtn_Click(sender As Object, e As EventArgs) Handles AutoRangeBtn.Click
        AdjustChartScale()
    End Sub

    ''' <summary>
    ''' Fires when any of the four range boxes loses focus, so every edit reapplies the whole range.
    ''' A zero lower Y bound is replaced before SetRange reads it.
    ''' </summary>
    Private Sub textbox_Leave(sender As Object, e As EventArgs) Handles X1.Leave, Y2.Leave, Y1.Leave, X2.Leave
        'ymin and ymax have to be >0
        If TextBoxToDouble(Y1.Text) = 0 Then
            Y1.Text = "0.00000001"
        End If
        SetRange()
    End Sub

    ''' <summary>
    ''' Lets the chart compute the X range from the data, rounds it outward to integers (ceiling of
    ''' max, floor of min) and fixes it. The X width is then widened to a multiple of 10. Y is reset
    ''' to 0.000001–100, and the text boxes and grid step are refreshed.
    ''' </summary>
    Private Sub AdjustChartScale()
        Dim diagram As XYDiagram = Chart.Diagram
        If isInitialized = True And diagram IsNot Nothing Then
            diagram.AxisX.WholeRange.AutoSideMargins = False
            diagram.AxisX.WholeRange.SideMarginsValue = 0
            diagram.AxisX.VisualRange.AutoSideMargins = False
            diagram.AxisX.VisualRange.SideMarginsValue = 0
            'move the range to full data_auto because in the zoom the data are cutted
            diagram.AxisX.VisualRange.Auto = True
            diagram.AxisX.WholeRange.Auto = True
            Dim X1 As Double = Math.Ceiling(CDbl(diagram.AxisX.VisualRange.MaxValue))
            Dim X2 As Double = Math.Floor(CDbl(diagram.AxisX.VisualRange.MinValue))
            diagram.AxisX.WholeRange.Auto = False
            diagram.AxisX.WholeRange.MaxValue = X1
            diagram.AxisX.WholeRange.MinValue = X2

            'I 'm definig a large X axis range, i don't want that the xmax cut any data
            Dim XYvisualRange As Double
            ' Each pass reads the visual width again and lowers the minimum by 1 until the width
            ' is a multiple of 10. For example, min 3 and max 27 give width 24, which reaches 30
            ' after six passes. Nine passes cover the largest possible gap from an integer width.
            For i As Integer = 0 To 8
                XYvisualRange = CDbl(diagram.AxisX.VisualRange.MaxValue) - CDbl(diagram.AxisX.VisualRange.MinValue)
                If CInt(XYvisualRange / 10) * 10 <> XYvisualRange Then

                    diagram.AxisX.WholeRange.MinValue = CDbl(diagram.AxisX.WholeRange.MinValue) - 1

                End If
            Next
            diagram.AxisY.WholeRange.AutoSideMargins = False
            diagram.AxisY.WholeRange.SideMarginsValue = 0
            diagram.AxisY.VisualRange.AutoSideMargins = False
            diagram.AxisY.VisualRange.SideMarginsValue = 0
            ' These Y bounds are the same ones GetValues writes into Y1 and Y2. The lower bound
            ' stays positive, as textbox_Leave also requires.
            diagram.AxisY.WholeRange.MinValue = 0.000001
            diagram.AxisY.WholeRange.MaxValue = 100
            ' GetValues runs first so the range boxes show the new X limits before the grid step
            ' is chosen.
            GetValues()
            setGridSpacing()
        End If
    End Sub

    ''' <summary>
    ''' Copies the current X visual range into X1 and X2 when the chart provides one. It always
    ''' resets Y1 and Y2 to the fixed defaults, whatever the chart's Y range is.
    ''' </summary>
    Public Sub GetValues()
        Dim diagram As XYDiagram = Chart.Diagram

        If isInitialized = True And diagram IsNot Nothing Then
            If diagram.AxisX.VisualRange.MinValue IsNot Nothing Then
                X1.Text = diagram.AxisX.VisualRange.MinValue.ToString
            End If
            If diagram.AxisX.VisualRange.MaxValue IsNot Nothing Then
                X2.Text = diagram.AxisX.VisualRange.MaxValue.ToString
            End If
            Y1.Text = "0.000001"
            Y2.Text = "100"
        End If
    End Sub


    ''' <summary>
    ''' First aligns SelectedFile with the focused card, then asks for confirmation. On DELETE it
    ''' removes that index from Chart.Series and SeriesList and deletes the card row, so all three
    ''' must share the same order. NumberOfFiles is then recounted from SeriesList.
    ''' </summary>
    Private Sub RemoveButton_Click(sender As Object, e As EventArgs) Handles RemoveButton.Click
        If NumberOfFiles > 0 Then
            If SelectedFile <> CardView1.FocusedRowHandle Then
                SelectedFile = CardView1.FocusedRowHandle
            End If
            Dim DeletingObj = New MsgPopUp2btn("Deleting:" + vbCrLf + FilesTable.Rows(SelectedFile)("DisplayName").ToString)
            DeletingObj.ButtonOK.Text = "DELETE"
            DeletingObj.ButtonNO.Text = "ABORT"
            DeletingObj.ButtonOK.AppearanceHovered.BackColor = Color.DarkRed
            DeletingObj.ButtonNO.AppearanceHovered.BackColor = Color.SlateGray
            DeletingObj.ShowDialog()
            If DeletingObj.DialogResult = DialogResult.Yes Then
                DeletingObj.Dispose()
                Chart.Series.RemoveAt(SelectedFile)
                SeriesList(SelectedFile).Points.Clear()
                SeriesList(SelectedFile) = Nothing
                SeriesList.RemoveAt(SelectedFile)
                NumberOfFiles = SeriesList.Count
                CardView1.DeleteSelectedRows()
                ' After a delete, the newly focused row becomes the selection, and the legend,
                ' focused-file view and criteria are refreshed. This is skipped once no files
                ' remain.
                If NumberOfFiles > 0 Then
                    SelectedFile = CardView1.FocusedRowHandle
                    SetLegend()
                    SetFocusedCDFfile()
                    SetCriteriaConstraint()
                End If
            Else
                DeletingObj.Dispose()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Repeats the single-file removal NumberOfFiles times, each time taking whichever row the grid
    ''' has focused after the previous delete. Afterwards the count is recomputed and the warning
    ''' label is cleared. An exception raised during removal is caught and nothing is reported.
    ''' </summary>
    Private Sub RemoveAllbutton_Click(sender As Object, e As EventArgs) Handles RemoveAllbutton.Click
        Try
            If NumberOfFiles > 0 Then
                Dim DeletingObj = New MsgPopUp2btn("Do you want to remove all the .CDF files?")
                DeletingObj.ButtonOK.Text = "YES"
                DeletingObj.ButtonNO.Text = "ABORT"
                DeletingObj.ButtonOK.AppearanceHovered.BackColor = Color.DarkRed
                DeletingObj.ButtonNO.AppearanceHovered.BackColor = Color.SlateGray
                DeletingObj.ShowDialog()
                If DeletingObj.DialogResult = DialogResult.Yes Then
                    DeletingObj.Dispose()
                    For kk = 0 To NumberOfFiles - 1
                        SelectedFile = CardView1.FocusedRowHandle
                        Chart.Series.RemoveAt(SelectedFile)
                        SeriesList(SelectedFile).Points.Clear()
                        SeriesList(SelectedFile) = Nothing
                        SeriesList.RemoveAt(SelectedFile)
                        CardView1.DeleteSelectedRows()
                    Next
                    NumberOfFiles = SeriesList.Count
                    WarningLabel.Text = ""
                    WarningLabel.BackColor = Color.White
                Else
                    DeletingObj.Dispose()
                End If
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Copies the selected row's seven columns into a new row, deletes the original and inserts the
    ''' copy one position higher. Focus and SelectedFile then follow the moved row. UpdateAll runs
    ''' even when the first file is selected and nothing moves.
    ''' </summary>
    Private Sub MoveUPButton_Click(sender As Object, e As EventArgs) Handles MoveUPButton.Click
        If SelectedFile > 0 Then
            Dim previous As Integer = SelectedFile
            Dim Orow As DataRow = FilesTable.NewRow
            Orow("Name") = FilesTable.Rows(SelectedFile)("Name")
            Orow("Filepath") = FilesTable.Rows(SelectedFile)("Filepath")
            Orow("DisplayName") = FilesTable.Rows(SelectedFile)("DisplayName")
            Orow("Points") = FilesTable.Rows(SelectedFile)("Points")
            Orow("Pars") = FilesTable.Rows(SelectedFile)("Pars")
            Orow("Criteria") = FilesTable.Rows(SelectedFile)("Criteria")
            Orow("Scale") = FilesTable.Rows(SelectedFile)("Scale")
            FilesTable.Rows(previous).Delete()
            FilesTable.Rows.InsertAt(Orow, previous - 1)
            CardView1.FocusedRowHandle = previous - 1
            SelectedFile = CardView1.FocusedRowHandle
        End If
        UpdateAll()
    End Sub

End Class
