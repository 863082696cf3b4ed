' Handles the statistics form's chart extras: legend placement buttons, card caption colours, PNG
' export, print preview, grid spacing on zoom, and loading Io criteria into the marker form. The
' three legend buttons share one handler, which stores the choice in LegendShow, restyles all
' three buttons and calls SetLegend. Both image buttons build the same file name from
' ParameterToShow and the CONTACTvsSIMULATION index, then hand the path to SingleImageExport,
' which works on a clone of Chart. The Io import finds an XML summary beside the selected file's
' folder, reads up to two criteria, fills marker slots 1 and 2 in order, and calls UpdateMarker
' once at the end.
Imports System.IO
Imports DevExpress.Export
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraPrinting
Imports DXApplication5.InterferenceMarker

Partial Public Class ImportStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub CloseEventEventHandler(ByVal window As String)

#Region "LEGEND"
    ''' <summary>
    ''' One handler serves all three buttons and picks the branch by the control's Name string, so a
    ''' renamed button would match no Case and its click would do nothing. Each branch returns early
    ''' if its mode is already active. Otherwise it paints the pressed button solid (dark green for
    ''' inside or outside, dark red for none), resets the other two to white with slate-gray
    ''' borders, and calls SetLegend last.
    ''' </summary>
    Private Sub Legend_Click(sender As Object, e As EventArgs) Handles LegendInsideBtn.Click, LegendOutsideBtn.Click, NOLegendBtn.Click
        ' DirectCast assumes the sender is a SimpleButton, which holds for the three controls
        ' listed in Handles.
        Select Case DirectCast(sender, SimpleButton).Name
            Case "LegendInsideBtn"
                If LegendShow = "INSIDE" Then Exit Sub
                LegendShow = "INSIDE"
                LegendInsideBtn.Appearance.BackColor = Color.DarkGreen
                LegendInsideBtn.Appearance.BorderColor = Color.FromArgb(0, 80, 0)
                LegendInsideBtn.Appearance.ForeColor = Color.White
                LegendInsideBtn.AppearanceHovered.BackColor = Color.DarkGreen
                LegendInsideBtn.AppearanceHovered.BorderColor = Color.FromArgb(0, 80, 0)
                LegendInsideBtn.AppearanceHovered.ForeColor = Color.White

                LegendOutsideBtn.Appearance.BackColor = Color.White
                LegendOutsideBtn.Appearance.BorderColor = Color.SlateGray
                LegendOutsideBtn.Appearance.ForeColor = Color.Gray
                LegendOutsideBtn.AppearanceHovered.BackColor = Color.White
                LegendOutsideBtn.AppearanceHovered.BorderColor = Color.FromArgb(0, 80, 0)
                LegendOutsideBtn.AppearanceHovered.ForeColor = Color.FromArgb(0, 80, 0)


                NOLegendBtn.Appearance.BackColor = Color.White
                NOLegendBtn.Appearance.BorderColor = Color.SlateGray
                NOLegendBtn.Appearance.ForeColor = Color.Gray
                NOLegendBtn.AppearanceHovered.BackColor = Color.White
                NOLegendBtn.AppearanceHovered.BorderColor = Color.FromArgb(80, 0, 0)
                NOLegendBtn.AppearanceHovered.ForeColor = Color.FromArgb(80, 0, 0)

                ' LegendShow has already been set to the new mode before SetLegend is called, in
                ' every branch.
                SetLegend()

            Case "NOLegendBtn"
                If LegendShow = "NOLEGEND" Then Exit Sub
                LegendShow = "NOLEGEND"
                NOLegendBtn.Appearance.BackColor = Color.DarkRed
                NOLegendBtn.Appearance.BorderColor = Color.FromArgb(80, 0, 0)
                NOLegendBtn.Appearance.ForeColor = Color.White
                NOLegendBtn.AppearanceHovered.BackColor = Color.DarkRed
                NOLegendBtn.AppearanceHovered.BorderColor = Color.FromArgb(80, 0, 0)
                NOLegendBtn.AppearanceHovered.ForeColor = Color.White

                LegendOutsideBtn.Appearance.BackColor = Color.White
                LegendOutsideBtn.Appearance.BorderColor = Color.SlateGray
                LegendOutsideBtn.Appearance.ForeColor = Color.Gray
                LegendOutsideBtn.AppearanceHovered.BackColor = Color.White
                LegendOutsideBtn.AppearanceHovered.BorderColor = Color.FromArgb(0, 80, 0)
                LegendOutsideBtn.AppearanceHovered.ForeColor = Color.FromArgb(0, 80, 0)


                LegendInsideBtn.Appearance.BackColor = Color.White
                LegendInsideBtn.Appearance.BorderColor = Color.SlateGray
                LegendInsideBtn.Appearance.ForeColor = Color.Gray
                LegendInsideBtn.AppearanceHovered.BackColor = Color.White
                LegendInsideBtn.AppearanceHovered.BorderColor = Color.FromArgb(0, 80, 0)
                LegendInsideBtn.AppearanceHovered.ForeColor = Color.FromArgb(0, 80, 0)

                SetLegend()

            Case "LegendOutsideBtn"
                If LegendShow = "OUTSIDE" Then Exit Sub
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


                NOLegendBtn.Appearance.BackColor = Color.White
                NOLegendBtn.Appearance.BorderColor = Color.SlateGray
                NOLegendBtn.Appearance.ForeColor = Color.Gray
                NOLegendBtn.AppearanceHovered.BackColor = Color.White
                NOLegendBtn.AppearanceHovered.BorderColor = Color.FromArgb(80, 0, 0)
                NOLegendBtn.AppearanceHovered.ForeColor = Color.FromArgb(80, 0, 0)

                SetLegend()


        End Select
    End Sub

#End Region

    ''' <summary>
    ''' Colours each card caption from the series at the same index, so card row handles must line
    ''' up with SeriesList positions. Unfocused cards show the series colour as text on white. The
    ''' focused card inverts this, using the series colour as the background with white text and a
    ''' black border.
    ''' </summary>
    Private Sub CardView1_CustomDrawCardCaption(sender As Object, e As CardCaptionCustomDrawEventArgs) Handles CardView1.CustomDrawCardCaption
        Try
            Dim view As CardView = TryCast(sender, CardView)

            ' A card counts as selected when it is the view's focused row, so the highlight
            ' follows focus rather than a multi-selection.
            Dim isSelected As Boolean = e.RowHandle = view.FocusedRowHandle

            If isSelected = False Then
                e.Appearance.ForeColor = SeriesList(e.RowHandle).View.Color
                e.Appearance.BackColor = Color.White
                e.Appearance.BorderColor = Color.SlateGray
            End If
            If isSelected = True Then
                e.Appearance.BackColor = SeriesList(e.RowHandle).View.Color
                e.Appearance.ForeColor = Color.White
                e.Appearance.BorderColor = Color.Black

            End If
        Catch ex As Exception

        End Try

    End Sub

#Region "EXPORT IMAGE"
    ''' <summary>
    ''' Exports straight into HomeFolder without asking. For example, ParameterToShow "P/(A+B)"
    ''' becomes "PAB", so FileNameExport "Run1" with index 0 gives HomeFolder\Run1_PAB_CDF_CT.png.
    ''' Index 1 gives the _CDF_ST suffix instead. For any other index the path stays empty and is
    ''' passed on as it is.
    ''' </summary>
    Private Sub QuickImage_Click(sender As Object, e As EventArgs) Handles QuickImage.Click

        Dim filepath As String = ""
        Dim ParForFile As String = ParameterToShow
        ' Slash, plus and parentheses are removed so the parameter name can sit inside a file
        ' name; a slash would otherwise read as a folder separator.
        ParForFile = ParForFile.Replace("/", "")
        ParForFile = ParForFile.Replace("+", "")
        ParForFile = ParForFile.Replace("(", "")
        ParForFile = ParForFile.Replace(")", "")
        If CONTACTvsSIMULATION.SelectedIndex = 0 Then filepath = HomeFolder & "\" & FileNameExport.Text & "_" & ParForFile & "_CDF_CT.png"
        If CONTACTvsSIMULATION.SelectedIndex = 1 Then filepath = HomeFolder & "\" & FileNameExport.Text & "_" & ParForFile & "_CDF_ST.png"
        SingleImageExport(filepath)

    End Sub
    ''' <summary>
    ''' Builds the same default name as the quick export, but only as a suggestion in a save dialog.
    ''' Nothing is written unless the user confirms with OK.
    ''' </summary>
    Private Sub IMG_Click(sender As Object, e As EventArgs) Handles Image.Click

        Dim SFD As New SaveFileDialog

        SFD.Title = "Open File Dialog"
        SFD.Filter = "Png files (*.png) | *.png"
        SFD.FilterIndex = 2
        Dim NameForSaving As String = ""
        Dim ParForFile As String = ParameterToShow
        ParForFile = ParForFile.Replace("/", "")
        ParForFile = ParForFile.Replace("+", "")
        ParForFile = ParForFile.Replace("(", "")
        ParForFile = ParForFile.Replace(")", "")
        If CONTACTvsSIMULATION.SelectedIndex = 0 Then NameForSaving = FileNameExport.Text & "_" & ParForFile & "_CDF_CT.png"
        If CONTACTvsSIMULATION.SelectedIndex = 1 Then NameForSaving = FileNameExport.Text & "_" & ParForFile & "_CDF_ST.png"
        SFD.FileName = NameForSaving
        If SFD.ShowDialog = DialogResult.OK Then

            NameForSaving = SFD.FileName
            ' The chosen path goes through FixExtension with "png" before export, because the user
            ' may have typed a name without that extension.
            FixExtension(NameForSaving, "png")
            SingleImageExport(NameForSaving)

        End If

    End Sub
    ''' <summary>
    ''' ChartPNGobj receives a clone, so the export works on a copy of the on-screen chart. The
    ''' export is given LegendBelow and NumberOfFiles, and the saved path is then shown in a modal
    ''' popup that is disposed when closed.
    ''' </summary>
    Private Sub SingleImageExport(ByVal filepath As String)
        ChartPNGobj.Chart = Chart.Clone
        ChartPNGobj.ExportImportStatisticsChart(filepath, LegendBelow, NumberOfFiles)
        Dim popupTIFFsaved As New MsgPopUp_ExportFile
        popupTIFFsaved.addFile(filepath)
        popupTIFFsaved.ShowDialog()
        popupTIFFsaved.Dispose()


    End Sub
#End Region

#Region "PRINT"
    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print.Click

            ' The ribbon print preview opens only when the chart reports that printing is
            ' available; otherwise the click does nothing.
            If Chart.IsPrintingAvailable Then
                Chart.ShowRibbonPrintPreview()


            End If

    End Sub
#End Region

#Region "AXIS RANGE CHANGE"
    ''' <summary>
    ''' Each change to the visible axis range, such as a zoom or scroll, recomputes the grid spacing
    ''' to match the new range.
    ''' </summary>
    Private Sub Chart_AxisVisualRangeChanged(sender As Object, e As AxisRangeChangedEventArgs) Handles Chart.AxisVisualRangeChanged
        setGridSpacing()
    End Sub
#End Region

#Region "IMPORT IO CRITERIA"
    ''' <summary>
    ''' Acts only when at least one file is loaded and the shown parameter is exactly "Io"; in every
    ''' other case the click does nothing.
    ''' </summary>
    Private Sub ImportIoCritBtn_Click(sender As Object, e As EventArgs) Handles ImportIoCritBtn.Click

        If NumberOfFiles > 0 And ParameterToShow = "Io" Then
            Try
                Dim row As DataRow = FilesTable.Rows(SelectedFile)
                Dim FILENAME As String = DSMgmModule.STRParameterToString(row, "Filepath")
                Dim IMG_FILENAME As String = FormatAndConstantModule.GetFilenameFromFilePath(FILENAME).Replace(".CDF", "")
                ' Rebuilds the path of an XML file named after the data file's folder and placed
                ' in that folder's parent. For example, if the folder is C:\Data\Run7, the split
                ' gives {C:, Data, Run7}, so XMLfolder is Run7 and the loop joins the rest into
                ' "C:\Data\". The result is C:\Data\Run7.xml.
                Dim tempArray() As String = FormatAndConstantModule.GetFolderFromFilePath(FILENAME).Split("\")
                Dim XMLfolder As String = tempArray(tempArray.Count - 1)
                Dim XMLfile_location As String = ""
                For index_filename As Integer = 0 To tempArray.Count - 2
                    XMLfile_location = XMLfile_location + tempArray(index_filename) & "\"
                Next

                XMLfile_location = XMLfile_location + XMLfolder & ".xml"
                If File.Exists(XMLfile_location) = True Then
                    Dim XMLds As New DataSet
                    DSMgmModule.ReadXML(XMLds, XMLfile_location)
                    Dim ListOfCriteria As New List(Of String())
                    ' A missing GeneralInfo table or empty first row throws here, which the outer
                    ' Catch turns into the import-failed warning.
                    Dim row_XML As DataRow = XMLds.Tables("GeneralInfo").Rows(0)
                    ' Each criterion is a ";"-separated text that must split into exactly three
                    ' parts: label, criterion value and bandwidth value. Any other count is
                    ' ignored. If only IoCriterion2 is valid, it becomes the first list entry and
                    ' so fills marker slot 1.
                    If STRParameterToString(row_XML, "IoCriterion1") <> "" Then
                        Dim temp_crit1_list As List(Of String) = FormatAndConstantModule.getStringList(STRParameterToString(row_XML, "IoCriterion1"), ";")
                        If temp_crit1_list.Count = 3 Then
                            ListOfCriteria.Add({temp_crit1_list(0), temp_crit1_list(1), temp_crit1_list(2)})
                        End If
                    End If
                    If STRParameterToString(row_XML, "IoCriterion2") <> "" Then
                        Dim temp_crit2_list As List(Of String) = FormatAndConstantModule.getStringList(STRParameterToString(row_XML, "IoCriterion2"), ";")
                        If temp_crit2_list.Count = 3 Then
                            ListOfCriteria.Add({temp_crit2_list(0), temp_crit2_list(1), temp_crit2_list(2)})
                        End If
                    End If

                    If ListOfCriteria.Count > 0 Then
                        Dim Criteria1 As Double
                        Dim CriteriaBW1 As Double
                        ' The reference bandwidth combo REFERENCEbw is set from IoReferenceBW
                        ' before any marker values are written.
                        ReferenceBWmodule.setIoRefBW_combo(STRParameterToString(row_XML, "IoReferenceBW"), REFERENCEbw)
                        For index_crit_cont As Integer = 0 To ListOfCriteria.Count - 1
                            ' The texts are converted to Double and written back with ToString, so
                            ' the marker boxes show the numbers as formatted by the current
                            ' culture, not the raw XML text.
                            Criteria1 = getDBLfromTEXT(ListOfCriteria(index_crit_cont)(1))
                            CriteriaBW1 = getDBLfromTEXT(ListOfCriteria(index_crit_cont)(2))
                            ' The list position decides the slot: entry 0 fills marker 1 and entry
                            ' 1 fills marker 2. Slots are only switched on here, so a marker with
                            ' no matching criterion keeps its previous state.
                            If index_crit_cont = 0 Then
                                MarkerFormObj.MarkerBtn1.Checked = True
                                MarkerFormObj.X1.Text = Criteria1.ToString
                                MarkerFormObj.Y1.Text = CriteriaBW1.ToString
                                MarkerFormObj.Label1.Text = ListOfCriteria(index_crit_cont)(0)


                            End If
                            If index_crit_cont = 1 Then
                                MarkerFormObj.MarkerBtn2.Checked = True
                                MarkerFormObj.X2.Text = Criteria1.ToString
                                MarkerFormObj.Y2.Text = CriteriaBW1.ToString
                                MarkerFormObj.Label2.Text = ListOfCriteria(index_crit_cont)(0)

                            End If
                        Next
                        ' UpdateMarker runs once, after both slots are filled, so the chart is
                        ' refreshed with all imported criteria together.
                        MarkerFormObj.UpdateMarker()
                    End If

                Else
                    ' A missing summary XML gets its own "Summary file not found" warning. Any
                    ' exception inside the Try shows the generic import-failed message instead.
                    Dim PopUpError As New MsgPopUp("WARNING!" & vbCrLf &
                                           "Summary file not found")
                    PopUpError.ShowDialog()
                    PopUpError.Dispose()
                End If
            Catch ex As Exception
                Dim PopUpError As New MsgPopUp("WARNING!" & vbCrLf &
                                           "IMPORT OF IO CRITERIA FAILED")
                PopUpError.ShowDialog()
                PopUpError.Dispose()
            End Try


        End If


    End Sub

#End Region

End Class
