Imports System.IO
Imports System.Globalization
Imports DevExpress.Utils

Partial Public Class DataBaseSatelliteForm
    Inherits DevExpress.XtraEditors.XtraForm

    'SELECTED DB data members

    'Dialog Filters

    'CloseWindow Event Declaration

    ''' <summary>
    ''' The window name lets the host tell which child window asked to close. This form always sends
    ''' "SATDB".
    ''' </summary>
    Public Delegate Sub CloseEventEventHandler(WindowName As String)

    'Form controls

#Region "SUB"

    'SUB to update the INTERFACE
    Private Sub UpdateView()

        'SUB used to update all the DataBase Interface (usually called when something change)

        'Clearing the LabelUpdate
        LabelStatusUpdate.Text = ""
        LabelDBStatus.Text = ""

        'Getting the current number of satellite
        If SelectedTable IsNot Nothing Then
            ' Without a table, NumberOfSatellites keeps its last value, but it is only shown when
            ' a DB is loaded.
            NumberOfSatellites = SelectedTable.Rows.Count
        End If

        'SELECTED DB DataBase
        If SelectedDB IsNot Nothing Then
            LabelDB.Text = "DB: " + DBname
            LCIDBnumber.TextVisible = True
            NumberLabel.Text = (NumberOfSatellites).ToString()
        Else
            LabelDB.Text = ""
            LCIDBnumber.TextVisible = False
            NumberLabel.Text = ""
        End If

        DBButtonsAvailability()


        SatelliteButtonsAvailability()

        'SATELLITE DataBase
        ComboBoxStation.Properties.Items.Clear()

        ' Items were cleared above and are refilled from the current table, so the list never
        ' mixes two databases.
        If SelectedTable IsNot Nothing Then
            FillComboBox()
        End If

        If SelectedSatellite IsNot Nothing Then
            'Recall SUB to fillin the Form
            FillFields()
        Else
            ' With no selected satellite, every field is blanked and the epoch defaults to today
            ' at 00:00:00.
            ComboBoxStation.SelectedItem = Nothing
            ID.Text = ""
            SemiMajorAxis.Text = ""
            Eccentricity.Text = ""
            MeanAnomaly.Text = ""
            PerigeeArgument.Text = ""
            RightAscension.Text = ""
            Inclination.Text = ""
            EpochDate.DateTime = DateTime.Today
            EpochTime.Text = "00:00:00"

            'Derived values
            Apogee.Text = ""
            Perigee.Text = ""
            RevolutionTime.Text = ""
            TrueAnomaly.Text = ""
        End If

    End Sub


    'SUB to manage the availability of the SC related buttons
    Private Sub SatelliteButtonsAvailability()

        'SUB used to add manage the buttons related to Satellites

        'Variable used to set the button availability
        Dim enable As Boolean = False

        ' Modify, copy and delete need a selected row.
        If SelectedSatellite IsNot Nothing Then
            enable = True
        End If

        ModifyItem.Enabled = enable
        CopyItem.Enabled = enable
        DeleteItem.Enabled = enable
    End Sub

    'SUB to manage the availability of the DataBase related buttons
    Private Sub DBButtonsAvailability()

        'SUB used to add manage the buttons related to Data Base

        'Variable used to set the button availability
        Dim enable As Boolean = False

        ' Add, copy DB, clean and TLE import need a loaded DB, since they all write to SelectedDB
        ' or DBfilepath.
        If SelectedDB IsNot Nothing Then
            enable = True
        End If

        AddItem.Enabled = enable
        CopyDB.Enabled = enable
        CleanDB.Enabled = enable
        TLEButton.Enabled = enable

    End Sub

    'Event Handler for the selection of a satellite in the ComboBox
    Private Sub ComboBoxStation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStation.SelectedIndexChanged

        'SUB used to set the SELECTED SATELLITE from the ComboBox

        If ComboBoxStation.SelectedIndex > -1 Then
            'Setting the selected satellite
            SelectedSatellite = SelectedTable.Rows(ComboBoxStation.SelectedIndex)

            'Clearing the status labels
            LabelStatusUpdate.Text = ""
            LabelDBStatus.Text = ""

            'Updating the buttons and the fields
            DBButtonsAvailability()
            SatelliteButtonsAvailability()
            FillFields()
        ElseIf ComboBoxStation.Properties.Items.Count > 0 AndAlso SelectedSatellite IsNot Nothing Then
            ' Setting the index re-enters this handler, so a cleared selection falls back to the
            ' first entry while a satellite is selected.
            ComboBoxStation.SelectedIndex = 0
        End If
    End Sub

    'SUB to fix the extension of a file (Checks if there is an Extension and eventually adds it)
    Private Sub FixExtension()

        'Sub to check if a DB file has the right extension and eventually add it

        ' Checks if the selected file has an extension
        Dim check_array() As String

        'Split the file
        check_array = DBfilepath.Split(".".ToCharArray())

        'Fix the extension
        Dim new_filepath As String = ""

        'Check if the extension is there 
        If check_array(check_array.Count - 1) <> "SCdb" Then
            ' Path.GetExtension looks only at the file name. A dot in a folder, as in
            ' "C:\a.b\sats", leaves check_array useless, so ".SCdb" is appended to the whole path
            ' instead.
            If Path.GetExtension(DBfilepath) = "" Then
                'No extension: adding it to the whole file path
                DBfilepath = DBfilepath + ".SCdb"
            Else
                ' The last extension is replaced: "sats.xml" becomes "sats.SCdb". The test above
                ' is case-sensitive, so "sats.scdb" is also rewritten to "sats.SCdb".
                For j As Integer = 0 To check_array.Count - 2
                    new_filepath = new_filepath + check_array(j) + "."
                Next

                new_filepath = new_filepath + "SCdb"

                DBfilepath = new_filepath
            End If
        End If

    End Sub


    Private Sub Close_Click(sender As Object, e As EventArgs) Handles CloseWindow.Click
        'Fire the BtnExit_Click event for Main Form with "SATDB" string as argument
        RaiseEvent CloseEvent("SATDB")
    End Sub

