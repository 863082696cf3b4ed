' Lets the user build two input lists, victims and interferers, held in VictimFilesTable and
' InterfererFilesTable. XML files are screened by extension, duplicate check and content type, and
' each accepted file appends one row with Name, Filepath, Type and LinkName taken from the file
' name or its contents. An SFCG workbook instead goes through a link-direction prompt and
' LoadSFCGWorkbook, which fills SFCGds; the derived SFCGlink table is then bound to GridView1,
' whose captions and column visibility depend on SFCGpath, SFCGtype and MultiInterfererButton. The
' remove methods ask for confirmation before deleting the focused row or clearing a whole table,
' and CheckGoAhead uses both tables to decide whether the go button may be enabled.
Imports DevExpress.XtraLayout.Utils

Partial Public Class SimulationFileGeneratorForm
    Inherits DevExpress.XtraEditors.XtraForm

    'file location where the object is connected
    'SFCG 

    Public Sub AddFiles(isVictim As Boolean)
        ' Shows a multi-select XML dialog and handles each chosen file in turn; a rejected file
        ' (wrong extension, duplicate, incomplete link used as victim, or unknown content) gets
        ' its own warning popup and the loop moves on to the next file.
        Dim FileBrowserDialogue As New OpenFileDialog
        Dim file As String = ""

        ' isVictim only selects the dialog title here; the two separate Ifs between them cover
        ' both values.
        If isVictim = True Then
            FileBrowserDialogue.Title = "Open Victim File"
        End If

        If isVictim = False Then
            FileBrowserDialogue.Title = "Open Interferer File"
        End If

        FileBrowserDialogue.Filter = "XML Files (*.xml) | *.xml"

        ' With RestoreDirectory False, the dialog does not put the process's current directory
        ' back after it closes, so the folder the user browsed to can persist as the working
        ' directory.
        FileBrowserDialogue.RestoreDirectory = False

        FileBrowserDialogue.Multiselect = True

        Dim Tempds As New DataSet
        If FileBrowserDialogue.ShowDialog() = DialogResult.OK Then
            'selected one file only
            For i As Integer = 0 To FileBrowserDialogue.FileNames.Count - 1 Step 1
                '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                'clearing the set of tables between reading each file
                Tempds = Nothing                            '
                ' A fresh DataSet for every file matters because ReadXml into a used DataSet
                ' merges into its existing tables, so Rows(0) lookups below could return a row
                ' from an earlier file.
                Tempds = New DataSet                        '
                '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                'new file to add only if XML and no duplicate from other links
                If getExtension(FileBrowserDialogue.FileNames(i)) = ".xml" Then
                    ' rows ends up pointing at the newly appended row of whichever table isVictim
                    ' selects, and its columns are then filled in place.
                    Dim rows As DataRow
                    ' file is set only for files that pass the extension test, and the duplicate
                    ' warning below reports this same path.
                    file = FileBrowserDialogue.FileNames(i)
                    'avoiding adding a file that is already present in the list
                    If checkduplicates(file, isVictim) Then
                        'checking if the file is a Land mobile wireless link setup file
                        If isLinkSetupFile(file) Then
                            Tempds.ReadXml(file)

                            ' Only the first GeneralInfo row is consulted for the CompleteLink
                            ' flag.
                            Dim firstRowTable As DataRow = Tempds.Tables("GeneralInfo").Rows(0)
                            ' A link file whose CompleteLink is false is refused only on the
                            ' victim side; the same file is still accepted as an interferer.
                            If Not STRParameterToBOOLEAN(firstRowTable, "CompleteLink") And isVictim = True Then
                                Dim UpdateParamPopUp As New MsgPopUp("WARNING  | " & GetFilenameFromFilePath(file) & vbCrLf &
                                                                     vbCrLf & "ONLY INTERFERER LINK FILE CANNOT BE USED AS VICTIM")
                                UpdateParamPopUp.ShowDialog()
                                UpdateParamPopUp.Dispose()
                            Else
                                If isVictim Then
                                    ' Rows.Add() with no values appends an empty row, and the last
                                    ' index is then fetched, e.g. with 3 rows already present the
                                    ' new row is Rows(3).
                                    VictimFilesTable.Rows.Add()
                                    rows = VictimFilesTable.Rows(VictimFilesTable.Rows.Count - 1)
                                Else
                                    InterfererFilesTable.Rows.Add()
                                    rows = InterfererFilesTable.Rows(InterfererFilesTable.Rows.Count - 1)
                                End If

                                ' Name and LinkName are both the file name without ".xml"; Replace
                                ' is case-sensitive and removes every occurrence, so "site.xml"
                                ' gives "site" but "SITE.XML" stays unchanged.
                                rows("Name") = GetFilenameFromFilePath(file).Replace(".xml", "")
                                rows("Filepath") = file
                                rows("Type") = "LINK"
                                rows("LinkName") = GetFilenameFromFilePath(file).Replace(".xml", "")
                                ' SubsetID is set only on interferer rows; victim rows never touch
                                ' that column.
                                If isVictim = False Then
                                    rows("SubsetID") = ""
                                End If
                            End If
                        ElseIf isSetFile(file) Then
                            'file to add if it is simulation file
                            Tempds.ReadXml(file)

                            ' Simulation files use the same append-then-fetch-last-row pattern as
                            ' link files, but their LinkName comes from the file contents.
                            If isVictim Then
                                VictimFilesTable.Rows.Add()
                                rows = VictimFilesTable.Rows(VictimFilesTable.Rows.Count - 1)
                            Else
                                InterfererFilesTable.Rows.Add()
                                rows = InterfererFilesTable.Rows(InterfererFilesTable.Rows.Count - 1)
                            End If
                            rows("Name") = GetFilenameFromFilePath(file).Replace(".xml", "")
                            rows("Filepath") = file
                            rows("Type") = "SIMULATION"
                            If isVictim Then
                                ' A victim's LinkName is "TX-RX" from the first VTVRLink row, each
                                ' part trimmed, e.g. TXPlayerID " A1 " and RXPlayerID "B2" give
                                ' "A1-B2".
                                rows("LinkName") = STRParameterToString(Tempds.Tables("VTVRLink").Rows(0), "TXPlayerID").Trim & "-" & STRParameterToString(Tempds.Tables("VTVRLink").Rows(0), "RXPlayerID").Trim
                            Else
                                ' With more than one interferer, LinkName gets a placeholder text
                                ' that CheckGoAhead searches for verbatim, so the two strings must
                                ' stay identical.
                                If DSgetNumberOfInterferer(Tempds) > 1 Then
                                    rows("LinkName") = "Type Interferer(s) Link Name"
                                    rows("SubsetID") = "N/A - Internally defined subset ID will be used"
                                Else
                                    ' A single interferer takes its "TX-RX" name from the first
                                    ' ITIRLink row, the same way the victim branch uses VTVRLink.
                                    rows("LinkName") = STRParameterToString(Tempds.Tables("ITIRLink").Rows(0), "TXPlayerID").Trim & "-" & STRParameterToString(Tempds.Tables("ITIRLink").Rows(0), "RXPlayerID").Trim
                                    rows("SubsetID") = ""
                                End If
                            End If

                        Else
                            ' Reached when the XML is neither a link setup file nor a simulation
                            ' file; nothing is added.
                            Dim UpdateParamPopUp As New MsgPopUp("WARNING  | " & GetFilenameFromFilePath(file) & vbCrLf &
                                                                 vbCrLf & "FILE NOT VALID")
                            UpdateParamPopUp.ShowDialog()
                            UpdateParamPopUp.Dispose()
                        End If
                    Else
                        'warning message that the link is a duplicate, and not added to the list
                        Dim UpdateParamPopUp As New MsgPopUp("WARNING  | " & GetFilenameFromFilePath(file) & vbCrLf &
                                                             vbCrLf & "FILE NOT LOADED.  IT IS A DUPLICATE!")
                        UpdateParamPopUp.ShowDialog()
                        UpdateParamPopUp.Dispose()
                    End If
                Else
                    'wrong format of file
                    Dim UpdateParamPopUp As New MsgPopUp("WARNING  | " & GetFilenameFromFilePath(FileBrowserDialogue.FileNames(i)) & vbCrLf &
                                                         vbCrLf & " IS NOT AN XML FILE")
                    UpdateParamPopUp.ShowDialog()
                    UpdateParamPopUp.Dispose()
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Asks for the SFCG link direction, loads one workbook into SFCGds, appends a single "SFCG"
    ''' row for it and rebuilds the link grid from the links found in the workbook.
    ''' </summary>
    Public Sub AddSFCGFile(isVictim As Boolean)

        'asking user to select the link direction of the SFCG
        Dim popup = New MsgPopUp4Btn("Select SFCG Link Type")
        ' The four buttons map to DialogResult Yes, No, OK and Cancel in that order; any other
        ' result leaves SFCGpath at whatever value it held before.
        popup.setButtons("UPLINK", "DOWNLINK", "FORWARD", "RETURN")
        popup.ShowDialog()

        'the link direction type is entered and returned as dialogue result
        'the path returned
        Select Case popup.DialogResult
            Case DialogResult.Yes
                SFCGpath = "UPLINK"
            Case DialogResult.No
                SFCGpath = "DOWNLINK"
            Case DialogResult.OK
                SFCGpath = "FORWARD"
            Case DialogResult.Cancel
                SFCGpath = "RETURN"
        End Select
        popup.Dispose()

        ' The file dialog is shown whatever direction was picked, so SFCGpath is already updated
        ' even if the user then cancels the file selection.
        Dim FileBrowserDialogue As New OpenFileDialog
        Dim file As String = ""

        If isVictim = True Then
            FileBrowserDialogue.Title = "Open SFCG file for victim"
        End If

        If isVictim = False Then
            FileBrowserDialogue.Title = "Open SFCG file for Interferer"
        End If

        FileBrowserDialogue.Filter = "Excel File (*.xlsx) | *.xlsx"

        FileBrowserDialogue.RestoreDirectory = False

        ' Only one workbook can be chosen per call, unlike AddFiles.
        FileBrowserDialogue.Multiselect = False

        Dim links As New List(Of String())

        If FileBrowserDialogue.ShowDialog() = DialogResult.OK Then
            If getExtension(FileBrowserDialogue.FileName) = ".xlsx" Then
                file = FileBrowserDialogue.FileName

                'loading the sheets from the SFCG documentation
                If isVictim = True Then
                    ' SFCGtype must be set before LoadSFCGWorkbook, getLinksList and
                    ' refreshGridView, which all read it.
                    SFCGtype = "VICTIM"
                End If
                If isVictim = False Then
                    SFCGtype = "INTERFERER"
                End If


                ' On a False return both SFCGtype and SFCGpath are reset to empty and no row is
                ' added to either table.
                If LoadSFCGWorkbook(file, SFCGpath, SFCGtype, SFCGds) Then

                    'adding th selected fileinformation available in the dataset from the SFCG file
                    Dim rows As DataRow
                    ' A row is appended only after the workbook has loaded successfully.
                    If isVictim Then
                        VictimFilesTable.Rows.Add()
                        rows = VictimFilesTable.Rows(VictimFilesTable.Rows.Count - 1)
                    Else
                        InterfererFilesTable.Rows.Add()
                        rows = InterfererFilesTable.Rows(InterfererFilesTable.Rows.Count - 1)
                    End If

                    ' Same naming rule as for XML files, stripping every case-sensitive ".xlsx"
                    ' from the file name.
                    rows("Name") = GetFilenameFromFilePath(file).Replace(".xlsx", "")
                    rows("Filepath") = file
                    rows("Type") = "SFCG"
                    rows("LinkName") = GetFilenameFromFilePath(file).Replace(".xlsx", "")
                    ' Interferer SFCG rows get "N/A" as SubsetID, while victim rows leave the
                    ' column untouched.
                    If Not isVictim Then
                        rows("SubsetID") = "N/A"
                    End If

                    'creating an available list of link(s)
                    SFCGlink = getLinksList(SFCGds, SFCGpath, SFCGtype)

                    'updating the table view with the content of the dataset
                    setSFCGLinksTable()

                    'checking if links are available
                    If SFCGlink.Rows.Count > 0 Then
                        ' For interferers, LinkName is replaced by the first link's LinkName when
                        ' at least one link exists; victims keep the file name set above.
                        If Not isVictim Then
                            rows("LinkName") = STRParameterToString(SFCGlink.Rows(0), "LinkName")
                        End If
                    End If

                    'inserting the number of links
                    rows("Number of links") = SFCGlink.Rows.Count.ToString

                    'For the interferer link, updating the table view with available links and subsets
                    If SFCGtype = "INTERFERER" Then
                        ' The subset summary popup appears only for interferer workbooks, and only
                        ' when getSubsetLists returns a non-empty list.
                        Dim strlist = getSubsetLists(SFCGlink)
                        ' Not Count <= 0 is the same test as Count > 0.
                        If Not strlist.Count <= 0 Then
                            Dim popup2 As New SimpleMemoPopUp
                            popup2.subsetSummary(strlist)
                            popup2.ShowDialog()

                            popup2.Dispose()
                        End If
                    End If
                Else                    'file not compatible 
                    ' Clearing both strings leaves the SFCG state empty after a failed load.
                    SFCGtype = ""
                    SFCGpath = ""
                    Exit Sub
                End If
            Else
                'the format of the file is not correct
                Dim UpdateParamPopUp As New MsgPopUp("WARNING  | " & GetFilenameFromFilePath(FileBrowserDialogue.FileName) & vbCrLf &
                                                     vbCrLf & " IS NOT A .xlsx FILE")
                UpdateParamPopUp.ShowDialog()
                UpdateParamPopUp.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Binds SFCGlink to GridView1 and rebuilds its columns; PopulateColumns regenerates columns
    ''' from the table, so every index below refers to SFCGlink's column order and needs at least 24
    ''' columns (0 to 23).
    ''' </summary>
    Private Sub setSFCGLinksTable()
        GridControl1.DataSource = SFCGlink
        GridView1.PopulateColumns()

        'hiding virtaul menu row
        GridView1.Columns(0).Visible = False
        GridView1.Columns(1).Visible = False
        GridView1.Columns(2).Visible = True
        GridView1.Columns(2).Caption = "Mission Spacecraft"
        GridView1.Columns(2).OptionsColumn.ReadOnly = True
        GridView1.Columns(2).OptionsColumn.AllowFocus = False

        GridView1.Columns(3).Visible = True
        GridView1.Columns(3).Caption = "RF Carrier Name"
        GridView1.Columns(3).OptionsColumn.ReadOnly = True
        GridView1.Columns(3).OptionsColumn.AllowFocus = False

        GridView1.Columns(4).Visible = False
        GridView1.Columns(5).Visible = True
        GridView1.Columns(5).OptionsColumn.ReadOnly = True
        GridView1.Columns(5).OptionsColumn.AllowFocus = False

        GridView1.Columns(6).Visible = True
        GridView1.Columns(6).Caption = "Frequency [Hz]"
        GridView1.Columns(6).OptionsColumn.ReadOnly = True
        GridView1.Columns(6).OptionsColumn.AllowFocus = False

        ' Columns 7 and 8 are editable but their visibility is left to refreshGridView, which
        ' shows only one of them.
        GridView1.Columns(7).Caption = "Subset ID [edit]"
        GridView1.Columns(7).OptionsColumn.ReadOnly = False
        GridView1.Columns(7).AppearanceCell.FontStyleDelta = Drawing.FontStyle.Bold

        GridView1.Columns(8).Caption = "Link name [edit]"
        GridView1.Columns(8).OptionsColumn.ReadOnly = False
        GridView1.Columns(8).AppearanceCell.FontStyleDelta = Drawing.FontStyle.Bold

        ' Columns 9 and 10 are editable station IDs whose captions depend on the link direction
        ' chosen below.
        GridView1.Columns(9).Visible = True
        GridView1.Columns(9).OptionsColumn.ReadOnly = False
        GridView1.Columns(9).AppearanceCell.FontStyleDelta = Drawing.FontStyle.Bold

        GridView1.Columns(10).Visible = True
        GridView1.Columns(10).OptionsColumn.ReadOnly = False
        GridView1.Columns(10).AppearanceCell.FontStyleDelta = Drawing.FontStyle.Bold

        ' The direction decides which end is the satellite, e.g. DOWNLINK makes column 9 the
        ' transmitting satellite and column 10 the receiving earth station; an SFCGpath outside
        ' the four cases keeps the default captions.
        Select Case SFCGpath
            Case "DOWNLINK"
                GridView1.Columns(9).Caption = "TX SAT ID [edit]"
                GridView1.Columns(10).Caption = "RX ES ID [edit]"
                GridView1.Columns(5).Caption = "ES Name"
            Case "UPLINK"
                GridView1.Columns(9).Caption = "RX SAT ID [edit]"
                GridView1.Columns(10).Caption = "TX ES ID [edit]"
                GridView1.Columns(5).Caption = "ES Name"
            Case "FORWARD"
                GridView1.Columns(9).Caption = "RX SAT ID [edit]"
                GridView1.Columns(10).Caption = "TX SAT ID [edit]"
                GridView1.Columns(5).Caption = "SN Name"
            Case "RETURN"
                GridView1.Columns(9).Caption = "TX SAT ID [edit]"
                GridView1.Columns(10).Caption = "RX SAT ID [edit]"
                GridView1.Columns(5).Caption = "SN Name"
        End Select

        'hiding additional not useful information
        GridView1.Columns(11).Visible = False
        GridView1.Columns(12).Visible = False
        GridView1.Columns(13).Visible = False
        GridView1.Columns(14).Visible = False
        GridView1.Columns(15).Visible = False
        GridView1.Columns(16).Visible = False
        GridView1.Columns(17).Visible = False
        GridView1.Columns(18).Visible = False
        GridView1.Columns(19).Visible = False
        GridView1.Columns(20).Visible = False
        GridView1.Columns(21).Visible = False
        GridView1.Columns(22).Visible = False
        GridView1.Columns(23).Visible = False

        ' Widths are fitted before refreshGridView hides column 7 or 8.
        GridView1.BestFitColumns()

        refreshGridView()

    End Sub

    ''' <summary>
    ''' Decides whether the grid shows the Subset ID column (7) or the Link name column (8): a
    ''' victim or a single link shows Link name; an interferer with e.g. 3 links shows Subset ID
    ''' only while MultiInterfererButton is checked; nothing changes when SFCGlink is Nothing.
    ''' </summary>
    Private Sub refreshGridView()
        'var list based on the linklist
        If SFCGlink IsNot Nothing Then
            If SFCGtype = "VICTIM" Or SFCGlink.Rows.Count = 1 Then
                GridView1.Columns(7).Visible = False
                GridView1.Columns(8).Visible = True
            Else
                'Var list based on the linklist and the button
                If SFCGlink.Rows.Count > 1 And MultiInterfererButton.Checked Then
                    GridView1.Columns(7).Visible = True
                    GridView1.Columns(8).Visible = False
                Else
                    GridView1.Columns(7).Visible = False
                    GridView1.Columns(8).Visible = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each add is followed by RefreshGUI so the form reflects the updated tables.
    ''' </summary>
    Private Sub AddVictimButton_Click(sender As Object, e As EventArgs) Handles AddVictimButton.Click

        AddFiles(True)
        RefreshGUI()

    End Sub

    Private Sub AddInterfererButton_Click(sender As Object, e As EventArgs) Handles AddInterfererButton.Click

        AddFiles(False)
        RefreshGUI()

    End Sub

    ''' <summary>
    ''' Returns False when either table is empty; in multi-interferer mode with
    ''' LCGMultipleInterferers shown it returns True at once; otherwise any interferer row still
    ''' holding the placeholder LinkName (e.g. a simulation file with 2 interferers) returns False.
    ''' </summary>
    Private Function CheckGoAhead() As Boolean

        'checking if all the display characteristics are correctly defined before emabling the go button
        If VictimFilesTable.Rows.Count = 0 Then
            Return False
        ElseIf InterfererFilesTable.Rows.Count = 0 Then
            Return False
        Else
            If MultiInterfererButton.Checked And LCGMultipleInterferers.Visibility = LayoutVisibility.Always Then
                Return True
            Else
                For i As Integer = 0 To InterfererFilesTable.Rows.Count - 1 Step 1
                    If InterfererFilesTable.Rows(i)("LinkName").ToString = "Type Interferer(s) Link Name" Then
                        Return False
                    End If
                Next i
                Return True
            End If
        End If

    End Function


    ''' <summary>
    ''' The card view's focused row handle is used directly as the DataTable row index for the name
    ''' shown in the prompt, and DeleteSelectedRows then removes the view's selected rows; any
    ''' exception, such as a negative handle when nothing is focused, is swallowed so nothing is
    ''' deleted.
    ''' </summary>
    Private Sub RemoveFile(isVictim As Boolean)

        Try
            Dim index As Integer
            If isVictim = True Then
                If VictimFilesTable.Rows.Count > 0 Then
                    index = CardViewVictim.FocusedRowHandle
                    Dim PopUp = New MsgPopUp2btn("Deleting:" & vbCrLf & VictimFilesTable.Rows(index)("Name").ToString)

                    PopUp.ButtonOK.Text = "DELETE"
                    PopUp.ButtonNO.Text = "ABORT"

                    PopUp.ButtonOK.AppearanceHovered.BackColor = Drawing.Color.DarkRed
                    PopUp.ButtonNO.AppearanceHovered.BackColor = Drawing.Color.SlateGray

                    PopUp.ShowDialog()

                    ' Only the DELETE button, returning Yes, removes rows; ABORT or closing the
                    ' popup just disposes it.
                    If PopUp.DialogResult = DialogResult.Yes Then
                        PopUp.Dispose()
                        CardViewVictim.DeleteSelectedRows()
                        If VictimFilesTable.Rows.Count > 0 Then
                            index = CardViewVictim.FocusedRowHandle
                        End If
                    Else
                        PopUp.Dispose()
                    End If
                End If
            Else
                If InterfererFilesTable.Rows.Count > 0 Then
                    index = CardViewINterferer.FocusedRowHandle
                    Dim PopUp = New MsgPopUp2btn("Deleting:" & vbCrLf & InterfererFilesTable.Rows(index)("Name").ToString)

                    PopUp.ButtonOK.Text = "DELETE"
                    PopUp.ButtonNO.Text = "ABORT"

                    PopUp.ButtonOK.AppearanceHovered.BackColor = Drawing.Color.DarkRed
                    PopUp.ButtonNO.AppearanceHovered.BackColor = Drawing.Color.SlateGray

                    PopUp.ShowDialog()

                    If PopUp.DialogResult = DialogResult.Yes Then
                        PopUp.Dispose()
                        CardViewINterferer.DeleteSelectedRows()
                        If InterfererFilesTable.Rows.Count > 0 Then
                            index = CardViewINterferer.FocusedRowHandle
                        End If
                    Else
                        PopUp.Dispose()
                    End If
                End If
            End If
        Catch ex As Exception
            'Do not act if no row is selected
        End Try

    End Sub

    ''' <summary>
    ''' Confirms and then empties the whole victim or interferer table with Clear; a table that is
    ''' already empty shows no prompt.
    ''' </summary>
    Private Sub RemoveAll(isVictim As Boolean)

        Try
            If isVictim = True Then
                If VictimFilesTable.Rows.Count > 0 Then
                    Dim PopUp = New MsgPopUp2btn("Do you want to remove all the VICTIM files?")

                    PopUp.ButtonOK.Text = "YES"
                    PopUp.ButtonNO.Text = "ABORT"

                    PopUp.ButtonOK.AppearanceHovered.BackColor = Drawing.Color.DarkRed
                    PopUp.ButtonNO.AppearanceHovered.BackColor = Drawing.Color.SlateGray

                    PopUp.ShowDialog()

                    If PopUp.DialogResult = DialogResult.Yes Then
                        PopUp.Dispose()
                        VictimFilesTable.Clear()
                    Else
                        PopUp.Dispose()
                    End If
                End If
            Else
                If InterfererFilesTable.Rows.Count > 0 Then

                    Dim PopUp = New MsgPopUp2btn("Do you want to remove all the INTERFERER files?")

                    PopUp.ButtonOK.Text = "YES"
                    PopUp.ButtonNO.Text = "ABORT"

                    PopUp.ButtonOK.AppearanceHovered.BackColor = Drawing.Color.DarkRed
                    PopUp.ButtonNO.AppearanceHovered.BackColor = Drawing.Color.SlateGray

                    PopUp.ShowDialog()

                    If PopUp.DialogResult = DialogResult.Yes Then
                        PopUp.Dispose()
                        InterfererFilesTable.Clear()
                    Else
                        PopUp.Dispose()
                    End If

                End If
            End If
        Catch ex As Exception
            'Do not act if no row is selected
        End Try

    End Sub

End Class
