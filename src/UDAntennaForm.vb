' Hosts an editor for a user-designed antenna pattern, a table of angle and gain pairs, and plots
' it in a chart. Every grid edit, row change or load runs refreshChart, which checks the table
' with ValidateTABLE, rebuilds UDAList and redraws the points and a quarter-degree interpolated
' curve from getUDGain. Patterns move in and out as "angle ; angle" and "gain ; gain" strings
' through GetAngleGain and SetAngleGain, or as files in a keyword format or an older two-line
' format. Two radio buttons hold the pointing mode. They are kept mutually exclusive and are read
' and written by the file routines and by GetPointing and SetPointing.
Imports System.IO
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class UDAntennaForm
    ''' <summary>
    ''' Backing store for the grid. Column 0 is the angle and column 1 is the gain, and the code
    ''' reads both by position.
    ''' </summary>
    Dim UDAtable As New DataTable
    Dim PatternSeries As Series
    Dim PatternPointsSeries As Series
    ''' <summary>
    ''' Guards refreshChart. It stays False while the grid is built, so grid events raised then do
    ''' nothing before the chart series exist.
    ''' </summary>
    Dim Initialized As Boolean = False
    ''' <summary>
    ''' Snapshot of the table as {angle, gain} arrays. It is rebuilt only when the table passes
    ''' validation and is the sole input of getUDGain.
    ''' </summary>
    Dim UDAList As New List(Of Double())

    Sub New()
        InitializeComponent()
        InitAntennaPattern()
    End Sub