#End Region

#Region "DB OPERATION BUTTON"

    'Event Handler for creating a new Database and setting this as the Active Database
    Private Sub NewDB_Click(sender As Object, e As EventArgs) Handles NewDB.Click

        'SUB used as a button to create a NEW DB... with the new DB file naming part

        'Calling the save file dialog
        Dim SaveFileDialog1 As New SaveFileDialog

        'Calling the FileFilter for the Dialog
        SaveFileDialog1.Filter = FileFilter

        'Restoring the index of the filter
        SaveFileDialog1.FilterIndex = 2

        'Restoring the directory
        SaveFileDialog1.RestoreDirectory = True

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'Get the output file path
            DBfilepath = SaveFileDialog1.FileName

            'Check the extension and eventually fix it
            FixExtension()

            'Initialize the new DB
            InitNewDB()

            'Update the interface
            UpdateView()
        End If

    End Sub


    'Event Handler for copying the active DataBase to a new file
    Private Sub CopyDB_Click(sender As Object, e As EventArgs) Handles CopyDB.Click

        'SUB used to creates a copy of the Active DataBase
        Dim SelectedDB2 As DataSet = SelectedDB

        'Calling the save file dialog
        Dim SaveFileDialog1 As New SaveFileDialog

        If SelectedDB IsNot Nothing Then

            'Calling the FileFilter for the Dialog
            SaveFileDialog1.Filter = FileFilter

            'Restoring the index of the filter
            SaveFileDialog1.FilterIndex = 2

            'Restoring the directory
            SaveFileDialog1.RestoreDirectory = True

            'Saving the new File
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' From here on the active file path is the copy. Later edits of SelectedDB are
                ' saved to the new file.
                DBfilepath = SaveFileDialog1.FileName

                'Get the DataSet name
                getDBName()

                'Check the extension and eventually fix it
                FixExtension()

                ' The copy is written from memory, so it holds SelectedDB as currently loaded.
                WriteXML(SelectedDB, DBfilepath)

                LabelDBStatus.Text = "Data Base succesfully copied"
                LabelDBStatus.Appearance.ForeColor = Color.Green
                LabelDB.Text = "DB: " + DBname
            End If
        End If
    End Sub


    'Event Handler for cleaning the active DataBase
    Private Sub CleanDB_Click(sender As Object, e As EventArgs) Handles CleanDB.Click

        'SUB used to clean a Data Base (not a file)

        'Cleaning action performed if and only if a DB is available
        If SelectedDB IsNot Nothing Then

            'Clearing the DB
            SelectedDB.Clear()

            'Settings the table and the satellite of the selected DB as NOTHING
            SelectedTable = SelectedDB.Tables("SatelliteDatabase")
            ' Clear removes rows but keeps the table and its columns. The emptied DB is written to
            ' the file at once.
            SelectedSatellite = Nothing

            'Editing the active file
            WriteXML(SelectedDB, DBfilepath)

            'Updating the LIST CONTROL
            UpdateView()

            'Settings the Satellite DB as NOTHING
            LabelDBStatus.Text = "Data Base cleaned"
            LabelDBStatus.Appearance.ForeColor = Color.Red
        End If
    End Sub

    'Sub to copy a DB into the ACTIVE one
    Private Sub CopyItem_Click(sender As Object, e As EventArgs) Handles CopyItem.Click

        'SUB used to copy one object from a database to the ACTIVE one

        'Setting the SOURCE DB
        Dim sourceDB As New DataSet, sourceTable As DataTable, disabledItem As Boolean

        'Creating the OpenFile DIALOG
        Dim openFileDialog1 As New OpenFileDialog With {
            .Title = "Open File Dialog",
            .InitialDirectory = DBfilepath,
            .Filter = FileFilter,
            .FilterIndex = 2,
            .RestoreDirectory = True
            }

        'DataSet Management
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            ReadXML(sourceDB, openFileDialog1.FileName)
            ' A chosen file without the table gets the standard nine columns, so the satellite can
            ' still be appended. The active DB is left unchanged by this copy.
            If sourceDB.Tables("SatelliteDatabase") IsNot Nothing Then
                'Add the element to the active table transforming it into a DataSet
                sourceTable = sourceDB.Tables("SatelliteDatabase")
                Call AddSatellite(sourceTable, disabledItem)
                'Call the sort module
                Call SortIt(sourceDB, openFileDialog1.FileName)
            Else
                'No table case, creating the table anyway
                sourceDB.Tables.Add("SatelliteDatabase")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("ID")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("SemiMajorAxis")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("Eccentricity")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("PerigeeArgument")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("RightAscension")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("Inclination")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("MeanAnomaly")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("EpochDate")
                sourceDB.Tables("SatelliteDatabase").Columns.Add("EpochTime")

                'Add the element to the active table transforming it into a DataSet
                sourceTable = sourceDB.Tables("SatelliteDatabase")
                Call AddSatellite(sourceTable, disabledItem)
                'Call the sort module
                Call SortIt(sourceDB, openFileDialog1.FileName)
            End If

            'The XML was written, sorted, by the sort module
            LabelStatusUpdate.Text = "Satellite Copied"
            LabelStatusUpdate.Appearance.ForeColor = Color.Green
        End If
    End Sub

    'Event Handler for deleting a satellite
    Private Sub DeleteItem_Click(sender As Object, e As EventArgs) Handles DeleteItem.Click

        'SUB used to delete a satellite from a DB

        If SelectedSatellite IsNot Nothing Then
            'Deleting the selected Satellite
            SelectedTable.Rows.Remove(SelectedSatellite)

            'Updating the Number of satellite
            NumberOfSatellites = SelectedTable.Rows.Count

            'Editing the active file
            WriteXML(SelectedDB, DBfilepath)

            'Nulling the SelectedSatellite
            SelectedSatellite = Nothing

            'Updating the interface
            UpdateView()

            'Setting the LabelStatusUpdate
            LabelStatusUpdate.Text = "SC Deleted"
            LabelStatusUpdate.Appearance.ForeColor = Color.Red
        End If
    End Sub

    'Event Handler for Modifing a satellite in the active DB
    Private Sub ModifyItem_Click(sender As Object, e As EventArgs) Handles ModifyItem.Click

        'Sub used to modify a parameter from a given Satellite in the active DB... with the modify DB file naming part

        If SelectedSatellite IsNot Nothing Then

            'Storing the ID
            Dim ID As String

            'Saving the ID ( in case of a change )
            ID = Me.ID.Text

            'Changing the values
            SelectedSatellite("ID") = Me.ID.Text
            ' The ID typed in the field was kept above so the row can be found again after sorting
            ' moves it.
            SelectedSatellite("SemiMajorAxis") = TextBoxToString(SemiMajorAxis.Text)
            SelectedSatellite("Eccentricity") = TextBoxToString(Eccentricity.Text)
            SelectedSatellite("MeanAnomaly") = TextBoxToString(MeanAnomaly.Text)
            SelectedSatellite("PerigeeArgument") = TextBoxToString(PerigeeArgument.Text)
            SelectedSatellite("RightAscension") = TextBoxToString(RightAscension.Text)
            SelectedSatellite("Inclination") = TextBoxToString(Inclination.Text)
            ' Dates are stored as dd/MM/yyyy with the invariant culture, the same format the TLE
            ' import writes.
            SelectedSatellite("EpochDate") = EpochDate.DateTime.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
            ' EpochTime must parse as a date or time in the current culture. Otherwise CType
            ' throws and nothing below runs.
            SelectedSatellite("EpochTime") = CType(EpochTime.Text, Date).ToString("HH:mm:ss", CultureInfo.InvariantCulture)

            'Calling the sort module
            Call SortIt(SelectedDB, DBfilepath)

            'Updating the DB Values
            LoadDB(DBfilepath)

            'Setting Satellite ID
            SetSatellite(ID)

            'Updating the interface
            UpdateView()

            'Setting the LabelStatusUpdate
            LabelStatusUpdate.Text = "Satellite Modified"
            LabelStatusUpdate.Appearance.ForeColor = Color.Green

        End If
    End Sub

    'Event Handler of AddItem Button ( first add a dummy item to the active DB and then allow modification )
    Private Sub AddItem_Click(sender As Object, e As EventArgs) Handles AddItem.Click

        'Sub used to add a NEW satellite to the active DB

        Dim ID As String, addOK As Boolean

        'Saving the ID ( in case of a change )
        ID = Me.ID.Text

        'Checking if an ID is provided
        If ID = "" Then
            Dim msgform As New MsgPopUp("WARNING!" + ControlChars.NewLine +
                                "Please insert an ID")
            msgform.ShowDialog()
            msgform.Dispose()
        Else
            'Checking if an active DB is given
            If SelectedTable IsNot Nothing Then

                'Add the element to the active table transforming it into a DataSet
                Call AddSatellite(SelectedTable, addOK)

                ' SortIt only rewrites the file. LoadDB must follow so the sorted rows reach
                ' SelectedTable before SetSatellite looks up the ID.
                If addOK Then
                    'Call the sort module
                    Call SortIt(SelectedDB, DBfilepath)

                    'Updating the DB Values
                    LoadDB(DBfilepath)

                    'Setting Satellite ID
                    SetSatellite(ID)

                    'Updating the interface
                    UpdateView()

                    'Setting the LabelStatusUpdate
                    LabelStatusUpdate.Text = "Satellite Added"
                    LabelStatusUpdate.Appearance.ForeColor = Color.Green
                End If
            Else
                'No active DB, error message
                Dim msgform As New MsgPopUp("WARNING!" + ControlChars.NewLine +
                                    "Select a DB or Initialize a new one")
                msgform.ShowDialog()
                msgform.Dispose()

                'Setting the LabelStatusUpdate
                LabelStatusUpdate.Text = "Satellite not Added"
                LabelStatusUpdate.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

