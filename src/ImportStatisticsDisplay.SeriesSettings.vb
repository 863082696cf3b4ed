' Loads per-file statistics from comma-separated files into a points-by-columns array and turns
' them into chart points. It also keeps the editor controls (colour, dash style, name, scale) in
' step with the focused card and updates the legend layout. FilesTable rows and SeriesList items
' share one index, and SelectedFile holds the focused card's row handle. A focus change sets
' SelectedFile first and then fills the editors from that row; leaving an editor writes back to
' the same row and series and refreshes the legend. The CTorST, ParameterToShow and LegendShow
' strings choose which branches run.
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraLayout.Utils

Partial Public Class ImportStatisticsDisplay
    Inherits XtraForm


    ''' <summary>
    ''' Reads "Points" and "Pars" from row index, skips two header lines and parses each following
    ''' line into NumberOfPoints rows of Pars*3 columns. Returns True on success. Any exception
    ''' (unreadable path, a line with too few fields, a non-numeric field) shows a popup and returns
    ''' False, and CDF may then hold a partly filled array. Example: Pars=2, Points=50 gives CDF(0
    ''' To 49, 0 To 5), and every line must carry at least 6 values.
    ''' </summary>
    Private Function LoadCDF(index As Integer, ByRef CDF As Single(,), ByRef NumberOfPoints As Integer, ByRef NumberOfPars As Integer) As Boolean
        LoadCDF = False
        Try
            Dim row As DataRow

            row = FilesTable.Rows(index)
            NumberOfPoints = DBLParameterToDBL(row, "Points")
            NumberOfPars = DBLParameterToDBL(row, "Pars")

            Using sr As New StreamReader(STRParameterToString(row, "Filepath"))

            Dim word() As String
            Dim line As String
            Dim i As Integer
            Dim tot As Integer
            ' Three columns per parameter: column StartingIndex is the x value, +1 is read in CT
            ' mode and +2 in ST mode by ConvertAndWriteCDF.
            tot = NumberOfPars * 3
            ' The first two lines are headers and are discarded without being checked.
            line = sr.ReadLine
            line = sr.ReadLine
            ' ReDim allocates a fresh zero-filled array, so any array the caller passed in is
            ' replaced rather than reused.
            ReDim CDF(0 To NumberOfPoints - 1, 0 To tot - 1)

            For i = 0 To NumberOfPoints - 1
                line = sr.ReadLine
                ' If the file has fewer data lines than Points, ReadLine returns Nothing and the
                ' remaining rows keep their zero values instead of raising an error.
                If Not line Is Nothing Then
                    word = Split(line, ",")

                    For k = 0 To tot - 1
                        ' Parsing with culture_enUS makes the decimal point a dot whatever the
                        ' machine locale is. Fields beyond tot on a line are ignored.
                        CDF(i, k) = Single.Parse(word(k), culture_enUS)

                    Next
                End If
            Next
            End Using
            LoadCDF = True


        Catch ex As Exception

            Dim msg As New MsgPopUp("WARNING!" & vbCrLf & "File cannot be read")
            msg.ShowDialog()
            msg.Dispose()
            LoadCDF = False
        End Try

    End Function

    ''' <summary>
    ''' Appends NumberOfPoint points to SeriesObj without clearing it first, so a caller rebuilding
    ''' a series must empty it beforehand. The x value is the StartingIndex column plus Bias. The y
    ''' value is the CT (+1) or ST (+2) column times 100 times scaleFactor. Example: a value of 0.25
    ''' with scaleFactor 0.5 plots at 12.5. If CTorST is neither "CT" nor "ST", no points are added.
    ''' </summary>
    Private Sub ConvertAndWriteCDF(CDF As Single(,), StartingIndex As Integer, NumberOfPoint As Integer, Bias As Double, ByRef SeriesObj As Series, scaleFactor As Double)
        Dim p As SeriesPoint

        If CTorST = "CT" Then
            For i = 0 To NumberOfPoint - 1

                ' Zero or negative values are replaced by 1.0E-14, so every plotted y is strictly
                ' positive.
                If CDF(i, StartingIndex + 1) > 0 Then
                    p = New SeriesPoint(CDF(i, StartingIndex) + Bias, CDF(i, StartingIndex + 1) * 100 * scaleFactor)
                Else
                    p = New SeriesPoint(CDF(i, StartingIndex) + Bias, 1.0E-14)

                End If
                SeriesObj.Points.Add(p)
            Next
        End If
        If CTorST = "ST" Then
            For i = 0 To NumberOfPoint - 1

                If CDF(i, StartingIndex + 2) > 0 Then
                    p = New SeriesPoint(CDF(i, StartingIndex) + Bias, CDF(i, StartingIndex + 2) * 100 * scaleFactor)
                Else
                    p = New SeriesPoint(CDF(i, StartingIndex) + Bias, 1.0E-14)

                End If
                SeriesObj.Points.Add(p)
            Next
        End If
    End Sub
    ''' <summary>
    ''' A negative focused handle (no card focused) or an index past SeriesList is ignored, so the
    ''' picker can change without a series to apply it to.
    ''' </summary>
    Private Sub Color_EditValueChanged(sender As Object, e As System.EventArgs) Handles ColorChoice.ColorChanged
        SelectedFile = CardView1.FocusedRowHandle
        If SelectedFile <= SeriesList.Count - 1 And SelectedFile > -1 Then
            SeriesList(SelectedFile).View.Color = ColorChoice.Color
        End If
    End Sub

    ''' <summary>
    ''' Maps picker indexes 0/1/2 to Solid/Dash/Dot and assumes the series view is a LineSeriesView;
    ''' any other index leaves the dash style unchanged.
    ''' </summary>
    Private Sub ChoiceLyneStyle_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ChoiceLyneStyle.SelectedIndexChanged
        SelectedFile = CardView1.FocusedRowHandle
        If SelectedFile <= SeriesList.Count - 1 And SelectedFile > -1 Then
            If ChoiceLyneStyle.SelectedIndex = 0 Then
                DirectCast(SeriesList(SelectedFile).View, LineSeriesView).LineStyle.DashStyle = DashStyle.Solid
            End If
            If ChoiceLyneStyle.SelectedIndex = 1 Then
                DirectCast(SeriesList(SelectedFile).View, LineSeriesView).LineStyle.DashStyle = DashStyle.Dash
            End If
            If ChoiceLyneStyle.SelectedIndex = 2 Then
                DirectCast(SeriesList(SelectedFile).View, LineSeriesView).LineStyle.DashStyle = DashStyle.Dot
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses SelectedFile as set by the last focus change. It stores the raw text, rebuilds
    ''' DisplayName, which truncates to MaxNameLength, and pushes it to the series name and legend.
    ''' An overlong name is therefore accepted here and only shortened for display.
    ''' </summary>
    Private Sub SimName_leave(sender As Object, e As System.EventArgs) Handles SimName.Leave
        If SelectedFile > -1 And SelectedFile < FilesTable.Rows.Count Then
            FilesTable.Rows(SelectedFile)("Name") = SimName.Text

            FilesTable.Rows(SelectedFile)("DisplayName") = getDisplayName(SelectedFile)

            SeriesList(SelectedFile).Name = STRParameterToString(FilesTable.Rows(SelectedFile), "DisplayName")
            SetLegend()
        End If

    End Sub

    ''' <summary>
    ''' Scale is stored before getDisplayName runs because that function reads "Scale" back from the
    ''' row. CInt rounds half to even, so 62.5 is stored as 62. UpdateSeriesValues then redraws the
    ''' series with the new factor.
    ''' </summary>
    Private Sub ScaleFactor_leave(sender As Object, e As System.EventArgs) Handles ScaleFactorBox.Leave
        If SelectedFile > -1 And SelectedFile < FilesTable.Rows.Count Then
            FilesTable.Rows(SelectedFile)("Scale") = CInt(getDBLfromTEXT(ScaleFactorBox.Text))
            FilesTable.Rows(SelectedFile)("DisplayName") = getDisplayName(SelectedFile)
            SeriesList(SelectedFile).Name = STRParameterToString(FilesTable.Rows(SelectedFile), "DisplayName")
            SetLegend()
            UpdateSeriesValues(SelectedFile)
        End If
    End Sub

    ''' <summary>
    ''' Scale comes from the SelectedFile row and the name from the CDFindex row; both callers here
    ''' pass SelectedFile, so they are the same row.
    ''' </summary>
    Private Function getDisplayName(CDFindex As Integer) As String
        Dim scf As Double
        Dim nm As String
        scf = DBLParameterToDBL(FilesTable.Rows(SelectedFile), "Scale")
        nm = CStr(FilesTable.Rows(CDFindex)("Name"))

        ' Names longer than MaxNameLength are cut to that many characters before the suffix is
        ' added.
        If nm.Length > MaxNameLength Then nm = nm.Substring(0, MaxNameLength)
        ' A percent suffix is added only for scales strictly between 0 and 100. Example: "Run A"
        ' with scale 75 becomes "Run A 75%", while scale 100 or 0 leaves the bare name. The
        ' escaped \% in the format prints a literal percent sign instead of multiplying by 100.
        If scf < 100 And scf > 0 Then
            getDisplayName = nm & " " & scf.ToString("##0\%")

        Else
            getDisplayName = nm
        End If
    End Function
    ''' <summary>
    ''' Only flags an overlong name visually and blocks nothing; truncation happens later in
    ''' getDisplayName.
    ''' </summary>
    Private Sub SimName_edit(sender As Object, e As System.EventArgs) Handles SimName.EditValueChanged
        If SimName.Text.Length > MaxNameLength Then

            SetWarningField(False, SimName)
            Exit Sub
        Else
            SetWarningField(True, SimName)
        End If

    End Sub

    ''' <summary>
    ''' An invalid entry only gets the warning style and skips the tinting below. The stored value
    ''' changes only on Leave, in ScaleFactor_leave.
    ''' </summary>
    Private Sub Scale_edit(sender As Object, e As System.EventArgs) Handles ScaleFactorBox.EditValueChanged
        If Not checkTextEditValue(ScaleFactorBox, "<>=", 0, 100) Then
            SetWarningField(False, ScaleFactorBox)
            Exit Sub
        Else
            SetWarningField(True, ScaleFactorBox)

        End If

        ' A valid scale below 100 gets a pale yellow background, so a scaled series stands out;
        ' 100 or more shows white.
        If getDBLfromTEXT(ScaleFactorBox.Text) < 100 Then
            ScaleFactorBox.Properties.Appearance.BackColor = Color.LemonChiffon
            ScaleFactorBox.Properties.AppearanceFocused.BackColor = Color.LemonChiffon
            ScaleFactorBox.Properties.Appearance.BorderColor = Color.SlateGray
            ScaleFactorBox.Properties.AppearanceFocused.BorderColor = Color.SlateGray
            ScaleFactorBox.Properties.Appearance.ForeColor = Color.Black
            ScaleFactorBox.Properties.AppearanceFocused.ForeColor = Color.Black

        Else
            ScaleFactorBox.Properties.Appearance.BackColor = Color.White
            ScaleFactorBox.Properties.AppearanceFocused.BackColor = Color.White
            ScaleFactorBox.Properties.Appearance.BorderColor = Color.SlateGray
            ScaleFactorBox.Properties.AppearanceFocused.BorderColor = Color.SlateGray
            ScaleFactorBox.Properties.Appearance.ForeColor = Color.Black
            ScaleFactorBox.Properties.AppearanceFocused.ForeColor = Color.Black


        End If

    End Sub


    ''' <summary>
    ''' SelectedFile must be set before SetFocusedCDFfile, because that routine reads every value
    ''' from that index.
    ''' </summary>
    Private Sub CardView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles CardView1.FocusedRowChanged
        SelectedFile = CardView1.FocusedRowHandle

        SetFocusedCDFfile()
    End Sub

    ''' <summary>
    ''' Fills the editors from the focused row and series. The guard requires the index to be valid
    ''' in both SeriesList and FilesTable, since they are indexed together.
    ''' </summary>
    Private Sub SetFocusedCDFfile()
        Dim tmp_criteria() As String
        Dim criteria(4) As Single

        If SelectedFile <= SeriesList.Count - 1 And SelectedFile > -1 And SelectedFile <= FilesTable.Rows.Count - 1 Then
            ColorChoice.Color = DirectCast(SeriesList(SelectedFile).View, LineSeriesView).Color
            SimName.Text = FilesTable.Rows(SelectedFile)("Name").ToString
            ScaleFactorBox.Text = DBLParameterToString(FilesTable.Rows(SelectedFile), "Scale")
            If SimName.Text.Length > MaxNameLength Then

                SetWarningField(False, SimName)
            Else
                SetWarningField(True, SimName)
            End If

            ' Reverse of the mapping in ChoiceLyneStyle_SelectedIndexChanged; any other dash style
            ' leaves the picker's current index as it is.
            If DirectCast(SeriesList(SelectedFile).View, LineSeriesView).LineStyle.DashStyle = DashStyle.Solid Then
                ChoiceLyneStyle.SelectedIndex = 0
            End If
            If DirectCast(SeriesList(SelectedFile).View, LineSeriesView).LineStyle.DashStyle = DashStyle.Dash Then
                ChoiceLyneStyle.SelectedIndex = 1
            End If
            If DirectCast(SeriesList(SelectedFile).View, LineSeriesView).LineStyle.DashStyle = DashStyle.Dot Then
                ChoiceLyneStyle.SelectedIndex = 2
            End If

            ' -999 marks a missing criterion. The "criteria" field is a comma list in fixed order
            ' Io, No/Io, CI, Es/No/Io, Ca/(N+I), and empty entries keep the marker. Example:
            ' "1.5,,3" gives IoCrit 1.5, NoIoCrit N/A, CICrit 3, and N/A for the last two.
            criteria = {-999, -999, -999, -999, -999}
            If Not FilesTable.Rows(SelectedFile)("criteria").ToString Is Nothing Then
                tmp_criteria = Split(FilesTable.Rows(SelectedFile)("criteria").ToString, ",")

                For i = 0 To tmp_criteria.Length - 1
                    If Not tmp_criteria(i) = "" Then
                        criteria(i) = Single.Parse(tmp_criteria(i), culture_enUS)
                    End If

                Next
            End If
            If criteria(0) <> -999 Then
                IoCrit.Text = criteria(0).ToString(culture_enUS)
            Else
                IoCrit.Text = "N/A"
            End If

            If criteria(1) <> -999 Then
                NoIoCrit.Text = criteria(1).ToString(culture_enUS)
            Else
                NoIoCrit.Text = "N/A"
            End If
            If criteria(2) <> -999 Then
                CICrit.Text = criteria(2).ToString(culture_enUS)
            Else
                CICrit.Text = "N/A"
            End If
            If criteria(3) <> -999 Then
                EsNoIoCrit.Text = criteria(3).ToString(culture_enUS)
            Else
                EsNoIoCrit.Text = "N/A"
            End If

            If criteria(4) <> -999 Then
                CaNICrit.Text = criteria(4).ToString(culture_enUS)
            Else
                CaNICrit.Text = "N/A"
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets CriteriaNumber to the smallest "Pars" across all files, so the layout shows only
    ''' parameters that every file contains. Example: files with Pars 5 and 3 give 3. With no rows
    ''' it stays 99, and, like 4, that matches no branch and leaves visibility unchanged.
    ''' </summary>
    Private Sub SetCriteriaConstraint()

        Dim i As Integer
        CriteriaNumber = 99
        For i = 0 To FilesTable.Rows.Count - 1
            If CInt(FilesTable.Rows(i)("Pars")) < CriteriaNumber Then
                CriteriaNumber = CInt(FilesTable.Rows(i)("Pars"))
            End If
        Next
        If CriteriaNumber = 1 Then
            LCIIo.Visibility = LayoutVisibility.Always
            LCINoIo.Visibility = LayoutVisibility.Never
            LCICI.Visibility = LayoutVisibility.Never
            LCIEsNoIo.Visibility = LayoutVisibility.Never
            LCICaNI.Visibility = LayoutVisibility.Never
            LCIIocrit.Visibility = LayoutVisibility.Always
            LCINoIoCrit.Visibility = LayoutVisibility.Never
            LCICICrit.Visibility = LayoutVisibility.Never
            LCIEsNoIoCrit.Visibility = LayoutVisibility.Never
            LCICaNICrit.Visibility = LayoutVisibility.Never
            ' If the parameter currently shown is now hidden, the view falls back to Io, resets
            ' the toggle buttons and redraws everything.
            If ParameterToShow <> "Io" Then
                PressedBtn(IoBtn, True)
                PressedBtn(NoIoBtn, False)
                PressedBtn(CIBtn, False)
                PressedBtn(EsNoIoBtn, False)
                PressedBtn(CaNIBtn, False)
                ParameterToShow = "Io"
                UpdateAll()
            End If
        End If

        If CriteriaNumber = 2 Then
            LCIIo.Visibility = LayoutVisibility.Always
            LCINoIo.Visibility = LayoutVisibility.Always
            LCICI.Visibility = LayoutVisibility.Never
            LCIEsNoIo.Visibility = LayoutVisibility.Never
            LCICaNI.Visibility = LayoutVisibility.Never
            LCIIocrit.Visibility = LayoutVisibility.Always
            LCINoIoCrit.Visibility = LayoutVisibility.Always
            LCICICrit.Visibility = LayoutVisibility.Never
            LCIEsNoIoCrit.Visibility = LayoutVisibility.Never
            LCICaNICrit.Visibility = LayoutVisibility.Never
            If ParameterToShow <> "Io" And ParameterToShow <> "No/Io" Then
                PressedBtn(IoBtn, True)
                PressedBtn(NoIoBtn, False)
                PressedBtn(CIBtn, False)
                PressedBtn(EsNoIoBtn, False)
                PressedBtn(CaNIBtn, False)
                ParameterToShow = "Io"
                UpdateAll()
            End If
        End If

        ' With three parameters the third one shown is Ca/(N+I), not CI; CI and Es/No/Io appear
        ' only when every file has five.
        If CriteriaNumber = 3 Then
            LCIIo.Visibility = LayoutVisibility.Always
            LCINoIo.Visibility = LayoutVisibility.Always
            LCICI.Visibility = LayoutVisibility.Never
            LCIEsNoIo.Visibility = LayoutVisibility.Never
            LCICaNI.Visibility = LayoutVisibility.Always
            LCIIocrit.Visibility = LayoutVisibility.Always
            LCINoIoCrit.Visibility = LayoutVisibility.Always
            LCICICrit.Visibility = LayoutVisibility.Never
            LCIEsNoIoCrit.Visibility = LayoutVisibility.Never
            LCICaNICrit.Visibility = LayoutVisibility.Always
            If ParameterToShow <> "Io" And ParameterToShow <> "No/Io" And ParameterToShow <> "Ca/(N+I)" Then
                PressedBtn(IoBtn, True)
                PressedBtn(NoIoBtn, False)
                PressedBtn(CIBtn, False)
                PressedBtn(EsNoIoBtn, False)
                PressedBtn(CaNIBtn, False)
                ParameterToShow = "Io"
                UpdateAll()
            End If
        End If


        ' All five parameters are visible, so the current ParameterToShow is always valid and no
        ' fallback or redraw is needed.
        If CriteriaNumber = 5 Then
            LCIIo.Visibility = LayoutVisibility.Always
            LCINoIo.Visibility = LayoutVisibility.Always
            LCICI.Visibility = LayoutVisibility.Always
            LCIEsNoIo.Visibility = LayoutVisibility.Always
            LCICaNI.Visibility = LayoutVisibility.Always
            LCIIocrit.Visibility = LayoutVisibility.Always
            LCINoIoCrit.Visibility = LayoutVisibility.Always
            LCICICrit.Visibility = LayoutVisibility.Always
            LCIEsNoIoCrit.Visibility = LayoutVisibility.Always
            LCICaNICrit.Visibility = LayoutVisibility.Always

        End If
    End Sub
    ''' <summary>
    ''' Lays out the chart legend from LegendShow and NumberOfFiles. It clears the warning label
    ''' first, so a mode with no warning leaves it blank. LegendBelow records whether the
    ''' high-resolution export should place the legend under the chart. Any LegendShow value other
    ''' than the three handled leaves the legend untouched.
    ''' </summary>
    Private Sub SetLegend()
        WarningLabel.Text = ""
        WarningLabel.BackColor = Color.White
        Select Case LegendShow

            Case "INSIDE"

                ' Over 15 series the on-chart legend is hidden and the mode switches to OUTSIDE,
                ' with the toggle buttons restyled to match, so later calls take the OUTSIDE
                ' branch.
                If NumberOfFiles > 15 Then
                    LegendBelow = True
                    WarningLabel.Text = "The legend is not displayed to properly visualize the chart"
                    WarningLabel.Text &= vbCrLf & vbCrLf & "The legend of the high-res exported chart will be moved below the chart"
                    WarningLabel.BackColor = Color.FromArgb(120, 0, 0)

                    LegendShow = "OUTSIDE"
                    LegendOutsideBtn.Appearance.BackColor = Color.DarkGreen
                    LegendOutsideBtn.Appearance.BorderColor = Color.FromArgb(0, 80, 0)
                    LegendOutsideBtn.Appearance.ForeColor = Color.White
                    LegendOutsideBtn.AppearanceHovered.BackColor = Color.DarkGreen
                    LegendOutsideBtn.AppearanceHovered.BorderColor = Color.FromArgb(0, 80, 0)
                    LegendOutsideBtn.AppearanceHovered.ForeColor = Color.White

                    LegendInsideBtn.Appearance.BackColor = Color.White
                    LegendInsideBtn.Appearance.BorderColor = Color.SlateGray
                    LegendInsideBtn.Appearance.ForeColor = Color.Gray
                    LegendInsideBtn.AppearanceHovered.BackColor = Color.White
                    LegendInsideBtn.AppearanceHovered.BorderColor = Color.FromArgb(0, 80, 0)
                    LegendInsideBtn.AppearanceHovered.ForeColor = Color.FromArgb(0, 80, 0)

                    Chart.Legend.Visibility = DefaultBoolean.False
                Else
                    LegendBelow = False
                    Chart.Legend.Visibility = DefaultBoolean.True
                    Chart.Legend.MaxHorizontalPercentage = 70
                    ' The inside legend sits top-right for Io and top-left for the other
                    ' parameters.
                    If ParameterToShow = "Io" Then
                        Chart.Legend.AlignmentHorizontal = LegendAlignmentHorizontal.Right
                        Chart.Legend.AlignmentVertical = LegendAlignmentVertical.Top
                        Chart.Legend.Margins.Top = 3
                        Chart.Legend.Margins.Right = 3
                    Else
                        Chart.Legend.AlignmentHorizontal = LegendAlignmentHorizontal.Left
                        Chart.Legend.AlignmentVertical = LegendAlignmentVertical.Top
                        Chart.Legend.Margins.Top = 3
                        Chart.Legend.Margins.Left = 3
                    End If
                End If


            ' In this mode LegendBelow is always True, so the export places its legend below the
            ' chart; over 15 files the on-screen legend is also hidden.
            Case "OUTSIDE"
                If NumberOfFiles > 15 Then
                    LegendBelow = True
                    WarningLabel.Text = "The legend is not displayed to properly visualize the chart"
                    WarningLabel.Text &= vbCrLf & vbCrLf & "The legend of the high-res exported chart will be moved below the chart"
                    WarningLabel.BackColor = Color.FromArgb(120, 0, 0)
                    Chart.Legend.Visibility = DefaultBoolean.False
                Else
                    WarningLabel.Text = "The legend of the high-res exported chart will be moved below the chart"
                    WarningLabel.BackColor = Color.FromArgb(255, 120, 0)
                    LegendBelow = True
                    Chart.Legend.Margins.Top = 7
                    Chart.Legend.Margins.Left = 1
                    Chart.Legend.Visibility = DefaultBoolean.True

                    ' Five or more series stack the legend outside the plot on the right, capped
                    ' at 70% width. Up to four series sit centred above the plot at full width.
                    If NumberOfFiles > 4 Then
                        Chart.Legend.AlignmentHorizontal = LegendAlignmentHorizontal.RightOutside
                        Chart.Legend.AlignmentVertical = LegendAlignmentVertical.Top
                        Chart.Legend.MaxHorizontalPercentage = 70
                    Else
                        Chart.Legend.AlignmentHorizontal = LegendAlignmentHorizontal.Center
                        Chart.Legend.AlignmentVertical = LegendAlignmentVertical.TopOutside
                        Chart.Legend.MaxHorizontalPercentage = 100
                    End If
                End If
            Case "NOLEGEND"
                Chart.Legend.Visibility = DefaultBoolean.False
                LegendBelow = False

        End Select
    End Sub
    ''' <summary>
    ''' A change of the reference combo redraws only when Io is shown, since otherwise nothing drawn
    ''' depends on it. A change of CONTACTvsSIMULATION always redraws. The sender is told apart by
    ''' its control name.
    ''' </summary>
    Private Sub SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CONTACTvsSIMULATION.SelectedIndexChanged, REFERENCEbw.SelectedIndexChanged
        If DirectCast(sender, ComboBoxEdit).Name = "REFERENCEbw" Then
            If ParameterToShow = "Io" Then
                UpdateAll()
            End If
        Else
            UpdateAll()
        End If
    End Sub


End Class
