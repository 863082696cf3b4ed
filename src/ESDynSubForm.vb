' Provides an earth station entry form whose longitude, latitude, altitude, minimum elevation and
' ID inputs are revalidated on every edit and can be filled from a station database file. The
' constructor sets formats and ranges, then loads the default file into SelectedDB, whose
' "EarthStationDatabase" table feeds the station combo box. Picking a station copies its row into
' the inputs. LoadDB swaps in a different file, RefreshDB rereads DBfilepath, and OpenDB only
' raises UserInteraction with "ESDB" for a subscriber to handle.
Imports System.IO
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.Utils
Imports System.Data

Public Class ESDynSubForm

    Public Event UserInteraction(Action As String)

    Dim SelectedDB As DataSet
    ''' <summary>
    ''' Rows of this table are listed in the combo box in row order, so a combo box index is also a
    ''' row index here.
    ''' </summary>
    Dim SelectedTable As DataTable
    Dim SelectedStation As DataRow
    Dim NumberOfStations As Integer
    Public DBfilepath As String

    Private DBname As String
    Private FileFilter As String = "ES DB files (*.ESdb) | *.ESdb"
    Private ESDataBaseMgM As DataBaseEarthStationForm

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initFormat()

        ' Runs after initFormat, so the inputs already have their formats and start values when a
        ' station list appears; if reading the default file fails, the combo box simply stays
        ' empty.
        OpenDefaultDB()

    End Sub

    ''' <summary>
    ''' Any edit to the five inputs reruns every check; the Boolean result is not used by this
    ''' handler.
    ''' </summary>
    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles Longitude.EditValueChanged, Latitude.EditValueChanged, Altitude.EditValueChanged, MinimumElevation.EditValueChanged, ID.EditValueChanged
        CheckPars()
    End Sub

    Private Sub initFormat()
        SetFormat(Longitude, "##0.00000 deg")
        SetFormat(Latitude, "##0.00000 deg")
        SetFormat(Altitude, "######0.0000 km")
        SetFormat(MinimumElevation, "##0.00000 deg")
        Longitude.Text = 0.ToString
        Latitude.Text = 0.ToString
        Altitude.Text = 0.ToString
        MinimumElevation.Text = 0.ToString
        ID.Text = "Earth Station"
        ID.ToolTip = "The ID shall be shorten than " + MaxIDLength.ToString + " characters"


        ' These tooltip ranges match the limits in CheckPars, for example latitude from -90 to 90
        ' inclusive and altitude at least 0 km, so a limit changed in one place must also be
        ' changed in the other.
        setTooltip(Longitude, "Longitude", "=<>=", "-180", "180 deg")
        setTooltip(Latitude, "Latitude", "=<>=", "-90", "90 deg")
        setTooltip(Altitude, "Altitude", ">=", "0 km")
        setTooltip(MinimumElevation, "Elevation", "=<>=", "0", "90 deg")

    End Sub

    ''' <summary>
    ''' Each check runs even after an earlier one fails, so every field is checked on every call;
    ''' the result is True only if all five pass.
    ''' </summary>
    Private Function CheckPars() As Boolean
        CheckPars = True
        If checkTextEditValue(Longitude, "=<>=", -180, 180) = False Then
            CheckPars = False
        End If
        If checkTextEditValue(Latitude, "=<>=", -90, 90) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(Altitude, ">=", 0) = False Then
            CheckPars = False
        End If
        If checkTextEditValue(MinimumElevation, "=<>=", 0, 90) = False Then
            CheckPars = False
        End If

        If checkLengthID(ID) = False Then
            CheckPars = False
        End If

    End Function

    Private Sub FillComboBox()
        Dim stationID As String
        ComboBoxStation.Properties.TextEditStyle = TextEditStyles.DisableTextEditor
        ComboBoxStation.Properties.Items.Clear()
        ' Caches the row count for the loop; a table with zero rows leaves the combo box empty.
        NumberOfStations = SelectedTable.Rows.Count

        For i = 0 To NumberOfStations - 1
            stationID = SelectedTable.Rows(i).Item("ID").ToString
            ComboBoxStation.Properties.Items.Add(stationID)
        Next i

    End Sub

    Private Sub ComboBoxStation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStation.SelectedIndexChanged
        If ComboBoxStation.SelectedIndex < 0 Then
            SelectedStation = Nothing
        Else
            ' Depends on FillComboBox having added the IDs in row order, so SelectedIndex 2 picks
            ' Rows(2); index -1 (no selection) clears SelectedStation and leaves the inputs
            ' unchanged.
            SelectedStation = SelectedTable.Rows(ComboBoxStation.SelectedIndex)
        End If
        If SelectedStation IsNot Nothing Then
            ' Only ID, Longitude, Latitude and Altitude are copied; MinimumElevation keeps
            ' whatever value it already had.
            ID.Text = SelectedStation.Item("ID").ToString
            Longitude.Text = SelectedStation.Item("Longitude").ToString
            Latitude.Text = SelectedStation.Item("Latitude").ToString
            Altitude.Text = SelectedStation.Item("Altitude").ToString
            ComboBoxStation.SelectedItem = SelectedStation.Item("ID")
        End If

    End Sub