#End Region

#Region "TLE MGM"

    'Handler to add a TLE Catalog
    Private Sub TLEButton_Click(sender As Object, e As EventArgs) Handles TLEButton.Click

        'SUB used to add a complete TLE catalog CSV file
        Dim openFileDialog1 As New OpenFileDialog

        'Creating the OpenFile DIALOG with the TLE Filter
        openFileDialog1.Title = "Open File Dialog"
        openFileDialog1.InitialDirectory = DBfilepath
        openFileDialog1.Filter = TLEFilter
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = DialogResult.OK Then

            'Creating the StreamReader
            Dim oread As StreamReader
            oread = New StreamReader(openFileDialog1.FileName)

            'Checking file integrity
            If (CheckTLEfiles(oread)) Then
                'Closing current reader and re-opening the text file (so rewind to be done)
                oread.Close()
                ' The check has read the stream to the end, so the file is reopened to start
                ' adding from the first line.
                oread = New StreamReader(openFileDialog1.FileName)

                'Adding satellites
                Try
                    AddTLESatellites(oread)
                Catch ex As Exception
                    'Reloading the file drops the rows of the failed import
                    LoadDB(DBfilepath)
                    Dim msgform As New MsgPopUp("WARNING!!" + ControlChars.NewLine + "FILE FORMAT ERROR")
                    msgform.ShowDialog()
                    msgform.Dispose()
                Finally
                    'Closing the reader TLE Reader
                    oread.Close()
                End Try
            Else
                'Closing the reader TLE Reader
                oread.Close()
                Exit Sub
            End If
        End If

    End Sub

    'Function used to check the integrity and data format of a given TLE
    Private Function CheckTLEfiles(oread As StreamReader) As Boolean

        'Function used to check the integrity and data format in a TLE catalog file

        Dim templine As String
        Dim confirmweb As String = ""
        Dim msgform As MsgPopUp, confirmformyesno As MsgPopUp2btn
        Dim TLEcount As Integer = 0, ncheck As Integer = 0
        Dim errorfound As Boolean = False
        Dim test As Double

        Try
            'Reading the TLE file data
            Do While oread.Peek() <> -1
                'Reading the name of the satellite
                templine = Trim(oread.ReadLine())

                'Checking if the line is empty
                If templine = "" Then
                    ' errorfound is never reset. One bad record fails the whole file and stops
                    ' both counters from growing.
                    errorfound = True
                End If

                'Checking if the next line starts with "1 "
                If oread.Peek() <> -1 Then
                    ' Only the first character of each element line is checked, so any line
                    ' starting with the right digit passes.
                    If Double.TryParse(oread.ReadLine.Substring(0, 1), test) Then
                        If test <> 1.0# Then
                            errorfound = True
                        End If
                    Else
                        errorfound = True
                    End If

                    'Checking if the next line starts with "2 "
                    If oread.Peek() <> -1 Then
                        If Double.TryParse(oread.ReadLine.Substring(0, 1), test) Then
                            If test <> 2.0# Then
                                errorfound = True
                            End If
                        Else
                            errorfound = True
                        End If
                    Else
                        errorfound = True
                    End If
                Else
                    ' A name line with no element lines after it, such as a trailing line, counts
                    ' as a format error.
                    errorfound = True
                End If

                'Checking if the ID is already present in the DB
                Dim isPresent As Boolean = False
                ' IDs are compared as exact, case-sensitive strings against the trimmed name line.
                ' A name repeated inside the file is counted as new each time here.
                For i As Integer = 0 To SelectedTable.Rows.Count - 1
                    If SelectedTable.Rows(i)("ID").ToString() = templine Then
                        isPresent = True
                    End If
                Next

                ' ncheck counts well-formed records whose name is not yet in the table. TLEcount
                ' counts all well-formed records.
                If isPresent = False And errorfound = False Then
                    'Increments the added satellite counter
                    ncheck = ncheck + 1
                End If

                If errorfound = False Then
                    'Increments the read satellite counter (no error occurred)
                    TLEcount = TLEcount + 1
                End If
            Loop

            'File reading finished
            If errorfound = False Then
                ' With no new IDs the import is not offered and the function returns False.
                If ncheck > 0 Then
                    confirmweb = "Number of satellites read: " + TLEcount.ToString()
                    confirmweb = confirmweb + ControlChars.NewLine + "Number of new satellites : " + ncheck.ToString()
                    confirmweb = confirmweb + ControlChars.NewLine + ControlChars.NewLine + "Proceed with the DB update?"

                    'Message form showing the confirmation
                    confirmformyesno = New MsgPopUp2btn(confirmweb)
                    confirmformyesno.ShowDialog()

                    'Setting the Msgform Dialog results
                    If confirmformyesno.DialogResult = DialogResult.Yes Then
                        confirmformyesno.Dispose()
                        ' Only Yes lets the import run. Any other result leaves the return value
                        ' at False.
                        CheckTLEfiles = True
                    ElseIf confirmformyesno.DialogResult = DialogResult.Cancel Then
                        confirmformyesno.Dispose()
                        CheckTLEfiles = False
                    End If

                Else
                    confirmweb = "Number of satellites read: " + TLEcount.ToString()
                    confirmweb = confirmweb + ControlChars.NewLine + ControlChars.NewLine + "NO NEW SATELLITES"

                    'Message form showing the end of the adding process
                    msgform = New MsgPopUp(confirmweb)
                    msgform.ShowDialog()

                    'Setting the Msgform Dialog results
                    If msgform.DialogResult = DialogResult.Yes Then
                        msgform.Dispose()
                        CheckTLEfiles = False
                    End If
                End If
            Else
                confirmweb = "WARNING!!!"
                confirmweb = confirmweb + ControlChars.NewLine + "FILE FORMAT ERROR"

                'Message form showing the confirmation
                msgform = New MsgPopUp(confirmweb)
                msgform.ShowDialog()

                'Setting the Msgform Dialog results
                If msgform.DialogResult = DialogResult.Yes Then
                    msgform.Dispose()
                    CheckTLEfiles = False
                    Exit Function
                End If

                'Exiting the function
                CheckTLEfiles = False
            End If
        Catch ex As Exception
            confirmweb = "WARNING!!"
            confirmweb = confirmweb + ControlChars.NewLine + "FILE FORMAT ERROR"

            'Message form showing the confirmation
            msgform = New MsgPopUp(confirmweb)
            msgform.ShowDialog()

            'Setting the Msgform Dialog results
            msgform.Dispose()

            'Exiting the function
            CheckTLEfiles = False
        End Try

    End Function

    'Sub used to add the TLE satellite to the active database
    Private Sub AddTLESatellites(oread As StreamReader)

        'Sub used to add the TLE satellite to the active database

        'TLE variables
        Dim templine1 As String
        Dim templine2 As String
        Dim TempEccentricity As Double, TempMeanMotion As Double, TempSemiMajorAxis As Double
        Dim TempEpochYear As Double, TempEpochDays As Double, TempEpochFraction As Double
        Dim TempEpochDate As Date, TempEpochTime As Date
        Dim TempSatelliteID As String

        'TLE counters
        Dim TLEnumberTotal As Integer = 0
        Dim Resultweb As String = ""
        Dim FirstID As String = ""

        'TLE line loop
        Do While oread.Peek() <> -1

            'Reading the name of the satellite
            TempSatelliteID = Trim(oread.ReadLine())

            'Checking if the ID is already present in the DB
            Dim isPresent As Boolean = False
            For i As Integer = 0 To SelectedTable.Rows.Count - 1
                ' Rows added earlier in this loop are searched too, so a name repeated in the same
                ' file is added only once.
                If SelectedTable.Rows(i)("ID").ToString() = TempSatelliteID Then
                    isPresent = True
                End If
            Next

            If Not (isPresent) Then
                'Adding data to the DB
                SelectedTable.Rows.Add("")
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("ID") = TempSatelliteID

                'Reading data from the first row
                templine1 = oread.ReadLine()

                'Satellite Epoch Year on the actual data format
                TempEpochYear = Double.Parse(templine1.Substring(18, 2), culture_enUS)

                'Satellite Epoch Days
                TempEpochDays = Double.Parse(templine1.Substring(20, 3), culture_enUS)

                'Setting up satellite EPOCH DATE
                TempEpochDate = DateTime.FromOADate(36525)
                TempEpochDate = TempEpochDate.AddYears(CInt(TempEpochYear))
                TempEpochDate = TempEpochDate.AddDays(CInt(TempEpochDays))

                'Satellite Epoch Date
                TempEpochFraction = Double.Parse("0." + templine1.Substring(24, 8), culture_enUS)
                TempEpochTime = DateTime.FromOADate(TempEpochFraction)

                'Reading data from the second line
                templine2 = oread.ReadLine()

                'Satellite Inclination
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("Inclination") = Double.Parse(templine2.Substring(8, 8), culture_enUS)

                'Satellite Right Ascension
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("RightAscension") = Double.Parse(templine2.Substring(17, 8), culture_enUS)

                'Satellite Eccentricity
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("Eccentricity") = Double.Parse("0." + templine2.Substring(26, 7), culture_enUS).ToString("0.0000000", culture_enUS)

                'Satellite Argument of the Perigee
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("PerigeeArgument") = Double.Parse(templine2.Substring(34, 8), culture_enUS)

                'Satellite Mean Anomaly
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("MeanAnomaly") = Double.Parse(templine2.Substring(43, 8), culture_enUS)

                'Satellite Mean Motion and Semi Major Axis
                TempMeanMotion = Double.Parse(templine2.Substring(52, 11), culture_enUS)
                ' Kepler's third law from the TLE mean motion in revolutions per day. 13750.98708
                ' equals 86400 / (2π), so 13750.98708 / n is the orbital period divided by 2π in
                ' seconds. That value is squared, multiplied by 398601.3 and raised to about 1/3.
                ' Example: n = 15.5 gives 887.16; 887.16² × 398601.3 ≈ 3.137e11, and its cube root
                ' is ≈ 6795.
                TempSemiMajorAxis = (((13750.98708 / TempMeanMotion) ^ 2) * 398601.3) ^ 0.333333333333
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("SemiMajorAxis") = TempSemiMajorAxis.ToString(culture_enUS)

                'Satellite EPOCH date and time
                'Date
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("EpochDate") = TempEpochDate.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
                'Time
                SelectedTable.Rows(SelectedTable.Rows.Count - 1)("EpochTime") = TempEpochTime.ToString("HH:mm:ss")

                'Increment of satellites number and ID update in the string
                TLEnumberTotal = TLEnumberTotal + 1
                Resultweb = Resultweb + ControlChars.NewLine + TempSatelliteID
                ' FirstID is the first added satellite in file order. It is reselected after the
                ' reload, even though sorting may move it.
                If TLEnumberTotal = 1 Then FirstID = TempSatelliteID
            Else
                'Skip the next lines
                templine1 = oread.ReadLine()
                templine2 = oread.ReadLine()
            End If
        Loop

        'Calling the sort module
        Call SortIt(SelectedDB, DBfilepath)

        'Updating the DB Values
        LoadDB(DBfilepath)

        'Setting Satellite ID
        SetSatellite(FirstID)

        'Updating the interface
        UpdateView()

        'Satellite count information
        Resultweb = TLEnumberTotal.ToString() + " Satellites Added:" + Resultweb

        'Message form showing the end of the adding process
        Dim msgform As New MsgPopUp(Resultweb)
        msgform.ShowDialog()
        msgform.Dispose()

    End Sub

