' Sets up a form that plots cumulative probability curves from CDF result files on a logarithmic
' chart, with one line series per loaded file. The constructor and InitChart configure the chart,
' embed the marker form and bind FilesTable to the card view. isInitialized stays False until that
' setup ends, so UpdateAll does nothing before then. AddButton_Click turns the selected CDF or XML
' set files into CDF paths, validates each one with CheckCDF, and appends a FilesTable row
' together with a matching Series, so row i and SeriesList(i) describe the same file. UpdateAll
' then renames each series and refills its points through UpdateSeriesValues, which reads only the
' columns of the chosen parameter.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Data
Imports System.ComponentModel
Imports DevExpress.XtraCharts.Designer
Imports DevExpress
Imports System.IO

Partial Public Class ImportStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables and constants decalaration"
    ''' <summary>
    ''' Set True only at the end of InitChart; UpdateAll checks it, so control events raised during
    ''' construction do not draw a half-built chart.
    ''' </summary>
    Dim isInitialized As Boolean = False
    ''' <summary>
    ''' Marker form that is hosted inside MarkerPanel; its Label1 to Label3 texts supply the labels
    ''' of the "Mark 1" to "Mark 3" series.
    ''' </summary>
    Dim MarkerFormObj As New InterferenceMarker
    ''' <summary>
    ''' One Series per FilesTable row in the same order; UpdateAll and UpdateSeriesValues index both
    ''' collections with the same number.
    ''' </summary>
    Dim SeriesList As New List(Of Series)
    Dim FilesTable As New DataTable
    ''' <summary>
    ''' Kept equal to FilesTable.Rows.Count after each load, and used as the loop bound in
    ''' UpdateAll.
    ''' </summary>
    Dim NumberOfFiles As Integer = 0
    Dim SelectedFile As Integer = 0
    ''' <summary>
    ''' Compared literally with "Io", "No/Io", "C/I", "Es/(No+Io)" and "Ca/(N+I)" to choose the CDF
    ''' columns and the chart title text.
    ''' </summary>
    Dim ParameterToShow As String = ""
    Dim LegendShow As String = "OUTSIDE"
    Dim CriteriaNumber As Integer = 0
    Dim ChartPNGobj As New ChartPNG
    Dim LegendBelow As Boolean = False
    ''' <summary>
    ''' Names longer than this trigger the truncation warning after loading.
    ''' </summary>
    Dim MaxNameLength As Integer = 55
#End Region

#Region "Init"

    ''' <summary>
    ''' Builds the controls, applies the numeric formats, then runs InitChart before wiring the
    ''' marker event, so ComputeMargin is never raised for an unconfigured chart.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        CONTACTvsSIMULATION.SelectedIndex = 0
        InitIoRefBW_combo2(REFERENCEbw)

        SetFormat(IoCrit, "#####0.00")
        SetFormat(CICrit, "######0.00")
        SetFormat(NoIoCrit, "#####0.00")
        SetFormat(EsNoIoCrit, "######0.00")
        SetFormat(CaNICrit, "#####0.00")
        SetFormat(ScaleFactorBox, "##0")
        ' 100 matches the default Scale of a new file row, which UpdateSeriesValues treats as no
        ' scaling.
        ScaleFactorBox.Text = "100"
        setTooltip(ScaleFactorBox, "Scaling", "<>=", "0", "100 %")

        InitChart()

        ' Each MarginEvent from the embedded marker form is routed to ComputeMargin.
        AddHandler MarkerFormObj.MarginEvent, AddressOf ComputeMargin

        Image.ToolTip = ExportImageTooltip
        Print.ToolTip = PrintChartTooltip
        QuickImage.ToolTip = "Quick export the chart as a .png file"

    End Sub

    ''' <summary>
    ''' Init function. Create the form, chart settings etc...
    ''' </summary>
    Private Sub InitChart()

        Chart.RefreshDataOnRepaint = True
        Chart.CacheToMemory = True
        Chart.RuntimeHitTesting = False
        ' A placeholder series is added here and later removed by Chart.Series.Clear, so the chart
        ' starts with no series.
        Dim ChartSeriesTest As New Series("Series", ViewType.Line)
        Chart.Series.Add(ChartSeriesTest)
        Chart.RefreshDataOnRepaint = False
        Chart.CacheToMemory = True

        ' Access the axis settings and tweak the properties 
        diagram = DirectCast(Chart.Diagram, XYDiagram)
        Chart.Titles(0).Text = ""
        Chart.Titles(0).Font = New Font("Tahoma", 9.0)
        diagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        diagram.AxisX.Title.Alignment = StringAlignment.Center
        diagram.AxisX.Title.Text = " "
        diagram.AxisX.Title.Font = New Font("Tahoma", 8.0)

        diagram.AxisX.Label.Font = New Font("Tahoma", 8.0)

        diagram.EnableAxisXZooming = True
        diagram.EnableAxisXScrolling = True
        diagram.AxisX.GridLines.Visible = True
        diagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True

        diagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        diagram.AxisY.Title.Alignment = StringAlignment.Center
        diagram.AxisY.Title.Text = " "
        diagram.AxisY.Title.Font = New Font("Tahoma", 8.0)

        ' Probabilities are shown on a logarithmic Y axis, with labels in exponent notation and
        ' eight minor grid lines per decade.
        diagram.AxisY.Logarithmic = True

        diagram.AxisY.Label.TextPattern = "{V:0E+0.0}"
        diagram.AxisY.Label.Font = New Font("Tahoma", 8.0)
        diagram.AxisY.Title.Text = "Probability [%]"
        diagram.AxisY.GridLines.Visible = True
        diagram.AxisY.GridLines.MinorVisible = True
        diagram.AxisY.MinorCount = 8

        Chart.CrosshairOptions.ShowArgumentLabels = False
        Chart.CrosshairOptions.ShowValueLabels = False
        Chart.CrosshairOptions.ShowValueLine = True
        Chart.CrosshairOptions.ShowArgumentLine = True
        Chart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Zoom
        diagram.AxisX.CrosshairAxisLabelOptions.BackColor = Color.Orange
        Chart.CrosshairOptions.ArgumentLineColor = Color.GreenYellow
        Chart.CrosshairOptions.ValueLineColor = Color.GreenYellow

        LCIIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCINoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCICI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIEsNoIo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCICaNI.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        ' The default parameter is Io, and the Io button is shown as pressed to match.
        ParameterToShow = "Io"
        PressedBtn(IoBtn, True)

        Chart.Series.Clear()

        ' Set the legend visibility allowing us to see the warning message if we remove all points from our series.  
        Chart.Legend.Font = New Font("Tahoma", 8.0)
        Chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
        Chart.Legend.VerticalIndent = 0

        ' The marker form receives the chart before it is embedded; TopLevel must be False,
        ' because WinForms refuses to add a top-level form to a panel's Controls.
        MarkerFormObj.InitMarker(Chart)
        MarkerPanel.Controls.Clear()
        MarkerFormObj.TopLevel = False
        MarkerFormObj.Visible = True
        MarkerPanel.Controls.Add(MarkerFormObj)

        ' The column order matters: CardView1 hides columns by index 0 to 6, one index for each of
        ' these seven columns.
        FilesTable.Columns.Add("Name", GetType(String))
        FilesTable.Columns.Add("Filepath", GetType(String))
        FilesTable.Columns.Add("DisplayName", GetType(String))
        FilesTable.Columns.Add("Points", GetType(Integer))
        FilesTable.Columns.Add("Pars", GetType(Integer))
        FilesTable.Columns.Add("Criteria", GetType(String))
        FilesTable.Columns.Add("Scale", GetType(Integer))
        GridControl1.DataSource = FilesTable

        CardView1.PopulateColumns()
        CardView1.Columns(0).Visible = False
        CardView1.Columns(1).Visible = False
        CardView1.Columns(2).Visible = False
        CardView1.Columns(3).Visible = False
        CardView1.Columns(4).Visible = False
        CardView1.Columns(5).Visible = False
        CardView1.Columns(6).Visible = False

        NumberOfFiles = 0


        SetFormat(X1, "######0")
        SetFormat(X2, "######0")
        SetFormat(Y1, "##0.000#####")
        SetFormat(Y2, "##0.000#####")

        ChartPNGobj.Visible = False
        ChartPNGobj.init(MarkerFormObj)
        ' From here on, UpdateAll is allowed to redraw.
        isInitialized = True

        ChoiceLyneStyle.SelectedIndex = 0

    End Sub

#End Region

#Region "Draw"

    ''' <summary>
    ''' Set up numerical X and Y scale
    ''' </summary>
    Private Sub setScale(ByRef seriesObj As Series)

        ' The argument comes from the data member named "Y" and the value from the one named "X",
        ' exactly as written.
        seriesObj.ArgumentScaleType = ScaleType.Numerical
        seriesObj.ArgumentDataMember = "Y"
        seriesObj.ValueScaleType = ScaleType.Numerical
        seriesObj.ValueDataMembers.AddRange(New [String]() {"X"})

    End Sub

    ''' <summary>
    ''' Draw series in custum mode
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub chartControl1_CustomDrawSeriesPoint(sender As Object, e As CustomDrawSeriesPointEventArgs) Handles Chart.CustomDrawSeriesPoint

        ' Marker series get their point labels from the marker form's labels; every other series
        ' keeps its default label.
        If e.Series.Name = "Mark 1" Then e.LabelText = MarkerFormObj.Label1.Text
        If e.Series.Name = "Mark 2" Then e.LabelText = MarkerFormObj.Label2.Text
        If e.Series.Name = "Mark 3" Then e.LabelText = MarkerFormObj.Label3.Text

    End Sub

