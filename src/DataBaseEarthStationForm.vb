' Manages a file-backed list of earth stations, each an ID with longitude, latitude and altitude,
' held in a DataSet with one table named EarthStationDatabase that WriteXML and ReadXML move to
' and from .ESdb files. The open DataSet, its table, the selected row and the file path live in
' fields that every button handler reads and changes. Handlers that change which DB is open or its
' rows then call UpdateView, which rebuilds the labels, button states, station combo box and edit
' fields from those fields. Adds and edits go through SortIt, which writes the rows to file
' ordered by ID. The in-memory rows take that order only when the file is read back by LoadDB.
Imports DevExpress.XtraEditors
Imports System.IO
Imports DXApplication5.FormatAndConstantModule

Public Class DataBaseEarthStationForm

    ''' <summary>
    ''' Open database; Nothing until LoadDB or InitNewDB succeeds, and DBButtonsAvailability enables
    ''' AddItem, CopyDB and CleanDB only while it is set.
    ''' </summary>
    Private SelectedDB As DataSet
    ''' <summary>
    ''' Table EarthStationDatabase inside SelectedDB; the combo box items are filled in its row
    ''' order, so a combo index is also a row index here.
    ''' </summary>
    Private SelectedTable As DataTable
    ''' <summary>
    ''' Row shown in the edit fields, or Nothing; modify, copy and delete are enabled only while it
    ''' is set. It must be a row of SelectedTable, so it is reset, or looked up again with SetES,
    ''' whenever the table is replaced.
    ''' </summary>
    Private SelectedStation As DataRow
    ''' <summary>
    ''' Cached row count, refreshed from SelectedTable by LoadDB, UpdateView, FillComboBox and
    ''' DeleteItem_Click before it is shown.
    ''' </summary>
    Private NumberOfStations As Integer

    ''' <summary>
    ''' Full path of the open file; every write of the open DB goes here, and getDBName derives
    ''' DBname from it.
    ''' </summary>
    Private DBfilepath As String
    Private DBname As String

    ''' <summary>
    ''' Filter string with a single entry, shared by all open and save dialogs.
    ''' </summary>
    Private FileFilter As String = "ES DB files (*.ESdb) | *.ESdb"

    ''' <summary>
    ''' Raised with the key "ESDB" when the close button is pressed; closing is left to whoever
    ''' handles the event.
    ''' </summary>
    Public Event CloseEvent(windowName As String)
    ' ======================================================== SUB & FUNCTIONS ========================================================
    Sub New()
        MyBase.New()

        InitializeComponent()
        ' InitFormat runs before LoadDB so the labels it blanks are then refilled by the
        ' UpdateView call inside LoadDB.
        InitFormat()
        Try
            ' Creates/Open the default Data Base
            LoadDB("DBv2.ESdb")
            ' The status text is set after LoadDB because UpdateView, called inside it, clears
            ' this label.
            LabelDBStatus.Text = "Default Data Base succesfully opened"
            LabelDBStatus.Appearance.ForeColor = Color.Green
        Catch ex As Exception
            ' The relative name is resolved against the process working directory; if reading
            ' fails the fields stay Nothing, so the DB buttons remain disabled until a file is
            ' opened or created.
            Dim popup As New MsgPopUp("WARNING!" + vbCrLf + "Default DB not found. Open a new one")
            popup.ShowDialog()
            popup.Dispose()
        End Try

    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub InitFormat()
        SetFormat(Longitude, "##0.00000 deg")
        SetFormat(Latitude, "##0.00000 deg")
        SetFormat(Altitude, "##0.00000 km")
        ' Set values so initial check passes: Otherwise WARNING would be triggered
        Longitude.Text = 0.ToString
        Latitude.Text = 0.ToString
        Altitude.Text = 0.ToString

        ID.ToolTip = "The ID shall be shorten than " + MaxIDLength.ToString + " characters"

        ' The range shown in each tooltip matches the limits CheckPars passes to
        ' checkTextEditValue: -180 to 180, -90 to 90, and altitude at least 0.
        setTooltip(Longitude, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(Latitude, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(Altitude, "Altitude", ">=", "0 km")
        ' Set initial station parameters
        ID.Text = "Earth Station"
        LabelDB.Text = ""
        LCIDBnumber.TextVisible = False
        NumberLabel.Text = ""
        LabelStatusUpdate.Text = ""
        LabelDBStatus.Text = ""

        AddItem.Text = "Add station to" + vbCrLf + "Data Base"
        ModifyItem.Text = "Modify station in" + vbCrLf + "Data Base"
        DeleteItem.Text = "Delete station in" + vbCrLf + "Data Base"
        CopyItem.Text = "Copy Station" + vbCrLf + "to other Data Base"

        NewDB.Text = "Create a new" + vbCrLf + "empty Data Base"
        CopyDB.Text = "Create copy of" + vbCrLf + "current Data Base"
        CleanDB.Text = "Delete Station" + vbCrLf + "Data Base"
        CopyItem.Text = "Copy Station" + vbCrLf + "to other Data Base"

        OpenDB.Text = "Open Data Base"

        ' Handle initial visibility situation
        StationButtonsAvailability()
        ' Both calls disable the dependent buttons at start, since SelectedDB and SelectedStation
        ' are still Nothing here.
        DBButtonsAvailability()
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------

    Private Function CheckPars() As Boolean
        ' Every check runs even after one fails, rather than returning at the first failure, so
        ' all four editors are checked on each call; the result is True only if all pass.
        Dim pass As Boolean = True
        If Not checkTextEditValue(Longitude, "=<>=", -180, 180) Then
            pass = False
        End If
        If Not checkTextEditValue(Latitude, "=<>=", -90, 90) Then
            pass = False
        End If
        If Not checkTextEditValue(Altitude, ">=", 0) Then
            pass = False
        End If
        If Not checkLengthID(ID) Then
            pass = False
        End If
        Return pass
    End Function

    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub InitNewDB()
        ' Creates database and initializes filepath
        If SelectedDB IsNot Nothing Then
            SelectedDB = Nothing
        End If
        SelectedDB = New DataSet
        ' getDBName needs DBfilepath to be set by the caller first, as NewDB_Click does after
        ' FixExtension.
        getDBName()
        ' Create table structure
        SelectedDB.DataSetName = DBname
        ' The four columns are added without a type, so they hold strings; the same names are
        ' rebuilt in SortIt, CopyItem_Click and LoadDB and must stay in step with them.
        SelectedDB.Tables.Add("EarthStationDatabase")
        SelectedDB.Tables("EarthStationDatabase").Columns.Add("ID")
        SelectedDB.Tables("EarthStationDatabase").Columns.Add("Longitude")
        SelectedDB.Tables("EarthStationDatabase").Columns.Add("Latitude")
        SelectedDB.Tables("EarthStationDatabase").Columns.Add("Altitude")
        ' SelectedTable is set before the file is written; the write stores the empty schema, so
        ' the file exists on disk before any station is added.
        SelectedTable = SelectedDB.Tables("EarthStationDatabase")
        ' Fill dataset, table, readers
        WriteXML(SelectedDB, DBfilepath)
        ' Set initial selected station to null
        SelectedStation = Nothing
        NumberOfStations = 0
        ' Write Status
        LabelDBStatus.Text = "New DB Initialized"
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub AddStation(ByRef TableToFill As DataTable, ByRef OKflag As Boolean)
        ' Adds a station to the selected DB
        Dim same As Boolean = False
        ' Linear scan of every row for an ID equal to the ID editor's text; a match blocks the add
        ' so IDs stay unique, which SortIt relies on when it matches rows back by ID.
        For i = 0 To TableToFill.Rows.Count - 1
            If (TableToFill.Rows(i)("ID").ToString = ID.Text) Then
                same = True
            End If
        Next
        If Not same Then
            ' Rows.Add("") creates the row with an empty ID, and the four assignments then fill
            ' the row just appended at the end; order is restored later by SortIt.
            TableToFill.Rows.Add("")  ' Initializes a row
            TableToFill.Rows(TableToFill.Rows.Count - 1)("ID") = ID.Text
            TableToFill.Rows(TableToFill.Rows.Count - 1)("Longitude") = TextBoxToString(Longitude.Text)
            TableToFill.Rows(TableToFill.Rows.Count - 1)("Latitude") = TextBoxToString(Latitude.Text)
            TableToFill.Rows(TableToFill.Rows.Count - 1)("Altitude") = TextBoxToString(Altitude.Text)
            ' OKflag reports the result to the caller through ByRef; nothing is written to file
            ' here, so the caller must persist the table.
            OKflag = True
        Else
            Dim popup As New MsgPopUp("WARNING!" + vbCrLf + "Please change station ID, it already exists")
            popup.ShowDialog()
            popup.Dispose()
            OKflag = False
        End If

    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub UpdateView()
        ' Updates DB view after the occurrence of any action
        LabelStatusUpdate.Text = "" ' Reset Last action status
        ' Both status labels are cleared first, which is why callers such as DeleteItem_Click and
        ' CleanDB_Click set their status text only after calling this method.
        LabelDBStatus.Text = ""
        ' Update Number of Stations
        If SelectedTable IsNot Nothing Then
            NumberOfStations = SelectedTable.Rows.Count
        End If

        ' Set Labels
        If SelectedDB IsNot Nothing Then
            LabelDB.Text = "DB: " + DBname
            LCIDBnumber.TextVisible = True
            NumberLabel.Text = NumberOfStations.ToString
        Else
            LabelDB.Text = ""
            LCIDBnumber.TextVisible = False
            NumberLabel.Text = ""
        End If

        ' Set button availability
        DBButtonsAvailability()
        StationButtonsAvailability()

        ' Update Combo Box
        ComboBoxStation.Properties.Items.Clear()
        If SelectedTable IsNot Nothing Then
            ' Items are cleared and refilled in table row order on every call, so combo indexes
            ' keep matching row indexes.
            FillComboBox()
        End If

        ' Select a station
        If SelectedStation IsNot Nothing Then
            ' With no selected station the edit fields are emptied, so values from a deleted or
            ' cleared row are not left on screen.
            FillFields()
        Else
            ComboBoxStation.SelectedItem = Nothing
            ID.Text = ""
            Longitude.Text = ""
            Latitude.Text = ""
            Altitude.Text = ""
        End If

    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub StationButtonsAvailability()
        Dim children As Boolean = False
        If SelectedStation IsNot Nothing Then
            children = True
        End If
        ' Modify, copy and delete act on SelectedStation, so they are enabled only while a row is
        ' selected.
        ModifyItem.Enabled = children
        CopyItem.Enabled = children
        DeleteItem.Enabled = children
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub DBButtonsAvailability()
        Dim children As Boolean = False
        If SelectedDB IsNot Nothing Then
            children = True
        End If
        ' Add, copy and clean need an open DB; OpenDB and NewDB are not touched here and stay
        ' available so a DB can always be opened or created.
        AddItem.Enabled = children
        CopyDB.Enabled = children
        CleanDB.Enabled = children
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub FillComboBox()
        ' Prevent typing in the combobox
        ComboBoxStation.Properties.TextEditStyle = TextEditStyles.DisableTextEditor

        ' This local ID hides the form's ID editor within this method.
        Dim ID As String
        NumberOfStations = SelectedTable.Rows.Count
        Dim k As Integer

        ' Update Combo Box
        For k = 0 To NumberOfStations - 1
            ID = SelectedTable.Rows(k)("ID").ToString
            ComboBoxStation.Properties.Items.Add(ID)
        Next

    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub FillFields()
        ' Used once selected index in combo box changes
        If SelectedStation IsNot Nothing Then
            ' Numeric columns go through DBLParameterToString and the ID through
            ' STRParameterToString; setting SelectedItem keeps the combo box on the same station
            ' as the fields.
            ID.Text = SelectedStation("ID").ToString
            Longitude.Text = DBLParameterToString(SelectedStation, "Longitude")
            Latitude.Text = DBLParameterToString(SelectedStation, "Latitude")
            Altitude.Text = DBLParameterToString(SelectedStation, "Altitude")
            ComboBoxStation.SelectedItem = STRParameterToString(SelectedStation, "ID")
        End If
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub ComboBoxStation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStation.SelectedIndexChanged
        If ComboBoxStation.SelectedIndex > -1 Then
            ' Relies on FillComboBox adding one item per row in the same order; with three rows,
            ' index 2 maps to Rows(2).
            SelectedStation = SelectedTable.Rows(ComboBoxStation.SelectedIndex)
            LabelStatusUpdate.Text = ""
            LabelDBStatus.Text = ""
            DBButtonsAvailability()
            StationButtonsAvailability()
            FillFields()
        Else
            ' When the index drops to -1 it is set back to 0, which raises this event again and
            ' selects the first row.
            ComboBoxStation.SelectedIndex = 0
        End If
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub OpenDB_Click(sender As Object, e As EventArgs) Handles OpenDB.Click
        ' Opens a popup menu for selecting the desired DB
        Dim openFileDialog1 As New OpenFileDialog
        With openFileDialog1
            .Title = "Open File Dialog"
            .InitialDirectory = DBfilepath
            .Filter = FileFilter
            .FilterIndex = 2  ' Initializes the filter search to text file
            .RestoreDirectory = True
        End With

        ' If LoadDB throws while reading, the DB that was open stays in place, so only the status
        ' label reports the failure.
        If (openFileDialog1.ShowDialog() = DialogResult.OK) Then
            Try
                LoadDB(openFileDialog1.FileName)
                LabelDBStatus.Text = "Data Base succesfully opened"
                LabelDBStatus.Appearance.ForeColor = Color.Green
            Catch ex As Exception
                LabelDBStatus.Text = "Data Base could not be opened"
                LabelDBStatus.Appearance.ForeColor = Color.Red
            End Try
        End If
        openFileDialog1.Dispose()
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub NewDB_Click(sender As Object, e As EventArgs) Handles NewDB.Click
        ' Creates an empty new database
        Dim saveFileDialog1 As New SaveFileDialog
        With saveFileDialog1
            .Filter = FileFilter
            .FilterIndex = 2  ' Initializes the filter search to text file
            .RestoreDirectory = True
        End With

        If (saveFileDialog1.ShowDialog() = DialogResult.OK) Then
            ' FixExtension runs before InitNewDB because InitNewDB takes DBname from DBfilepath
            ' and writes the file there; "C:\data\new.txt" becomes "C:\data\new.ESdb".
            DBfilepath = saveFileDialog1.FileName
            FixExtension()
            InitNewDB()
            UpdateView()
        End If
    End Sub

    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub CopyDB_Click(sender As Object, e As EventArgs) Handles CopyDB.Click
        ' Creates a copy for the selected database
        Dim DBtoSave As DataSet = SelectedDB

        Dim saveFileDialog1 As New SaveFileDialog
        If SelectedDB IsNot Nothing Then
            With saveFileDialog1
                .Filter = FileFilter
                .FilterIndex = 2  ' Initializes the filter search to text file
                .RestoreDirectory = True
            End With

            If (saveFileDialog1.ShowDialog() = DialogResult.OK) Then
                ' Update file path
                DBfilepath = saveFileDialog1.FileName
                ' From here on the form works on the new path, so later adds, edits and deletes
                ' write to the copy, not to the file that was open before.
                getDBName()
                FixExtension()
                ' Copy dataset to file
                WriteXML(SelectedDB, DBfilepath)
                ' Give feedback on the operation
                LabelDBStatus.Text = "Data Base succesfully copied"
                LabelDBStatus.Appearance.ForeColor = Color.Green
                ' SelectedDB itself is unchanged, so the view needs no rebuild; only the shown
                ' name changes.
                LabelDB.Text = "DB: " + DBname
            End If
        End If
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub CleanDB_Click(sender As Object, e As EventArgs) Handles CleanDB.Click
        ' Deletes the selected database
        If SelectedDB IsNot Nothing Then
            ' Delete content in the Dataset
            SelectedDB.Clear()
            ' Release selected table/station
            SelectedTable = SelectedDB.Tables("EarthStationDatabase")
            ' SelectedDB.Clear removed only rows, so the table reassigned above still has its
            ' columns; dropping the selection makes UpdateView empty the edit fields.
            SelectedStation = Nothing
            ' Empty the DB file
            WriteXML(SelectedDB, DBfilepath)
            ' Updates the view and gives feedback
            UpdateView()
            ' Set after UpdateView, which would otherwise blank it.
            LabelDBStatus.Text = "Data Base cleaned"
            LabelDBStatus.Appearance.ForeColor = Color.Red
        End If
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub CopyItem_Click(sender As Object, e As EventArgs) Handles CopyItem.Click
        ' Copies a certain station to another existing database which does not already contain the same station ID
        Dim DBdataset As New DataSet

        ' Create dialog window
        Dim openFileDialog1 As New OpenFileDialog
        With openFileDialog1
            .Title = "Open File Dialog"
            .InitialDirectory = DBfilepath
            .Filter = FileFilter
            .FilterIndex = 2  ' Initializes the filter search to text file
            .RestoreDirectory = True
        End With

        ' Check Response
        Dim flag As Boolean
        ' The station written is built by AddStation from the current editor texts, not from
        ' SelectedStation's stored values, so unsaved edits are copied as they stand.
        If (openFileDialog1.ShowDialog() = DialogResult.OK) Then
            ReadXML(DBdataset, openFileDialog1.FileName)
            ' A target file with no stations may read back without this table, so in that case its
            ' schema is built below before adding.
            If DBdataset.Tables("EarthStationDatabase") IsNot Nothing Then
                AddStation(DBdataset.Tables("EarthStationDatabase"), flag)
                ' SortIt writes the target DataSet back to the chosen file even when AddStation
                ' refused a duplicate ID; the open DB and its file are not touched.
                SortIt(DBdataset, openFileDialog1.FileName)
            Else
                ' Creates the DB from scratch
                DBdataset.Tables.Add("EarthStationDatabase")
                DBdataset.Tables("EarthStationDatabase").Columns.Add("ID")
                DBdataset.Tables("EarthStationDatabase").Columns.Add("Longitude")
                DBdataset.Tables("EarthStationDatabase").Columns.Add("Latitude")
                DBdataset.Tables("EarthStationDatabase").Columns.Add("Altitude")
                AddStation(DBdataset.Tables("EarthStationDatabase"), flag)
                SortIt(DBdataset, openFileDialog1.FileName)
            End If
            ' Update View and give feedback
            If flag Then
                LabelStatusUpdate.Text = "Station Copied"
                LabelStatusUpdate.Appearance.ForeColor = Color.Green
            Else
                LabelStatusUpdate.Text = "Station not Copied"
                LabelStatusUpdate.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub DeleteItem_Click(sender As Object, e As EventArgs) Handles DeleteItem.Click
        ' Deletes the selected station
        If SelectedStation IsNot Nothing Then
            ' Delete only marks the row; AcceptChanges removes it from Rows, so the count, the
            ' file write and the combo refill all leave it out.
            SelectedStation.Delete()
            SelectedTable.AcceptChanges()
            NumberOfStations = SelectedTable.Rows.Count
            WriteXML(SelectedDB, DBfilepath)
            SelectedStation = Nothing
            UpdateView()
            ' Set after UpdateView, which clears this label.
            LabelStatusUpdate.Text = "Station Deleted"
            LabelStatusUpdate.Appearance.ForeColor = Color.Red
        End If
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub ModifyItem_Click(sender As Object, e As EventArgs) Handles ModifyItem.Click
        ' Modifies the selected station
        If SelectedStation IsNot Nothing Then
            ' The ID text is kept so SetES can find the same row again after the edit.
            Dim ESID As String = ID.Text
            For Each row As DataRow In SelectedTable.Rows
                ' The selected row is skipped so keeping its own ID is allowed; deleted rows are
                ' skipped because reading their fields throws.
                If row IsNot SelectedStation AndAlso row.RowState <> DataRowState.Deleted AndAlso row("ID").ToString = ID.Text Then
                    Dim popup As New MsgPopUp("WARNING!" + vbCrLf + "Please change station ID, it already exists")
                    popup.ShowDialog()
                    popup.Dispose()
                    Exit Sub
                End If
            Next
            SelectedStation("ID") = ID.Text
            SelectedStation("Longitude") = TextBoxToString(Longitude.Text)
            SelectedStation("Latitude") = TextBoxToString(Latitude.Text)
            SelectedStation("Altitude") = TextBoxToString(Altitude.Text)
            ' SortIt writes the sorted rows to file but does not reorder SelectedTable, so the
            ' combo keeps the in-memory order until the file is loaded again.
            SortIt(SelectedDB, DBfilepath)
            ' The rows are the same objects after SortIt and ESID equals the new ID text, so this
            ' finds the edited row and keeps it selected.
            SetES(ESID)
            UpdateView()
            LabelStatusUpdate.Text = "Station Modified"
            LabelStatusUpdate.Appearance.ForeColor = Color.Green
        End If
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub AddItem_Click(sender As Object, e As EventArgs) Handles AddItem.Click
        ' Adds a station to the selected database
        Dim ESID As String = ID.Text
        ' An empty ID is refused before any table is touched.
        If ID.Text = "" Then
            Dim popup As New MsgPopUp("WARNING!" + vbCrLf + "Please insert a station ID")
            popup.ShowDialog()
            popup.Dispose()
        Else
            If SelectedTable IsNot Nothing Then
                Dim asserted As Boolean
                AddStation(SelectedTable, asserted)
                If asserted Then
                    ' SortIt writes the sorted file and LoadDB reads it back, replacing SelectedDB
                    ' with rows in ID order; the old row objects are gone, so SetES selects the
                    ' new station by its ID in the reloaded table.
                    SortIt(SelectedDB, DBfilepath)
                    LoadDB(DBfilepath)
                    SetES(ESID)
                    UpdateView()
                    ' Writes the reloaded DataSet back to the same path after the view is rebuilt.
                    WriteXML(SelectedDB, DBfilepath)
                    LabelStatusUpdate.Text = "Station Added"
                    LabelStatusUpdate.Appearance.ForeColor = Color.Green
                End If
            Else
                Dim popup As New MsgPopUp("WARNING!" + vbCrLf + "Please select a DB or Initialize a new one")
                popup.ShowDialog()
                popup.Dispose()
                LabelStatusUpdate.Text = "Station not Added"
                LabelStatusUpdate.Appearance.ForeColor = Color.Red
            End If
        End If

    End Sub

    ''' <summary>
    ''' Takes the text after the last backslash: "C:\data\DBv2.ESdb" gives "DBv2.ESdb", and a path
    ''' with no backslash, such as the default "DBv2.ESdb", is kept whole.
    ''' </summary>
    Private Sub getDBName()
        ' Retrieves the DB name from the DB filepath string
        Dim splitStr() As String = DBfilepath.Split("\".ToCharArray)
        DBname = splitStr(splitStr.Count - 1)
    End Sub
    ''' <summary>
    ''' Splits on every dot and, when the last piece is not "ESdb", rejoins the other pieces and
    ''' appends "ESdb": "C:\a\b.xml" gives "C:\a\b.ESdb".
    ''' </summary>
    Private Sub FixExtension()
        ' Fixes the file extension in case extension is different from standards '
        Dim splitStr() As String = DBfilepath.Split(".".ToCharArray)
        Dim newFilePath As String = ""
        If splitStr(splitStr.Count - 1) <> "ESdb" Then
            For i = 0 To splitStr.Count - 2
                newFilePath = newFilePath + splitStr(i) + "."
            Next
            newFilePath = newFilePath + "ESdb"
            DBfilepath = newFilePath
        End If
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub Close_Click(sender As Object, e As EventArgs) Handles CloseWindow.Click
        RaiseEvent CloseEvent("ESDB")
    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub SortIt(ByRef DB As DataSet, filepath As String)
        ' Sorts alphabetically based on ID parameter
        Dim i As Integer
        ' Collects every ID and sorts them with List.Sort's default string comparison.
        Dim IDs As New List(Of String)
        Dim DBtable As DataTable = DB.Tables("EarthStationDatabase")
        ' Copy ID into a list
        For i = 0 To DBtable.Rows.Count - 1
            IDs.Add(DBtable.Rows(i)("ID").ToString)
        Next
        ' Sort the list
        IDs.Sort()
        ' Sort the DB accordingly
        Dim SortedDB As New DataSet
        ' A fresh DataSet with the same name and schema receives the rows, so the caller's DataSet
        ' is left as it was.
        Dim sbN As String = DB.DataSetName
        SortedDB.DataSetName = sbN
        SortedDB.Tables.Add("EarthStationDatabase")
        SortedDB.Tables("EarthStationDatabase").Columns.Add("ID")
        SortedDB.Tables("EarthStationDatabase").Columns.Add("Longitude")
        SortedDB.Tables("EarthStationDatabase").Columns.Add("Latitude")
        SortedDB.Tables("EarthStationDatabase").Columns.Add("Altitude")
        Dim SortedDBtable = SortedDB.Tables("EarthStationDatabase")

        Dim go As Boolean = True
        For j = 0 To IDs.Count - 1
            ' For each sorted ID the source rows are scanned from the start to the first row with
            ' that ID, which relies on the unique IDs kept by AddStation and ModifyItem_Click.
            ' Example: rows B, A sort to A, B; A is found at row 1, then B at row 0.
            i = -1
            go = True
            Do While (go)
                i = i + 1
                If (DBtable.Rows(i)("ID").ToString = IDs.Item(j)) Then
                    SortedDBtable.Rows.Add("")
                    SortedDBtable.Rows(SortedDBtable.Rows.Count - 1)("ID") = DBtable.Rows(i)("ID")
                    SortedDBtable.Rows(SortedDBtable.Rows.Count - 1)("Longitude") = DBtable.Rows(i)("Longitude")
                    SortedDBtable.Rows(SortedDBtable.Rows.Count - 1)("Latitude") = DBtable.Rows(i)("Latitude")
                    SortedDBtable.Rows(SortedDBtable.Rows.Count - 1)("Altitude") = DBtable.Rows(i)("Altitude")
                    go = False
                End If
            Loop
        Next

        ' Sanity check
        If SortedDBtable.Rows.Count <> DBtable.Rows.Count Then
            ' Reached only if the copied count differs from the source count; the file is still
            ' written afterwards.
            MsgBox("An error occurred on DB sorting")
        End If

        ' Save the sorted DB to file
        WriteXML(SortedDB, filepath)

    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    ' Load function, fills dataset and table
    Public Sub LoadDB(filepath As String)
        ' The file is read first, so a read error leaves the current DB in place.
        Dim NewDB As New DataSet
        ReadXML(NewDB, filepath)
        If SelectedDB IsNot Nothing Then
            ' The previous DataSet is disposed only after the new file has been read.
            SelectedDB.Dispose()
        End If
        DBfilepath = filepath
        getDBName()
        SelectedDB = NewDB
        ' A file holding no stations can load with no tables, and another file may lack this
        ' table, so the schema is rebuilt here. The names "EarthStationDatabase", "ID",
        ' "Longitude", "Latitude" and "Altitude" must match the other places that build this table.
        If SelectedDB.Tables("EarthStationDatabase") Is Nothing Then
            SelectedDB.Tables.Add("EarthStationDatabase")
            SelectedDB.Tables("EarthStationDatabase").Columns.Add("ID")
            SelectedDB.Tables("EarthStationDatabase").Columns.Add("Longitude")
            SelectedDB.Tables("EarthStationDatabase").Columns.Add("Latitude")
            SelectedDB.Tables("EarthStationDatabase").Columns.Add("Altitude")
        End If
        SelectedTable = SelectedDB.Tables("EarthStationDatabase")

        NumberOfStations = SelectedTable.Rows.Count

        ' Automatically select a station
        SelectedStation = Nothing
        ' Exactly one station is selected automatically; with zero or several, nothing is selected
        ' and UpdateView empties the fields.
        If NumberOfStations = 1 Then
            SelectedStation = SelectedDB.Tables("EarthStationDatabase").Rows(0)
        End If
        UpdateView()

    End Sub
    ' -------------------------------------------------------------------------------------------------------------------------------
    Private Sub SetES(ESID As String)
        ' Automatically select a station based o the selected ID, used when Database is updated
        Try
            ' The loop keeps the last matching row; with no match SelectedStation keeps its
            ' previous value, and any error, such as SelectedTable being Nothing, is swallowed.
            For i = 0 To SelectedTable.Rows.Count - 1
                If SelectedTable.Rows(i)("ID").ToString = ESID Then
                    SelectedStation = SelectedTable.Rows(i)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles ID.EditValueChanged, Longitude.EditValueChanged,
        Latitude.EditValueChanged, Altitude.EditValueChanged
        ' Runs on every edit of any of the four fields, so the checks follow typing; the Boolean
        ' result is not used here.
        Call CheckPars()
    End Sub

    ' ======================================================== SUB & FUNCTIONS ========================================================

End Class
