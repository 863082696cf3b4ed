' Collects a list of XML simulation setup files and runs them one after another, showing progress
' in the same window. FilesTable holds one row per accepted file (display name and full path) and
' is bound to the grid's card view. AddFiles and the remove handlers edit that table, and
' getFilePathList turns it into the ordered list StartMultiRun walks through. The form switches
' between a setup layout (SetMgM) and a progress layout (SetOnGoing). The running state lives in
' isRunning, isOnGoing and isAborted, together with the shared NumberOfFiles, SelectedFile and
' simulationObj.
Partial Public Class MultiRunManagerForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ActionClose As ActionCloseEventHandler
    Public Event MultiRunMgmEventObj As MultiRunMgmEventObjEventHandler

    ''' <summary>
    ''' Backing store for the card view. Row order here is the order in which the files are
    ''' simulated.
    ''' </summary>
    Private FilesTable As System.Data.DataTable = New System.Data.DataTable
    ''' <summary>
    ''' Controls the While loop in StartMultiRun. The loop sets it False after the last file.
    ''' </summary>
    Private isRunning As Boolean = False
    Private isOnGoing As Boolean = False
    Private isAborted As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        init()

    End Sub

    ''' <summary>
    ''' The table columns must be added before the grid is bound and PopulateColumns runs, otherwise
    ''' Columns(0) and Columns(1) would not exist.
    ''' </summary>
    Public Sub init()
        FilesTable.Columns.Add("Name", GetType(String))
        FilesTable.Columns.Add("Filepath", GetType(String))
        GridControl1.DataSource = FilesTable

        CardView1.PopulateColumns()
        ' Columns 0 and 1 are Name and Filepath, in the order they were added. Both are hidden and
        ' read-only, so the card view's own layout decides what is shown.
        CardView1.Columns(0).OptionsColumn.ReadOnly = True
        CardView1.Columns(0).Visible = False
        CardView1.Columns(1).OptionsColumn.ReadOnly = True
        CardView1.Columns(1).Visible = False
        ' ---------------------------------------------------------------------
        SetFormat(X1, "###0.00")
        SetFormat(X2, "###0.00")
        SetFormat(Y1, "##0.0000")
        SetFormat(Y2, "##0.0000")

        ' Defaults give a range of 0 to 1 on each axis, formatted with the masks set above.
        X1.Text = (0).ToString
        X2.Text = (0).ToString
        Y1.Text = (1).ToString
        Y2.Text = (1).ToString
        Color1.Color = Color.DarkBlue
        Color2.Color = Color.DarkBlue

        Label1.Text = "write the label"
        Label2.Text = "write the label"

        Kind1.SelectedIndex = 0
        Kin2.SelectedIndex = 0

        'constant
        InitIoRefBW_combo(REFERENCEbw)
        ' Index 1 is selected after the combo is filled, so InitIoRefBW_combo must run first.
        REFERENCEbw.SelectedIndex = 1

        CONTACTvsSIMULATION.SelectedIndex = 1
        SetFormat(CentreFrequency, "##0.000000 GHz")
        SetFormat(Bandwidth, "#######0.000 MHz")

        ' Defaults read as 8.212500 GHz and 375.000 MHz through the format masks above.
        CentreFrequency.Text = (8.2125).ToString
        Bandwidth.Text = (375).ToString

        ' Puts the form into its setup layout and sizes it to match the chart check boxes.
        SetMgM()
        LabelIo.Text = "INTERFERENCE DENSITY CHART MARKERS| CUSTOM"
    End Sub
    ''' <summary>
    ''' Lets the user pick several XML files and adds each one that passes validation to FilesTable.
    ''' Files that fail the extension or isSetFile test only produce a warning popup.
    ''' </summary>
    Public Sub AddFiles()
        Dim fd As OpenFileDialog = New OpenFileDialog()
        Dim strFileName = ""

        fd.Title = "Open File Dialog"
        fd.Filter = "XML Files (*.xml) | *.xml"
        fd.FilterIndex = 2
        fd.RestoreDirectory = False
        fd.Multiselect = True
        Dim duration_string As String
        Dim step_string As String
        Dim dataset As DataSet = New DataSet
        Dim isTimeValid As Boolean = True
        If fd.ShowDialog() = DialogResult.OK Then

            For i = 0 To fd.FileNames.Count - 1

                If (getExtension(fd.FileNames(i)) = ".xml") And isSetFile(fd.FileNames(i)) Then
                    strFileName = fd.FileNames(i)
                    isTimeValid = True
                    dataset = New DataSet
                    dataset.ReadXml(strFileName)
                    ' Duration and step are read before the consistency check so they can be
                    ' compared with the values afterwards. A difference means
                    ' CheckConsistencySETUP changed them in the loaded dataset.
                    duration_string = STRParameterToString(dataset.Tables("GeneralInfo").Rows(0), "SimulationDuration")
                    step_string = STRParameterToString(dataset.Tables("GeneralInfo").Rows(0), "SimulationStep")
                    If CheckConsistencySETUP(dataset, strFileName, True) Then
                        If Not duration_string = STRParameterToString(dataset.Tables("GeneralInfo").Rows(0), "SimulationDuration") Or Not step_string = STRParameterToString(dataset.Tables("GeneralInfo").Rows(0), "SimulationStep") Then

                            Dim msgpp As System.Windows.Forms.Form
                            msgpp = New MsgPopUp2btn("OVERWRITE THE FILE WITH NEW STEP & DURATION PARAMETERS?")
                            msgpp.ShowDialog()
                            ' Yes saves the adjusted dataset over the source file. Cancel drops
                            ' the file from the list. Any other answer keeps the file but leaves
                            ' it unchanged on disk.
                            If msgpp.DialogResult = DialogResult.Yes Then
                                dataset.WriteXml(strFileName)
                            End If
                            If msgpp.DialogResult = DialogResult.Cancel Then
                                isTimeValid = False
                            End If
                            msgpp.Dispose()
                        End If


                        If isTimeValid Then
                            FilesTable.Rows.Add()
                            With FilesTable.Rows(FilesTable.Rows.Count - 1)
                                ' The display name is the file name with ".xml" removed, for
                                ' example "C:\runs\caseA.xml" becomes "caseA".
                                .Item("Name") = GetFilenameFromFilePath(strFileName).Replace(".xml", "")
                                .Item("Filepath") = strFileName
                            End With

                            ' The count is taken from the table after each addition, so it matches
                            ' the rows added so far.
                            NumberOfFiles = FilesTable.Rows.Count
                        End If
                    End If


                Else
                    Dim msgpp As MsgPopUp
                    msgpp = New MsgPopUp("WARNING  | " & GetFilenameFromFilePath(fd.FileNames(i)) & vbNewLine &
                                         "FILE NOT VALID")
                    msgpp.ShowDialog()
                    msgpp.Dispose()
                End If

            Next
        End If
        fd.Dispose()
    End Sub


    ''' <summary>
    ''' Deletes the focused card after confirmation. SelectedFile is first synced to the focused row
    ''' handle, which is then used directly as the FilesTable row index to show the name.
    ''' </summary>
    Private Sub RemoveButton_Click(sender As Object, e As EventArgs) Handles RemoveButton.Click
        If (NumberOfFiles > 0) Then
            Dim msgpp As MsgPopUp2btn
            If Not SelectedFile = CardView1.FocusedRowHandle Then
                SelectedFile = CardView1.FocusedRowHandle
            End If
            msgpp = New MsgPopUp2btn("Deleting:" & vbNewLine &
                                     FilesTable.Rows(SelectedFile)("Name").ToString)
            msgpp.ButtonOK.Text = "DELETE"
            msgpp.ButtonNO.Text = "ABORT"
            msgpp.ButtonOK.AppearanceHovered.BackColor = Color.DarkRed
            msgpp.ButtonNO.AppearanceHovered.BackColor = Color.SlateGray
            msgpp.ShowDialog()

            If msgpp.DialogResult = DialogResult.Yes Then
                msgpp.Dispose()
                ' The row is removed through the view, and the binding passes the removal to
                ' FilesTable.
                CardView1.DeleteSelectedRows()
                If NumberOfFiles > 0 Then
                    SelectedFile = CardView1.FocusedRowHandle
                End If
            Else
                msgpp.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empties FilesTable after a confirmation popup. Because of the binding, the card view clears
    ''' with it.
    ''' </summary>
    Private Sub RemoveAllbutton_Click(sender As Object, e As EventArgs) Handles RemoveAllButton.Click
        Try
            If NumberOfFiles > 0 Then
                Dim msgpp As MsgPopUp2btn

                msgpp = New MsgPopUp2btn("Do you want to remove all the .xml files?")
                msgpp.ButtonOK.Text = "YES"
                msgpp.ButtonNO.Text = "ABORT"
                msgpp.ButtonOK.AppearanceHovered.BackColor = Color.DarkRed
                msgpp.ButtonNO.AppearanceHovered.BackColor = Color.SlateGray
                msgpp.ShowDialog()

                If msgpp.DialogResult = DialogResult.Yes Then
                    msgpp.Dispose()
                    FilesTable.Clear()
                Else
                    msgpp.Dispose()
                End If
            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        AddFiles()
    End Sub

    ''' <summary>
    ''' Takes a snapshot of the paths in table order, so changes to the table during a run do not
    ''' affect the list being processed.
    ''' </summary>
    Private Function getFilePathList() As List(Of String)
        Dim result As List(Of String) = New List(Of String)
        For i As Integer = 0 To FilesTable.Rows.Count - 1
            result.Add(CStr(FilesTable.Rows(i)("Filepath")))
        Next
        Return result
    End Function
    ''' <summary>
    ''' Switches to the progress layout by hiding every setup group, showing only the progress group
    ''' and shrinking the window to 200 pixels high. The OK button turns into an abort button.
    ''' </summary>
    Private Sub SetOnGoing()

        LCGInput.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCGIoChart.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCGOutput.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LCGSpectrum.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        LCGOnGoing.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        LCICancel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        Me.Height = 200

        isOnGoing = True
        SetAbortBtn()
        OKBtn.Text = "ABORT"
    End Sub
    ''' <summary>
    ''' Restores the setup layout. The height is 485 when at least one of the interference or
    ''' spectrum chart groups is shown, and 380 when neither is.
    ''' </summary>
    Private Sub SetMgM()
        Me.Width = 660
        LCGInput.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCGOutput.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        LCGOnGoing.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        LCICancel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        If IoCHART.Checked And SectrumCHART.Checked Then
            Me.Height = 485
            LCGSpectrum.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LCGIoChart.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        ElseIf IoCHART.Checked And Not SectrumCHART.Checked Then
            Me.Height = 485
            LCGSpectrum.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCGIoChart.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        ElseIf Not IoCHART.Checked And SectrumCHART.Checked Then
            Me.Height = 485
            LCGSpectrum.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LCGIoChart.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        ElseIf Not IoCHART.Checked And Not SectrumCHART.Checked Then
            LCGSpectrum.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCGIoChart.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.Height = 380
        End If

        SetOKBtn()
        OKBtn.Text = "START SIMULATION"

        isOnGoing = False
    End Sub
    ''' <summary>
    ''' Runs every listed file in turn on the calling thread. Each file gets a new SimulationCls,
    ''' which then produces the interference output and the 363 output where enabled.
    ''' </summary>
    Private Sub StartMultiRun()
        SetOnGoing()

        ' The chart options and frequency settings are read once before the loop, so every file in
        ' the batch uses the same values even if the controls change.
        Dim ANTENNAchart As Boolean = Me.AntennaCHART.Checked
        Dim MAPchart As Boolean = Me.MapCHART.Checked
        Dim SPECTRUMchart As Boolean = SectrumCHART.Checked
        Dim IOchart As Boolean = Me.IoCHART.Checked
        Dim AUTOrange As Boolean = AutoRangeBtn.Checked

        Dim centerfrequency As Double = TextBoxToDouble(CentreFrequency.Text)
        Dim bandwidthValue As Double = TextBoxToDouble(Bandwidth.Text)

        Dim files_path As List(Of String) = getFilePathList()
        Dim sim_start_time As DateTime = DateTime.Now

        isRunning = True
        isAborted = False

        Dim i As Integer = 0
        LCISim.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LCIBarSim.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        ProgressBarMulti.Position = 0
        ProgressBarSim.Position = 0
        ' The labels and bars are refreshed explicitly so they repaint while this loop keeps the
        ' UI thread busy.
        ProgressBarSim.Refresh()
        ProgressBarMulti.Refresh()

        LayoutControl1.Refresh()
        While isRunning

            LabelSim.Text = "Executing: " & GetFilenameFromFilePath(files_path(i)).Replace(".xml", "")
            LabelMulti.Text = "OVERALL STATUS: " & (i + 1).ToString & "/" & files_path.Count.ToString
            LabelSim.Refresh()
            LabelMulti.Refresh()

            ' A new SimulationCls for each file keeps state from leaking between runs. Output363
            ' and the other outputs read the shared simulationObj field.
            simulationObj = New SimulationCls

            ' Overall progress is the share of files already started. With 3 files the bar shows
            ' 0, then 33.33 rounded to 33, then 66.67 rounded to 67.
            ProgressBarMulti.Position = i * 100 / files_path.Count

            ' ProgressBarSim is passed in so the simulation can report progress for the current
            ' file.
            simulationObj.InitBGSimulation(files_path(i), ANTENNAchart,
                                           SPECTRUMchart, AUTOrange,
                                           centerfrequency, bandwidthValue,
                                           MAPchart, ProgressBarSim)
            If IOchart Then OutputIo()
            If simulationObj.SystemObj.Mode363 Then
                Output363()
            End If


            i += 1

            ' After the last file the loop ends, and the form shows the elapsed whole seconds
            ' between sim_start_time and now, hides the per-file bar and restores the green OK
            ' button.
            If (i = files_path.Count) And Not isAborted Then
                isRunning = False
                LabelSim.Text = ""
                Dim sim_end_time As DateTime = DateTime.Now
                LabelMulti.Text = "SIMULATIONS COMPLETED in " & DateDiff(DateInterval.Second, sim_start_time, sim_end_time).ToString & " s"
                LCIBarSim.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                ProgressBarMulti.Position = 100
                LabelSim.Refresh()
                LabelMulti.Refresh()
                SetOKBtn()
                OKBtn.Text = "OK"
            End If
        End While


    End Sub

    ''' <summary>
    ''' Red styling marks the button as an abort action while a batch is running.
    ''' </summary>
    Private Sub SetAbortBtn()
        OKBtn.Appearance.BackColor = Color.DarkRed
        OKBtn.Appearance.ForeColor = Color.White
        OKBtn.Appearance.BorderColor = Color.DarkRed

        OKBtn.AppearanceHovered.BackColor = Color.FromArgb(80, 0, 0)
        OKBtn.AppearanceHovered.ForeColor = Color.White
        OKBtn.AppearanceHovered.BorderColor = Color.FromArgb(80, 0, 0)
        OKBtn.Text = "ABORT"
    End Sub
    ''' <summary>
    ''' Restores the green styling. The caller sets the text, either "START SIMULATION" or "OK".
    ''' </summary>
    Private Sub SetOKBtn()
        OKBtn.Appearance.BackColor = Color.White
        OKBtn.Appearance.ForeColor = Color.DarkGreen
        OKBtn.Appearance.BorderColor = Color.DarkGreen

        OKBtn.AppearanceHovered.BackColor = Color.FromArgb(0, 80, 0)
        OKBtn.AppearanceHovered.ForeColor = Color.White
        OKBtn.AppearanceHovered.BorderColor = Color.FromArgb(0, 80, 0)
    End Sub

    ''' <summary>
    ''' Creates the display only long enough for InitChart to work on the current simulationObj,
    ''' then disposes it straight away.
    ''' </summary>
    Private Sub Output363()
        Dim statistics363chart As Statistics363Display
        statistics363chart = New Statistics363Display
        statistics363chart.InitChart(simulationObj)
        statistics363chart.Dispose()
    End Sub

End Class