#Region "INIT CHART"

    ''' <summary>
    ''' Grid setup adds a row and raises grid events before InitChart creates the series.
    ''' Initialized is set only afterwards, and it must be True before the final refreshChart call,
    ''' which otherwise returns at once.
    ''' </summary>
    Private Sub InitAntennaPattern()
        If Not Initialized Then
            initColorList()

            InitGrid()
            InitChart()
            WarningLabel.BackColor = Color.DarkRed
            WarningLabel.ForeColor = Color.White
            AntennaPattern.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
            Initialized = True

            PatternSeries.CrosshairLabelPattern = "Gain: {V:###0.00 dBi}"
            AntennaPattern.CrosshairOptions.GroupHeaderPattern = "Angle: {A:####0.00 deg}"
            PatternPointsSeries.CrosshairLabelPattern = "Gain: {V:###0.00 dBi}"
            refreshChart()
        End If
    End Sub

    ''' <summary>
    ''' Seeds the table with one valid row (0 deg, 20 dBi) so the form opens with a pattern that
    ''' passes ValidateTABLE. The column names double as the grid captions.
    ''' </summary>
    Private Sub InitGrid()

        Me.UDAtable.Columns.Add("ANGLE [deg]", GetType(Double))
        Me.UDAtable.Columns.Add("GAIN [dBi]", GetType(Double))
        GridControl1.DataSource = UDAtable

        GridView1.PopulateColumns()
        GridView1.Columns(0).OptionsColumn.ReadOnly = False
        GridView1.Columns(1).OptionsColumn.ReadOnly = False
        GridView1.Columns(0).OptionsColumn.AllowFocus = True
        GridView1.Columns(1).OptionsColumn.AllowFocus = True
        UDAtable.Rows.Add()

        UDAtable.Rows(0)(UDAtable.Columns(0).ColumnName) = 0
        UDAtable.Rows(0)(UDAtable.Columns(1).ColumnName) = 20
        GridView1.Columns(0).Caption = UDAtable.Columns(0).ColumnName
        GridView1.Columns(1).Caption = UDAtable.Columns(1).ColumnName


    End Sub

    ''' <summary>
    ''' Fixes the X axis to 0–180 degrees, which matches the sweep drawn by refreshChart. The (0,0)
    ''' points added here are placeholders that the first refresh clears.
    ''' </summary>
    Private Sub InitChart()
        ' configure main graph
        AntennaPattern.RefreshDataOnRepaint = False
        AntennaPattern.CacheToMemory = True
        AntennaPattern.RuntimeHitTesting = False

        ' Two series draw one pattern: a dashed line for the interpolated curve and circle markers
        ' for the raw table rows.
        PatternSeries = New Series("USER-DESIGNED ANTENNA", ViewType.Line) 'new series
        PatternPointsSeries = New Series("USER-DESIGNED ANTENNA - Points", ViewType.Point) 'new series
        AntennaPattern.Series.Add(PatternSeries) 'add to graph
        PatternSeries.Points.AddPoint(0, 0)
        CType(PatternSeries.View, LineSeriesView).LineStyle.DashStyle = DashStyle.Dash
        CType(PatternSeries.View, LineSeriesView).Color = Color.DarkBlue
        PatternSeries.ArgumentScaleType = ScaleType.Numerical 'numerical type
        PatternSeries.ArgumentDataMember = "Angle"
        PatternSeries.ValueScaleType = ScaleType.Numerical
        PatternSeries.ValueDataMembers.AddRange(New String() {"Gain"})

        AntennaPattern.Series.Add(PatternPointsSeries) 'add to graph
        PatternPointsSeries.ArgumentScaleType = ScaleType.Numerical 'numerical type
        PatternPointsSeries.ArgumentDataMember = "Angle"
        PatternPointsSeries.ValueScaleType = ScaleType.Numerical
        PatternPointsSeries.ValueDataMembers.AddRange(New String() {"Gain"})
        PatternPointsSeries.Points.AddPoint(0, 0)

        CType(PatternPointsSeries.View, PointSeriesView).PointMarkerOptions.FillStyle.FillMode = FillMode.Solid
        CType(PatternPointsSeries.View, PointSeriesView).Color = Color.White
        CType(PatternPointsSeries.View, PointSeriesView).PointMarkerOptions.BorderVisible = True
        CType(PatternPointsSeries.View, PointSeriesView).PointMarkerOptions.Size = 6
        CType(PatternPointsSeries.View, PointSeriesView).PointMarkerOptions.Kind = MarkerKind.Circle
        CType(PatternPointsSeries.View, PointSeriesView).PointMarkerOptions.BorderColor = Color.DarkRed

        Dim PATTERNDiagram As XYDiagram = CType(AntennaPattern.Diagram, XYDiagram)
        PATTERNDiagram.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        PATTERNDiagram.AxisX.Title.Alignment = StringAlignment.Center
        PATTERNDiagram.AxisX.Title.Text = "Angle off-set [deg]"
        PATTERNDiagram.AxisX.Title.Font = New Font("Tahoma", 9)

        PATTERNDiagram.EnableAxisXZooming = True
        ' With WholeRange.Auto off and both ranges pinned to 0–180, zooming on X stays inside that
        ' span.
        PATTERNDiagram.AxisX.WholeRange.Auto = False
        PATTERNDiagram.AxisX.VisualRange.Auto = True
        PATTERNDiagram.AxisX.WholeRange.SideMarginsValue = 0
        PATTERNDiagram.AxisX.VisualRange.MaxValue = 180
        PATTERNDiagram.AxisX.VisualRange.MinValue = 0
        PATTERNDiagram.AxisX.WholeRange.MaxValue = 180
        PATTERNDiagram.AxisX.WholeRange.MinValue = 0


        PATTERNDiagram.AxisY.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
        PATTERNDiagram.AxisY.Title.Alignment = StringAlignment.Center
        PATTERNDiagram.AxisY.Title.Text = "Gain [dBi]"
        PATTERNDiagram.AxisY.Title.Font = New Font("Tahoma", 9)

        AntennaPattern.Legend.UseCheckBoxes = True

        PATTERNDiagram.EnableAxisXScrolling = False
        PATTERNDiagram.EnableAxisYZooming = False
        PATTERNDiagram.EnableAxisYScrolling = False
        PATTERNDiagram.EnableAxisYZooming = False
        PATTERNDiagram.AxisX.GridLines.Visible = True
    End Sub


    ''' <summary>
    ''' Both series are cleared before validation, so an invalid table leaves the chart empty.
    ''' BeginUpdate and EndUpdate batch the point changes into one redraw.
    ''' </summary>
    Private Sub refreshChart()
        If Initialized Then
            PatternSeries.Points.BeginUpdate()
            PatternPointsSeries.Points.BeginUpdate()
            PatternSeries.Points.Clear()
            PatternPointsSeries.Points.Clear()

            If ValidateTABLE() Then
                UDAList.Clear()
                ' Any exception is swallowed, and points added before it remain plotted.
                Try
                    Dim DegAngle As Double
                    For j = 0 To UDAtable.Rows.Count - 1
                        UDAList.Add(New Double() {UDAtable.Rows(j)(0), UDAtable.Rows(j)(1)})
                        Me.PatternPointsSeries.Points.AddPoint(UDAtable.Rows(j)(0), UDAtable.Rows(j)(1))
                    Next

                    ' Angle/4 is turned into radians and straight back to degrees, so the curve is
                    ' sampled from 0 to 180 deg in 0.25-degree steps, 721 points in all. For
                    ' example, Angle = 2 gives 0.5 deg.
                    For Angle = 0 To 720
                        DegAngle = (Angle / 4) / (180 / Math.PI)
                        Me.PatternSeries.Points.Add(New SeriesPoint(DegAngle * (180 / Math.PI), New Double() {getUDGain(DegAngle * (180 / Math.PI))}))
                    Next
                Catch ex As Exception

                End Try

            End If

            PatternSeries.Points.EndUpdate()
            PatternPointsSeries.Points.EndUpdate()

        End If
    End Sub

    ''' <summary>
    ''' Finds the interval [angle k-1, angle k) that holds the angle and interpolates linearly on
    ''' the dB values. With rows (0,20) and (10,10), angle 4 gives 20 + (10-20)*(4-0)/(10-0) = 16.
    ''' ValidateTABLE makes the angles strictly increasing, so at most one interval matches. An
    ''' angle in no interval takes the last row's gain, and an empty UDAList gives 0.
    ''' </summary>
    Private Function getUDGain(Angle As Double) As Double
        Dim gain As Double = 0
        Dim Found As Boolean = False
        If UDAList.Count > 0 Then
            For k = 1 To UDAList.Count - 1
                If Angle >= UDAList(k - 1)(0) And Angle < UDAList(k)(0) Then 'get gain
                    gain = UDAList(k - 1)(1) + (UDAList(k)(1) - UDAList(k - 1)(1)) * (Angle - UDAList(k - 1)(0)) / (UDAList(k)(0) - UDAList(k - 1)(0))
                    Found = True
                End If
            Next
            If Not Found Then 'angle is greater than all angle values
                gain = UDAList(UDAList.Count - 1)(1)
            End If
        End If

        Return gain
    End Function

    ''' <summary>
    ''' Returns the largest gain cell as parsed by getDBLfromTEXT. It gives -999 when the table has
    ''' no rows, and a parse exception stops the scan with the maximum found so far.
    ''' </summary>
    Public Function getMaxgain() As Double
        Dim maxGain As Double = -999
        Try
            For j = 0 To UDAtable.Rows.Count - 1
                If getDBLfromTEXT(UDAtable.Rows(j)(1).ToString) > maxGain Then
                    maxGain = getDBLfromTEXT(UDAtable.Rows(j)(1).ToString)
                End If
            Next
        Catch ex As Exception

        End Try
        Return maxGain
    End Function

#End Region

#Region "LOAD and SAVE"

    ''' <summary>
    ''' The form only hides, so the table and pointing state survive for the next show and for
    ''' GetAngleGain and GetPointing.
    ''' </summary>
    Private Sub AcceptData_Click(sender As Object, e As EventArgs) Handles AcceptData.Click
        If ValidateTABLE() Then
            Hide()
        End If
    End Sub

    ''' <summary>
    ''' Builds the strings read back by SetAngleGain, e.g. rows (0,20),(10,5) give "0.00 ; 10.00"
    ''' and "20.00 ; 5.00". The enUS culture keeps the decimal point a dot, so ";" stays the only
    ''' separator. With an empty table the ByRef strings are left as passed in.
    ''' </summary>
    Public Sub GetAngleGain(ByRef AngleString As String, ByRef GainString As String)
        Dim Angle As Double
        Dim Gain As Double
        Try
            For j = 0 To UDAtable.Rows.Count - 1
                Angle = UDAtable.Rows(j)(0)
                Gain = UDAtable.Rows(j)(1)
                If j = 0 Then
                    AngleString = Angle.ToString("###0.00", culture_enUS)
                    GainString = Gain.ToString("###0.00", culture_enUS)
                End If
                If j > 0 Then
                    AngleString = AngleString + " ; " + Angle.ToString("###0.00", culture_enUS)
                    GainString = GainString + " ; " + Gain.ToString("###0.00", culture_enUS)
                End If
            Next
        Catch ex As Exception
            Dim MSR As New MsgPopUp("WARNING!" + vbNewLine + "ERROR DURING RETRIEVAL OF UDA VALUES")
            MSR.ShowDialog()
            MSR.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' The angle and gain strings are split on ";" and paired by index. A gain list shorter than
    ''' the angle list throws partway through, which raises the warning popup and leaves the rows
    ''' added so far in the table.
    ''' </summary>
    Public Sub SetAngleGain(AngleString As String, GainString As String)
        Try
            Dim AngleList As List(Of Double) = getDoubleList(AngleString, ";"c)
            Dim GainList As List(Of Double) = getDoubleList(GainString, ";"c)

            UDAtable.Rows.Clear()
            For j = 0 To AngleList.Count - 1
                UDAtable.Rows.Add()
                UDAtable.Rows(j).SetField(UDAtable.Columns(0).ColumnName, AngleList(j))
                UDAtable.Rows(j).SetField(UDAtable.Columns(1).ColumnName, GainList(j))
            Next
            refreshChart()

        Catch ex As Exception
            Dim MSR As New MsgPopUp("WARNING!" + vbNewLine + "ERROR DURING SETTING OF UDA VALUES")
            MSR.ShowDialog()
            MSR.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' The extension is the text after the last dot, compared case-sensitively with "txt" and
    ''' "csv". The file is opened once by checkUDAfile to detect and check its format, then opened
    ''' again to fill the table.
    ''' </summary>
    Private Sub LoadUDA()
        'SELECT FILE AND LOAD
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Title = "Open File Dialog"
        openFileDialog1.InitialDirectory = UDAFolder
        openFileDialog1.Filter = "UDA files (*.txt; *.csv) | *.txt; *.csv"
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True
        If (openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            Try
                Dim Ext As String = openFileDialog1.FileName.Split(".".ToCharArray)(openFileDialog1.FileName.Split(".".ToCharArray).Count - 1)
                If Ext <> "txt" And Ext <> "csv" Then
                    Dim MSR2 As New MsgPopUp("WARNING!" + vbNewLine + "FILE NOT VALID")
                    MSR2.ShowDialog()
                    MSR2.Dispose()
                    Exit Sub
                End If
                Dim isNEW As Boolean = False
                If checkUDAfile(openFileDialog1.FileName, isNEW) Then
                    Dim oread As StreamReader = New StreamReader(openFileDialog1.FileName)
                    Try
                        If isNEW Then
                            FillTableNEWfile(oread)
                        End If
                        If Not isNEW Then
                            FillTableOLDfile(oread)
                        End If
                    Finally
                        oread.Close()
                    End Try
                Else
                    Dim MSR2 As New MsgPopUp("WARNING!" + vbNewLine + "FILE NOT VALID")
                    MSR2.ShowDialog()
                    MSR2.Dispose()
                End If
            Catch ex As Exception
                Dim MSR As New MsgPopUp("WARNING!" + vbNewLine + "FILE FORMAT NOT VALID")
                MSR.ShowDialog()
                MSR.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Scans the whole file without changing the form. In the keyword format it needs both a
    ''' POINTING line with a known mode and an ANGLE header line. The old format only needs at least
    ''' two lines. isNEW reports which reader to use.
    ''' </summary>
    Public Function checkUDAfile(filename As String, ByRef isNEW As Boolean) As Boolean
        Dim check As Boolean = True
        'new format check
        Dim oread As StreamReader = New StreamReader(filename)
        Dim readList As New List(Of String)
        Dim findWord As Boolean = True
        Dim pointingFound As Boolean = False
        Dim angleGainFound As Boolean = False

        Try
            readList = readStringList(oread, " "c)
            ' The first whitespace token of the first line decides the format. A 4-character
            ' non-numeric token, such as "USER" from the header SaveUDA writes, means the new keyword format.
            ' Anything else is read as the old two-line format.
            If readList(0).Count = 4 And Not Double.TryParse(readList(0), Globalization.NumberStyles.Float, culture_enUS, 0) Then 'new file
                isNEW = True
                While findWord
                    readList = readStringList(oread, " "c)

                    If readList.Count > 0 Then
                        If readList(0) = "POINTING" Then
                            ' readList(2) is the third token, e.g. "STEERABLE" in "POINTING =
                            ' STEERABLE". Commas are stripped before the comparison.
                            If readList(2).Replace(",", "") <> "EARTH-CENTER" And readList(2).Replace(",", "") <> "DIRECTIONAL" And readList(2).Replace(",", "") <> "STEERABLE" Then
                                check = False
                            End If
                            pointingFound = True
                        End If
                        If readList(0) = "ANGLE" Then
                            angleGainFound = True
                        End If
                    End If
                    If oread.Peek() = -1 Then 'end file
                        findWord = False
                    End If
                End While
                If Not pointingFound Or Not angleGainFound Then
                    check = False
                End If
            Else 'old file
                isNEW = False
                Dim countrow As Integer = 0
                While oread.Peek <> -1
                    ' read a line
                    Dim linedata As String = oread.ReadLine()
                    countrow = countrow + 1
                End While
                If countrow < 2 Then
                    check = False
                End If
            End If
        Finally
            oread.Close()
        End Try

        Return check
    End Function

    Public Sub FillTableOLDfile(ByRef oread As StreamReader)
        Dim anglestring As String = " "
        Dim gainString As String = " "
        anglestring = oread.ReadLine()
        gainString = oread.ReadLine()

        If oread.Peek <> -1 Then
            Dim pointing As String = oread.ReadLine()
            If pointing = "Earth Centre" Then
                EarthCentreBtn.Checked = True
            End If
            If pointing = "Directional" Then
                SteerableBtn.Checked = True
            End If
        End If

        oread.Close()

        SetAngleGain(anglestring, gainString)

    End Sub

    ''' <summary>
    ''' Skips keyword lines, applying POINTING when found, until the line starting with "ANGLE".
    ''' Every later line is then read as comma-separated "angle,gain" values. This is the layout
    ''' SaveUDA writes. If no ANGLE line is reached, the table is kept as it was.
    ''' </summary>
    Public Sub FillTableNEWfile(ByRef oread As StreamReader)
        Dim readList As New List(Of String)
        Dim readListDouble As New List(Of Double)
        Dim findWord As Boolean = True
        Dim angleGainFound As Boolean = False

        While findWord
            readList = readStringList(oread, " "c)

            If readList.Count > 0 Then
                If readList(0) = "POINTING" Then
                    If readList(2).Replace(",", "") = "EARTH-CENTER" Then
                        EarthCentreBtn.Checked = True
                    End If
                    If readList(2).Replace(",", "") = "DIRECTIONAL" Or readList(2).Replace(",", "") = "STEERABLE" Then
                        SteerableBtn.Checked = True
                    End If
                End If
                If readList(0) = "ANGLE" Then
                    angleGainFound = True
                    findWord = False
                End If
            End If
            If oread.Peek() = -1 Then 'end file
                findWord = False
            End If
        End While
        If angleGainFound Then
            UDAtable.Rows.Clear()

            Dim countrow As Integer = 0
            While oread.Peek <> -1
                ' read a line
                readListDouble = readDoubleList(oread, ","c)
                ' Rows are addressed by countrow because the table was cleared above, so the new
                ' row's index equals the count of rows read.
                UDAtable.Rows.Add()
                UDAtable.Rows(countrow).SetField(UDAtable.Columns(0).ColumnName, readListDouble(0))
                UDAtable.Rows(countrow).SetField(UDAtable.Columns(1).ColumnName, readListDouble(1))
                countrow = countrow + 1
            End While

        End If
        oread.Close()
        refreshChart()
    End Sub

    ''' <summary>
    ''' Saving is allowed only for a valid table. The first line begins with a four-letter word,
    ''' which checkUDAfile treats as the keyword format. Then come the POINTING line, the "ANGLE"
    ''' header FillTableNEWfile looks for, and one "angle,gain" line per row with two decimals.
    ''' </summary>
    Private Sub SaveUDA()
        If ValidateTABLE() Then
            Dim oWrite As System.IO.StreamWriter
            Dim Angle As Double
            Dim Gain As Double

            Dim stringAngle As String
            Dim stringGain As String

            Dim saveFileDialog1 As New SaveFileDialog()
            saveFileDialog1.Title = "Open File Dialog"
            saveFileDialog1.InitialDirectory = UDAFolder
            saveFileDialog1.Filter = "CSV Files (*.csv) | *.csv"
            saveFileDialog1.FilterIndex = 2
            saveFileDialog1.RestoreDirectory = True

            If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Try
                    oWrite = New System.IO.StreamWriter(saveFileDialog1.FileName)
                    oWrite.WriteLine("USER DESIGN ANTENNA FILE - RFIATnet")
                    If EarthCentreBtn.Checked Then
                        oWrite.WriteLine("POINTING = " + "EARTH-CENTER")
                    End If
                    If SteerableBtn.Checked Then
                        oWrite.WriteLine("POINTING = " + "STEERABLE")
                    End If

                    oWrite.WriteLine("ANGLE [deg]; GAIN [dBi]")
                    For j = 0 To UDAtable.Rows.Count - 1
                        Angle = UDAtable.Rows(j)(0)
                        Gain = UDAtable.Rows(j)(1)
                        stringAngle = Angle.ToString("##0.00", culture_enUS)
                        stringGain = Gain.ToString("##0.00", culture_enUS)
                        oWrite.WriteLine(stringAngle + "," + stringGain)
                    Next
                    oWrite.Close()

                Catch ex As Exception
                    If Not oWrite Is Nothing Then
                        oWrite.Close()
                    End If
                    Dim MSR As New MsgPopUp("WARNING!" + vbNewLine + "ERROR ON SAVING UDA FILE")
                    MSR.ShowDialog()
                    MSR.Dispose()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' A table is valid when it has rows, no empty cells, strictly increasing angles and a first
    ''' angle of 0. The result also drives the UI: the warning label shows the reason and Save is
    ''' disabled while the table is invalid.
    ''' </summary>
    Private Function ValidateTABLE() As Boolean
        Dim check As Boolean = True
        Dim messWarning As String = ""

        Try
            If UDAtable.Rows.Count < 1 Then
                check = False
            End If
            For j = 0 To UDAtable.Rows.Count - 1
                If UDAtable.Rows(j)(0).ToString = "" Then
                    check = False
                End If
                If UDAtable.Rows(j)(1).ToString = "" Then
                    check = False
                End If
            Next
            If check Then
                For l = 1 To UDAtable.Rows.Count - 1
                    If UDAtable.Rows(l)(0) - UDAtable.Rows(l - 1)(0) <= 0 Then
                        check = False
                    End If
                    If UDAtable.Rows(l)(0) - UDAtable.Rows(l - 1)(0) <= 0 Then
                        messWarning = "ANGLE i > ANGLE i-1"
                    End If
                    ' This check sits inside the loop, so it runs only when the table has two or
                    ' more rows.
                    If UDAtable.Rows(0)(0) <> 0 Then
                        If messWarning = "" Then
                            messWarning = "FIRST ANGLE = 0"
                        End If
                        If messWarning = "ANGLE i > ANGLE i-1" Then
                            messWarning = messWarning + System.Environment.NewLine + "FIRST ANGLE = 0"
                        End If
                        check = False
                    End If
                Next
                If Not check Then
                    messWarning = "THE PATTERN IS NOT APPLICABLE" + System.Environment.NewLine + messWarning
                End If
            Else
                messWarning = "THE PATTERN IS NOT APPLICABLE" + System.Environment.NewLine + "PLEASE FILL ALL FIELDS"

            End If

        Catch ex As Exception
            check = False
            messWarning = "THE PATTERN IS NOT APPLICABLE"
        End Try

        If check Then
            LCIWarningLabel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            SaveButton.Enabled = True
        Else
            WarningLabel.Text = messWarning
            LCIWarningLabel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            SaveButton.Enabled = False
        End If

        Return check

    End Function

    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        LoadUDA()
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        SaveUDA()
    End Sub

#End Region

#Region "GRID"

    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        refreshChart()
    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        refreshChart()
    End Sub

    ''' <summary>
    ''' Delete asks for confirmation before removing the selected grid rows and redrawing.
    ''' </summary>
    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown
        If (e.KeyCode = Keys.Delete) Then
            Dim MDI As New MsgPopUp2btn("Do you want to delete the selected rows?")
            MDI.ShowDialog()
            If MDI.DialogResult = Windows.Forms.DialogResult.Yes Then
                Try
                    CType(sender, GridView).DeleteSelectedRows()
                    refreshChart()
                Catch ex As Exception

                End Try
            End If
            MDI.Dispose()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        SaveUDA()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        LoadUDA()
    End Sub


#End Region

    ''' <summary>
    ''' The two handlers keep exactly one button checked. Checking one unchecks the other, and the
    ''' other's handler then re-sets a value already set, so no further change event fires.
    ''' </summary>
    Private Sub SteerableBtn_CheckedChanged(sender As Object, e As EventArgs) Handles SteerableBtn.CheckedChanged
        If SteerableBtn.Checked Then
            EarthCentreBtn.Checked = False
        Else
            EarthCentreBtn.Checked = True
        End If
    End Sub

    Private Sub EarthCentreBtn_CheckedChanged(sender As Object, e As EventArgs) Handles EarthCentreBtn.CheckedChanged
        If EarthCentreBtn.Checked Then
            SteerableBtn.Checked = False
        Else
            SteerableBtn.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Accepts the strings GetPointing returns, plus "Earth Center" and "Directional". Any other
    ''' string leaves the current mode unchanged.
    ''' </summary>
    Public Sub SetPointing(PointingString As String)
        Select Case PointingString
            Case "Earth Centre", "Earth Center"
                EarthCentreBtn.Checked = True
            Case "Steerable"
                SteerableBtn.Checked = True
            Case "Directional"
                SteerableBtn.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' The empty string is returned only if neither button is checked, which the paired handlers
    ''' above do not normally allow.
    ''' </summary>
    Public Function GetPointing() As String
        Dim PointingString As String
        If SteerableBtn.Checked Then
            PointingString = "Steerable"
        ElseIf EarthCentreBtn.Checked Then
            PointingString = "Earth Centre"
        Else
            PointingString = ""
        End If
        Return PointingString
    End Function
End Class