#End Region

#Region "CDF file load"

    ''' <summary>
    ''' Builds the path of the CDF expected inside the XML's output folder. For "C:\run\set.xml",
    ''' the name becomes "set.CDF", the rebuilt path "C:\run\set.xml\" loses ".xml" to give
    ''' "C:\run\set\", and the result is "C:\run\set\set.CDF". Replace is case-sensitive and acts on
    ''' every ".xml" in the path.
    ''' </summary>
    Private Function getCDFfilePath(XMLfilepath As String) As String

        Dim filenameCDF As String
        Dim filenameXML As String
        Dim filepath As String
        Dim pathSplit As String()

        pathSplit = XMLfilepath.Split("\")
        filenameCDF = pathSplit(pathSplit.Count - 1)
        filenameCDF = filenameCDF.Replace(".xml", ".CDF")
        filepath = ""
        For ii = 0 To pathSplit.Count - 1
            filepath = filepath & pathSplit(ii) & "\"
        Next
        filenameXML = filepath.Replace(".xml", "")
        filenameXML = filenameXML & filenameCDF

        Return filenameXML

    End Function

    ''' <summary>
    ''' For "C:\run\set.xml" this returns "C:\run\set\", the same folder that getCDFfilePath uses.
    ''' </summary>
    Private Function getXmlOutputFolderPath(XMLfilepath As String) As String

        Dim filenameXML As String

        filenameXML = XMLfilepath.Replace(".xml", "")
        filenameXML = filenameXML & "\"

        Return filenameXML

    End Function

    ''' <summary>
    ''' Open a new CDF file and load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click

        ' Collects CDF paths from the selected files, validates each one, adds a table row and a
        ' series for every valid file, then rebuilds the chart with all the series.
        Dim openFileDialog As New OpenFileDialog()
        Dim numberPoints As Integer = 0
        Dim numberPars As Integer = 0
        Dim criteria As String = ""
        Dim filenameCDF As String
        Dim pathSplit As String()
        Dim Csv_Array As String()
        Dim filenamesCDFcollector As New List(Of String)
        Dim XMLfolderpath As String


        openFileDialog.Title = "Open File Dialog"
        openFileDialog.Filter = "CDF or SETFILE (*.CDF;*.xml) | *.CDF;*.xml"
        openFileDialog.FilterIndex = 2
        openFileDialog.RestoreDirectory = False
        openFileDialog.Multiselect = True
        ' askTypeOfCDF makes the result-type question appear at most once per click; the answer is
        ' then reused for every later XML file in the same selection.
        Dim askTypeOfCDF As Boolean = False
        Dim nameOK As Boolean = True
        Dim typeOfResults As String = "AGGREGATED"
        Dim subsetcheck As String

        If openFileDialog.ShowDialog() = DialogResult.OK Then

            For i = 0 To openFileDialog.FileNames.Count - 1


                If getExtension(openFileDialog.FileNames(i)) = ".xml" Then

                    XMLfolderpath = getXmlOutputFolderPath(openFileDialog.FileNames(i))
                    Try
                        ' If the folder cannot be read, a one-element array is used instead, so
                        ' the count is 1 and the expected single CDF path is added.
                        Csv_Array = Directory.GetFiles(XMLfolderpath, "*.CDF")
                    Catch ex As Exception
                        Csv_Array = {""}
                    End Try

                    ' Only folders holding two or more CDF files are filtered by type; with zero
                    ' or one file, the expected aggregated path is added without checking.
                    If Csv_Array.Count > 1 Then

                        If Not askTypeOfCDF Then

                            askTypeOfCDF = True
                            Dim MsgForm1 = New MsgPopUp4Btn("Multiple .CDF files found" & vbCrLf & "Select results types to be loaded")
                            MsgForm1.ShowDialog() ' Show window MsgBoxForm1 modally

                            ' Yes loads all types, No loads aggregated and subset files, OK loads
                            ' subsets only, and Cancel loads aggregated only; any other result
                            ' keeps the "AGGREGATED" default.
                            If MsgForm1.DialogResult = DialogResult.Yes Then
                                typeOfResults = "ALL"
                                MsgForm1.Dispose()
                            ElseIf MsgForm1.DialogResult = DialogResult.No Then
                                typeOfResults = "AGGREGATEDandSUBSET"
                                MsgForm1.Dispose()
                            ElseIf MsgForm1.DialogResult = DialogResult.OK Then
                                typeOfResults = "SUBSET"
                                MsgForm1.Dispose()
                            ElseIf MsgForm1.DialogResult = DialogResult.Cancel Then
                                typeOfResults = "AGGREGATED"
                                MsgForm1.Dispose()
                            End If

                        End If


                        For k = 0 To Csv_Array.Count - 1
                            ' Each CDF in the folder is classified against the XML name: the same
                            ' base name is aggregated, a name containing "SUBSET" is a subset, and
                            ' anything else is a single link.
                            subsetcheck = getTypeOfCDF(GetFilenameFromFilePath(openFileDialog.FileNames(i)), GetFilenameFromFilePath(Csv_Array(k)))

                            If subsetcheck = "AGGREGATED" Then

                                If (typeOfResults = "AGGREGATED" Or typeOfResults = "AGGREGATEDandSUBSET" Or typeOfResults = "ALL") Then
                                    filenamesCDFcollector.Add(Csv_Array(k))
                                End If

                            ElseIf subsetcheck = "SUBSET" Then

                                If (typeOfResults = "SUBSET" Or typeOfResults = "AGGREGATEDandSUBSET" Or typeOfResults = "ALL") Then
                                    filenamesCDFcollector.Add(Csv_Array(k))
                                End If

                            ElseIf subsetcheck = "SINGLE LINK" Then
                                If typeOfResults = "ALL" Then
                                    filenamesCDFcollector.Add(Csv_Array(k))
                                End If

                            End If

                        Next

                    Else

                        filenamesCDFcollector.Add(getCDFfilePath(openFileDialog.FileNames(i)))

                    End If


                Else

                    ' A CDF picked directly is loaded as it is, without any type filtering.
                    filenamesCDFcollector.Add(openFileDialog.FileNames(i))

                End If

            Next

            Dim currentFilenameCDF As String
            For ii = 0 To filenamesCDFcollector.Count - 1

                currentFilenameCDF = filenamesCDFcollector(ii)
                ' numberPars, numberPoints and criteria are ByRef outputs, refilled for each valid
                ' file before the row is written; invalid files show a warning and get no row.
                If CheckCDF(currentFilenameCDF, numberPars, numberPoints, criteria) Then

                    FilesTable.Rows.Add()
                    With FilesTable.Rows.Item(FilesTable.Rows.Count - 1)
                        pathSplit = currentFilenameCDF.Split("\")
                        filenameCDF = pathSplit(pathSplit.Count - 1)
                        .Item("Name") = filenameCDF.Replace(".CDF", "")

                        ' Only sets a flag here, so a single warning is shown after all files are
                        ' processed.
                        If CType(.Item("Name"), String).Length > MaxNameLength Then
                            nameOK = False
                        End If

                        .Item("DisplayName") = .Item("Name")
                        .Item("Filepath") = currentFilenameCDF
                        .Item("Points") = numberPoints
                        .Item("Pars") = numberPars
                        .Item("Criteria") = criteria
                        .Item("Scale") = 100
                        NumberOfFiles = FilesTable.Rows.Count
                        ' The series is created at index NumberOfFiles - 1, which is the index of
                        ' the row just added, keeping the pairing used by UpdateAll.
                        SeriesList.Add(New Series(.Item("DisplayName").ToString, ViewType.Line))
                        ' The colour is chosen by file position, so the first file gets
                        ' getColor(0).
                        CType(SeriesList(NumberOfFiles - 1).View, LineSeriesView).Color = getColor(NumberOfFiles - 1)
                        CType(SeriesList(NumberOfFiles - 1).View, LineSeriesView).LineStyle.LineJoin = Drawing2D.LineJoin.Round
                        CType(SeriesList(NumberOfFiles - 1).View, LineSeriesView).LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.Solid
                        CType(SeriesList(NumberOfFiles - 1).View, LineSeriesView).LineStyle.Thickness = 2
                        CType(SeriesList(NumberOfFiles - 1).View, LineSeriesView).LineMarkerOptions.BorderVisible = False
                        CType(SeriesList(NumberOfFiles - 1).View, LineSeriesView).LineMarkerOptions.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Empty

                        SeriesList(NumberOfFiles - 1).CheckableInLegend = False

                        ' UpdateAll replaces this pattern with the "SIM n" form on every redraw.
                        SeriesList(NumberOfFiles - 1).CrosshairLabelPattern = NumberOfFiles.ToString & " Prob.: {V:0.00000 \%}"


                    End With

                End If

            Next


            If nameOK = False Then

                Dim MsgForm1 = New MsgPopUp("WARNING!" & vbCrLf & "The length of one or more filenames exceeds 55 characters" & vbCrLf &
                                            "The name will be truncated in the legend")
                MsgForm1.ShowDialog() ' Show window MsgBoxForm1 modally

                MsgForm1.Dispose()

            End If


            'If file is OK
            If filenamesCDFcollector.Count > 0 Then

                ' All series are re-added in list order inside one BeginUpdate/EndUpdate block,
                ' and the markers are added after the data series.
                Chart.Series.Clear()
                Chart.Series.BeginUpdate()

                For ii = 0 To SeriesList.Count - 1
                    Chart.Series.Add(SeriesList(ii))
                Next

                MarkerFormObj.addMarker()

                Chart.Series.EndUpdate()
                NumberOfFiles = FilesTable.Rows.Count
                ' Focuses the last row, the most recent valid file, and records it as the selected
                ' file before the criteria and the chart are refreshed.
                CardView1.FocusedRowHandle = NumberOfFiles - 1
                SelectedFile = CardView1.FocusedRowHandle
                SetFocusedCDFfile()
                SetCriteriaConstraint()

                UpdateAll()

            End If

        End If


    End Sub

    ''' <summary>
    ''' Both comparisons are case-sensitive, so "set.xml" with "set.CDF" is aggregated, but
    ''' "set.XML" falls through to the subset or single-link test.
    ''' </summary>
    Private Function getTypeOfCDF(xmlname As String, cdfname As String) As String

        If xmlname.Replace(".xml", "") = cdfname.Replace(".CDF", "") Then
            Return "AGGREGATED"
        Else
            If cdfname.Contains("SUBSET") Then
                Return "SUBSET"
            Else
                Return "SINGLE LINK"
            End If
        End If

    End Function


    Private Function CheckCDF(filepath As String, ByRef NumberOfPars As Integer, ByRef NumberOfPoints As Integer, ByRef Criteria As String) As Boolean

        Dim sr As StreamReader
        Dim Contentstring As String
        Dim Counter As Integer
        Dim res As Boolean = False
        Dim LineOfText() As String
        Dim ParameterCounter As Integer

        If File.Exists(filepath) Then
            Try
                sr = New StreamReader(filepath)

                Criteria = sr.ReadLine()
                Contentstring = sr.ReadLine()
                Contentstring = sr.ReadLine()

                If (Contentstring IsNot Nothing) Then
                    LineOfText = Split(Contentstring, ",")
                    For i = 0 To LineOfText.Length - 1
                        If LineOfText(i) <> "" Then
                            ParameterCounter = ParameterCounter + 1
                        End If
                    Next
                End If

                Counter = 1
                While sr.Peek <> -1
                    Contentstring = sr.ReadLine()
                    Counter = Counter + 1
                End While

                NumberOfPoints = Counter
                ' Three columns per parameter: 15 fields give 5 parameters, while 7 fields give
                ' 2.33, which CInt rounds to 2.
                NumberOfPars = CInt(ParameterCounter / 3)
                sr.Close()
                res = True

            Catch ex As Exception
                If sr IsNot Nothing Then sr.Close()
                Dim MsgForm = New MsgPopUp("WARNING!" & vbCrLf & "File is not valid")
                MsgForm.ShowDialog() ' Show window MsgBoxForm1 modally

                MsgForm.Dispose()
                res = False
            End Try
        Else

            Dim MsgForm = New MsgPopUp("WARNING!" & vbCrLf & "File is not valid")
            MsgForm.ShowDialog() ' Show window MsgBoxForm1 modally

            MsgForm.Dispose()
            res = False
        End If

        Return res

    End Function


#End Region

#Region "Update"

    ''' <summary>
    ''' Does nothing before InitChart finishes. Afterwards it rebuilds the title, the axis unit and
    ''' the crosshair text, then refreshes every series and finally the scale and legend.
    ''' </summary>
    Public Sub UpdateAll()

        If isInitialized Then

            Dim crosshairText As String = ""
            Dim chartTitle As String = ""
            ' The unit is "dB" except for Io, whose unit follows the reference-bandwidth
            ' selection.
            Dim xUnitOfMeasure As String = "dB"
            Dim shortParameter As String = ""

            shortParameter = ParameterToShow

            If ParameterToShow = "Io" Then
                xUnitOfMeasure = getIoRefBW_unitmeasure(REFERENCEbw.SelectedIndex)
            End If

            ' Index 1 titles the chart against total simulation time, and index 0 against contact
            ' time.
            If CONTACTvsSIMULATION.SelectedIndex = 1 Then chartTitle = shortParameter & " Cumulative Probability wrt Total Simulation Time"
            If CONTACTvsSIMULATION.SelectedIndex = 0 Then chartTitle = shortParameter & " Cumulative Probability wrt Contact Time"

            ' The crosshair header shows the argument with two decimals followed by the unit, for
            ' example "Io: {A:  ###0.00 dB}".
            crosshairText = shortParameter & ": {A:  ###0.00 " & xUnitOfMeasure & "}"
            diagram.AxisX.Title.Text = xUnitOfMeasure
            Chart.CrosshairOptions.GroupHeaderPattern = crosshairText
            Chart.Titles(0).Text = chartTitle
            Chart.CrosshairOptions.CrosshairLabelMode = CrosshairLabelMode.ShowCommonForAllSeries

            If ParameterToShow = "Io" Then
                ' The reference bandwidth affects only Io, so the selector is enabled only for Io.
                REFERENCEbw.Enabled = True
            Else
                REFERENCEbw.Enabled = False
            End If

            Chart.Series.BeginUpdate()

            For ii = 0 To NumberOfFiles - 1
                ' Series are renamed from DisplayName each time, so edits to the table show up in
                ' the legend on the next update.
                SeriesList(ii).Name = STRParameterToString(FilesTable.Rows(ii), "DisplayName")
                SeriesList(ii).CrosshairLabelPattern = "SIM " & (ii + 1).ToString & "  Prob: {V:0.00000 \%}"
                UpdateSeriesValues(ii)
            Next

            Chart.Series.EndUpdate()
            AdjustChartScale()
            SetLegend()

        End If

    End Sub

    ''' <summary>
    ''' Refills the series at index by loading its CDF and converting the three columns of the
    ''' selected parameter; if the parameter is absent, the series is left empty.
    ''' </summary>
    Private Sub UpdateSeriesValues(index As Integer)

        Dim x As Single = 0
        Dim numberOfPoints As Integer = 0
        Dim numberOfPars As Integer = 0
        Dim id As Integer = -99
        SeriesList(index).Points.Clear()
        SeriesList(index).Points.BeginUpdate()

        If ParameterToShow = "Io" Then
            ' For Io, the value from getIoRefBW_value minus 30 is passed on as x; for every other
            ' parameter x stays 0.
            x = CSng(getIoRefBW_value(REFERENCEbw.SelectedIndex)) - 30
        End If

        ' CTorST is set from CONTACTvsSIMULATION before LoadCDF is called.
        If CONTACTvsSIMULATION.SelectedIndex = 0 Then CTorST = "CT"
        If CONTACTvsSIMULATION.SelectedIndex = 1 Then CTorST = "ST"

        Dim DataArray(,) As Single
        If LoadCDF(index, DataArray, numberOfPoints, numberOfPars) Then

            ' id is the first of the three columns of the chosen parameter. Parameter counts other
            ' than 1, 2, 3 or 5, and parameters missing from a file, leave id at -99.
            Select Case numberOfPars

                Case 1 'Only Io
                    If ParameterToShow = "Io" Then id = 0

                Case 2 'Only Io, C/Io
                    If ParameterToShow = "Io" Then id = 0
                    If ParameterToShow = "No/Io" Then id = 3

                Case 3 'Io, C/Io, C/(I+No)
                    If ParameterToShow = "Io" Then id = 0
                    If ParameterToShow = "No/Io" Then id = 3
                    If ParameterToShow = "Ca/(N+I)" Then id = 6

                Case 5 'Io, C/Io, C/I, Es/No+Io, C/(I+N)
                    If ParameterToShow = "Io" Then id = 0
                    If ParameterToShow = "No/Io" Then id = 3
                    If ParameterToShow = "C/I" Then id = 6
                    If ParameterToShow = "Es/(No+Io)" Then id = 9
                    If ParameterToShow = "Ca/(N+I)" Then id = 12

            End Select

            Dim SF As Double
            Dim newSF As Double = 1
            SF = DBLParameterToDBL(FilesTable.Rows(index), "Scale")
            ' Only a Scale strictly between 0 and 100 becomes a fraction: 50 gives 0.5, while 0,
            ' 100 or any larger value give 1.
            If SF > 0 And SF < 100 Then newSF = SF / 100

            ' Columns id to id+2 must exist; for example, id 12 needs an upper bound of at least
            ' 14, which means 15 columns.
            If ((DataArray).GetUpperBound(1) >= (id + 2)) And id > -99 Then
                ConvertAndWriteCDF(DataArray,
                                   id,
                                   numberOfPoints,
                                   x,
                                   SeriesList(index),
                                   newSF)
            End If

        End If

        ' The update block is closed on every path, including when loading fails and the series
        ' stays empty.
        SeriesList(index).Points.EndUpdate()

    End Sub


#End Region

End Class