#End Region

#Region "LOADING & SORTING SUBS"

    'Sub to sort a DB and avoid injustions... ( ORDER DOES MATTER, at least in THIS dataset... )
    Private Sub SortIt(ByRef DB As DataSet, filepath As String)

        'SUB used to sort a dataset and avoid injuctions
        Dim str As List(Of String) = New List(Of String)()
        ' Only the sorted copy is written to filepath. DB itself keeps its old row order until the
        ' file is reloaded.
        Dim table1 As DataTable = DB.Tables("SatelliteDatabase")

        For i As Integer = 0 To (table1.Rows.Count - 1)
            str.Add(table1.Rows(i)("ID").ToString())
        Next
        ' IDs sort as text, not numbers: "9", "10", "2" become "10", "2", "9".
        str.Sort()

        'Writes the S/C in a new file following the alphanumeric order (ID based)
        'Creates a NEW DataBase
        Dim DB2 As New DataSet
        Dim table2 As DataTable
        Dim judge As Boolean = True
        ' Copying DataSetName keeps the file's root element name across the rewrite.
        DB2.DataSetName = DB.DataSetName
        'Creates the DataTable inside the dataset that will contain the TLE data
        DB2.Tables.Add("SatelliteDatabase")
        ' These nine columns must match the lists in LoadDB and CopyItem_Click. They are added
        ' without a type, so they hold strings.
        DB2.Tables("SatelliteDatabase").Columns.Add("ID")
        DB2.Tables("SatelliteDatabase").Columns.Add("SemiMajorAxis")
        DB2.Tables("SatelliteDatabase").Columns.Add("Eccentricity")
        DB2.Tables("SatelliteDatabase").Columns.Add("PerigeeArgument")
        DB2.Tables("SatelliteDatabase").Columns.Add("RightAscension")
        DB2.Tables("SatelliteDatabase").Columns.Add("Inclination")
        DB2.Tables("SatelliteDatabase").Columns.Add("MeanAnomaly")
        DB2.Tables("SatelliteDatabase").Columns.Add("EpochDate")
        DB2.Tables("SatelliteDatabase").Columns.Add("EpochTime")

        'Settings TABLE2
        table2 = DB2.Tables("SatelliteDatabase")

        ' Each sorted ID is matched to the first table1 row carrying it that is not yet copied.
        ' The search always ends because every ID in str came from table1.
        Dim usedRows As New List(Of Integer)
        For i As Integer = 0 To str.Count - 1
            Dim j As Integer = -1
            judge = True
            While judge = True
                j = j + 1
                If table1.Rows(j)("ID").ToString() = str(i) AndAlso Not usedRows.Contains(j) Then
                    usedRows.Add(j)
                    'Loads row to DB selected table
                    table2.Rows.Add("")
                    table2.Rows(table2.Rows.Count - 1)("ID") = table1.Rows(j)("ID")
                    table2.Rows(table2.Rows.Count - 1)("SemiMajorAxis") = table1.Rows(j)("SemiMajorAxis")
                    table2.Rows(table2.Rows.Count - 1)("Eccentricity") = table1.Rows(j)("Eccentricity")
                    table2.Rows(table2.Rows.Count - 1)("MeanAnomaly") = table1.Rows(j)("MeanAnomaly")
                    table2.Rows(table2.Rows.Count - 1)("PerigeeArgument") = table1.Rows(j)("PerigeeArgument")
                    table2.Rows(table2.Rows.Count - 1)("RightAscension") = table1.Rows(j)("RightAscension")
                    table2.Rows(table2.Rows.Count - 1)("Inclination") = table1.Rows(j)("Inclination")
                    table2.Rows(table2.Rows.Count - 1)("EpochDate") = table1.Rows(j)("EpochDate")
                    table2.Rows(table2.Rows.Count - 1)("EpochTime") = table1.Rows(j)("EpochTime")
                    judge = False
                End If
            End While
        Next

        'Checking the success of sorting
        If table2.Rows.Count <> table1.Rows.Count Then
            ' A count mismatch is reported, but the file is still written.
            MsgBox("An error occurred on DB sorting")
        End If

        'Rewriting the XML
        WriteXML(DB2, filepath)
    End Sub

    'Sub to Load any DB
    Public Sub LoadDB(filepath As String)

        'Loading the XML File first, so a read error leaves the current DB in place
        Dim NewDB As New DataSet()
        ReadXML(NewDB, filepath)

        'Removing and recreating data if required
        If SelectedDB IsNot Nothing Then
            ' The old DataSet is disposed. SelectedTable and SelectedSatellite are pointed at the
            ' new one below.
            SelectedDB.Dispose()
        End If
        DBfilepath = filepath
        Call getDBName()
        SelectedDB = NewDB

        'Checking if the DB has no satellite table
        If SelectedDB.Tables("SatelliteDatabase") Is Nothing Then

            'Creates the DataTable inside the dataset that will contain the TLE data
            SelectedDB.Tables.Add("SatelliteDatabase")
            ' When the file yields no table, the same nine columns are built so SelectedTable is
            ' never Nothing after loading.
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("ID")
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("SemiMajorAxis")
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("Eccentricity")
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("PerigeeArgument")
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("RightAscension")
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("Inclination")
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("MeanAnomaly")
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("EpochDate")
            SelectedDB.Tables("SatelliteDatabase").Columns.Add("EpochTime")
        End If

        SelectedTable = SelectedDB.Tables("SatelliteDatabase")
        NumberOfSatellites = SelectedTable.Rows.Count

        'SATELLITE DataBase
        SelectedSatellite = Nothing
        ' Only a single-row DB is preselected. With more rows the user picks one.
        If NumberOfSatellites = 1 Then
            SelectedSatellite = SelectedDB.Tables("SatelliteDatabase").Rows(0)
        End If

        'Updates the View
        UpdateView()
    End Sub

    'SUB to Set the SELECTEDSATELLITE (from the SELECTEDDB)
    Private Sub SetSatellite(SatID As String)

        'SUB to set the SELECTED SATELLITE on the basis of the satellite ID contained in the SELECTED DB
        Try
            ' If several rows share the ID, the last match wins. An unknown ID leaves
            ' SelectedSatellite unchanged.
            For i As Integer = 0 To SelectedTable.Rows.Count - 1
                If SelectedTable.Rows(i)("ID").ToString() = SatID Then
                    SelectedSatellite = SelectedTable.Rows(i)
                End If
            Next
        Catch ex As Exception
            'No action required
        End Try
    End Sub

#End Region

End Class