#Region "Database Management"

    Private Sub LoadDB_Click(sender As Object, e As EventArgs) Handles LoadDB.Click
        Dim LoadDBFile As Windows.Forms.OpenFileDialog = New OpenFileDialog

        LoadDBFile.Title = "Open File Dialog"
        LoadDBFile.InitialDirectory = DBfilepath
        LoadDBFile.Filter = FileFilter
        LoadDBFile.FilterIndex = 2
        LoadDBFile.RestoreDirectory = True
        If LoadDBFile.ShowDialog() = DialogResult.OK Then 'Try to read the file
            ' A read error is reported and the current database is kept.
            Dim NewDB As New DataSet
            Try
                ReadXML(NewDB, LoadDBFile.FileName)
            Catch ex As Exception
                NewDB.Dispose()
                LoadDBFile.Dispose()
                MsgBox(ex.Message)
                Return
            End Try
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = NewDB
            DBfilepath = LoadDBFile.FileName
            getDBName()
            ' A file that yields no "EarthStationDatabase" table gets an empty one with the four
            ' columns read later, so SelectedTable is never Nothing here.
            If (SelectedDB.Tables("EarthStationDatabase") Is Nothing) Then
                SelectedDB.Tables.Add("EarthStationDatabase")
                SelectedDB.Tables("EarthStationDatabase").Columns.Add("ID")
                SelectedDB.Tables("EarthStationDatabase").Columns.Add("Longitude")
                SelectedDB.Tables("EarthStationDatabase").Columns.Add("Latitude")
                SelectedDB.Tables("EarthStationDatabase").Columns.Add("Altitude")
            End If
            SelectedTable = SelectedDB.Tables("EarthStationDatabase")
            NumberOfStations = SelectedTable.Rows.Count
            SelectedStation = Nothing
            FillComboBox()

        End If
        LoadDBFile.Dispose()
    End Sub

    Private Sub getDBName()
        ' Splits on backslashes and keeps the last piece, so "C:\data\DBv2.ESdb" gives
        ' "DBv2.ESdb", and a bare name with no backslash is returned whole.
        Dim splt As String() = DBfilepath.Split("\\".ToCharArray())
        DBname = splt(splt.Count - 1)
    End Sub

    Private Sub OpenDefaultDB()
        Try
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = New DataSet
            ' A relative name, so it is resolved against the process's current working directory.
            DBfilepath = "DBv2.ESdb"
            getDBName()
            ReadXML(SelectedDB, DBfilepath)
            SelectedTable = SelectedDB.Tables("EarthStationDatabase")
            NumberOfStations = SelectedTable.Rows.Count
            SelectedStation = Nothing
            FillComboBox()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub OpenDB_Click(sender As Object, e As EventArgs) Handles OpenDB.Click
        RaiseEvent UserInteraction("ESDB")
    End Sub
    ''' <summary>
    ''' Repeats OpenDefaultDB's steps but keeps DBfilepath, so it rereads the file last chosen
    ''' through LoadDB, or the default file; any read error is swallowed.
    ''' </summary>
    Public Sub RefreshDB()
        Try
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = New DataSet
            getDBName()
            ReadXML(SelectedDB, DBfilepath)
            SelectedTable = SelectedDB.Tables("EarthStationDatabase")
            NumberOfStations = SelectedTable.Rows.Count
            SelectedStation = Nothing
            FillComboBox()

        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
