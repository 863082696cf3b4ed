' A form for editing a satellite's orbital elements and keeping them in a DataSet-backed database
' file. The constructor formats the editors, fills in default values and then tries to load a
' default database. When a coupled field (semi-major axis, eccentricity, apogee, perigee, true or
' mean anomaly) is edited, UpdateDynPars recomputes the fields that depend on it, and every edit
' reruns CheckPars validation. The shared isUpdating flag stops the recomputed writes from setting
' off more recomputation. Records are stored as text rows in the "SatelliteDatabase" table, and
' AddSatellite refuses to add an ID that is already there.
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.XtraEditors
Imports DevExpress.Utils


Partial Public Class DataBaseSatelliteForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initFormat()
        ' initFormat runs first because it clears LabelDBStatus; loading afterwards lets the
        ' success text survive. If loading fails, the form keeps the default values and the status
        ' label stays empty.
        Try
            LoadDB("DBv2.SCdb")
            LabelDBStatus.Text = "Default Data Base succesfully opened"
            LabelDBStatus.Appearance.ForeColor = Color.Green
        Catch ex As Exception
            Dim msg As New MsgPopUp("Warning! Default DB not found. Please open a new one")
            msg.ShowDialog()
            msg.Dispose()
        End Try

    End Sub
    Private Sub initFormat()

        SetFormat(SemiMajorAxis, "######0.0000 km")
        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")
        EpochDate.DateTime = Date.Today
        EpochTime.Text = "00:00:00"
        SetFormat(Apogee, "######0.0000 km")
        SetFormat(Perigee, "######0.0000 km")
        SetFormat(RightAscension, "##0.00000 deg")
        SetFormat(MeanAnomaly, "##0.00000 deg")
        SetFormat(Eccentricity, "0.0000000")
        SetFormat(PerigeeArgument, "##0.00000 deg")
        SetFormat(RevolutionTime, "####0.000 min")
        SetFormat(Inclination, "##0.00000 deg")
        SetFormat(TrueAnomaly, "##0.00000 deg")

        ' While isUpdating is True, the text writes below still raise EditValueChanged, but
        ' SatDynamicMgm_EditValueChanged only validates. Semi-major axis and eccentricity are set
        ' before apogee, perigee and revolution time are derived from them, and mean anomaly is
        ' set before true anomaly is derived from it.
        isUpdating = True

        SemiMajorAxis.Text = 7000.ToString
        Eccentricity.Text = 0.ToString
        UpdateDynPars("Apogee")
        UpdateDynPars("Perigee")
        UpdateDynPars("RevolutionTime")
        Inclination.Text = 90.ToString
        PerigeeArgument.Text = 0.ToString
        MeanAnomaly.Text = 0.ToString
        UpdateDynPars("TrueAnomaly")
        RightAscension.Text = 0.ToString
        EpochDate.DateTime = Date.Today
        EpochTime.Text = "00:00:00"
        ID.Text = "Satellite"

        isUpdating = False

        ID.ToolTip = "The ID shall be shorten than " + MaxIDLength.ToString + " characters"

        ' The bounds in these tooltips repeat the limits tested in CheckPars, where the semi-major
        ' axis lower bound is 6378.1366 km.
        setTooltip(SemiMajorAxis, "Semi major axis", ">", " Earth radius")
        setTooltip(Eccentricity, "Eccentricity", "=<>=", "0", "1")
        setTooltip(Apogee, "Apogee", ">", "0 km")
        setTooltip(Perigee, "Perigee", ">", "0 km")
        setTooltip(RightAscension, "Right ascension", "=<>=", "0", "360 deg")
        setTooltip(Inclination, "Inclination", "=<>=", "0", "180 deg")
        setTooltip(PerigeeArgument, "Perigee argument", "=<>=", "0", "360 deg")
        setTooltip(TrueAnomaly, "True anomaly", "=<>=", "-360", "360 deg")
        setTooltip(MeanAnomaly, "Mean anomaly", "=<>=", "-360", "360 deg")

        LabelDB.Text = ""
        LCIDBnumber.TextVisible = False
        NumberLabel.Text = ""
        LabelStatusUpdate.Text = ""
        LabelDBStatus.Text = ""
        AddItem.Text = "Add Satellite to" + vbCrLf + "Data Base"
        ModifyItem.Text = "Modify Satellite in" + vbCrLf + "Data Base"
        DeleteItem.Text = "Delete Satellite in" + vbCrLf + "Data Base"
        CopyItem.Text = "Copy Satellite" + vbCrLf + "to other Data Base"
        NewDB.Text = "Create a new" + vbCrLf + "empty Data Base"
        CopyDB.Text = "Create copy of" + vbCrLf + "current Data Base"
        CleanDB.Text = "Delete Satellite" + vbCrLf + "Data Base"
        CopyItem.Text = "Copy Satellite" + vbCrLf + "to other Data Base"
        OpenDB.Text = "Open Data Base"
        SatelliteButtonsAvailability()
        DBButtonsAvailability()

    End Sub

    Dim FileFilter As String = "SC DB files (*.SCdb) | *.SCdb"
    Dim TLEFilter As String = "TLE files (*.tle) | *.tle"
    ''' <summary>
    ''' Reentrancy guard shared by initFormat and SatDynamicMgm_EditValueChanged; it is True only
    ''' while derived fields are being written.
    ''' </summary>
    Dim isUpdating As Boolean = False

    ''' <summary>
    ''' Each check runs even after an earlier one fails, so every field gets tested on each call.
    ''' The result is True only when all ten checks pass; the edit handlers ignore the result.
    ''' </summary>
    Private Function CheckPars() As Boolean

        Dim Flag As Boolean = True

        If Not checkLengthID(ID) Then
            Flag = False
        End If
        If Not checkTextEditValue(Apogee, ">", 0) Then
            Flag = False
        End If
        If Not checkTextEditValue(Perigee, ">", 0) Then
            Flag = False
        End If
        If Not checkTextEditValue(SemiMajorAxis, ">", 6378.1366) Then
            Flag = False
        End If
        If Not checkTextEditValue(Eccentricity, "=<>=", 0, 1) Then
            Flag = False
        End If
        If Not checkTextEditValue(RightAscension, "=<>=", 0, 360) Then
            Flag = False
        End If
        If Not checkTextEditValue(Inclination, "=<>=", 0, 180) Then
            Flag = False
        End If
        If Not checkTextEditValue(PerigeeArgument, "=<>=", 0, 360) Then
            Flag = False
        End If
        If Not checkTextEditValue(TrueAnomaly, "=<>=", -360, 360) Then
            Flag = False
        End If
        If Not checkTextEditValue(MeanAnomaly, "=<>=", -360, 360) Then
            Flag = False
        End If

        Return Flag

    End Function

    ''' <summary>
    ''' This handler covers several of the same fields as SatDynamicMgm_EditValueChanged, so for
    ''' those fields CheckPars runs twice per edit.
    ''' </summary>
    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles SemiMajorAxis.EditValueChanged, ID.EditValueChanged, Apogee.EditValueChanged, Perigee.EditValueChanged, RightAscension.EditValueChanged, MeanAnomaly.EditValueChanged, Eccentricity.EditValueChanged, PerigeeArgument.EditValueChanged, TrueAnomaly.EditValueChanged, Inclination.EditValueChanged
        CheckPars()
    End Sub

    Private Sub SatDynamicMgm_EditValueChanged(sender As Object, e As EventArgs) Handles SemiMajorAxis.EditValueChanged, Apogee.EditValueChanged, Perigee.EditValueChanged, MeanAnomaly.EditValueChanged, Eccentricity.EditValueChanged, TrueAnomaly.EditValueChanged
        ' Without this exit, a derived write would start its own recomputation. For example,
        ' changing SemiMajorAxis writes Apogee, which would then recompute SemiMajorAxis from
        ' apogee and perigee.
        If isUpdating Then
            CheckPars()
            Exit Sub
        End If
        Select Case DirectCast(sender, DevExpress.XtraEditors.TextEdit).Name
            Case "SemiMajorAxis"
                isUpdating = True
                UpdateDynPars("Apogee")
                UpdateDynPars("Perigee")
                UpdateDynPars("RevolutionTime")
                isUpdating = False
            ' Semi-major axis must be updated before eccentricity, because ComputeEccentricity
            ' reads the new SemiMajorAxis text. Mean anomaly is held fixed and true anomaly is
            ' recomputed with the new eccentricity.
            Case "Perigee", "Apogee"
                isUpdating = True
                UpdateDynPars("SemiMajorAxis")
                UpdateDynPars("Eccentricity")
                UpdateDynPars("TrueAnomaly")
                isUpdating = False
            Case "TrueAnomaly"
                isUpdating = True
                UpdateDynPars("MeanAnomaly")
                isUpdating = False
            Case "MeanAnomaly"
                isUpdating = True
                UpdateDynPars("TrueAnomaly")
                isUpdating = False
            ' Semi-major axis stays fixed, so apogee and perigee move apart or together. True
            ' anomaly is recomputed from the unchanged mean anomaly.
            Case "Eccentricity"
                isUpdating = True
                UpdateDynPars("Apogee")
                UpdateDynPars("Perigee")
                UpdateDynPars("TrueAnomaly")
                isUpdating = False
        End Select
        CheckPars()
    End Sub

    ''' <summary>
    ''' Reads the current text of the source editors through TextBoxToDouble and writes the result
    ''' back using the same format string as initFormat. A parameter name that matches no case does
    ''' nothing.
    ''' </summary>
    Sub UpdateDynPars(Parameter As String)
        Select Case Parameter
            Case "Apogee"
                Apogee.Text = DynamicPropagationModule.ComputeApogee(TextBoxToDouble(SemiMajorAxis.Text), TextBoxToDouble(Eccentricity.Text)).ToString("######0.0000 km")
            Case "Perigee"
                Perigee.Text = DynamicPropagationModule.ComputePerigee(TextBoxToDouble(SemiMajorAxis.Text), TextBoxToDouble(Eccentricity.Text)).ToString("######0.0000 km")
            Case "RevolutionTime"
                ' The result is divided by 60 for the "min" field, so ComputeRevolutionTime's
                ' result is treated as seconds.
                RevolutionTime.Text = (DynamicPropagationModule.ComputeRevolutionTime(TextBoxToDouble(SemiMajorAxis.Text)) / 60).ToString("####0.000 min")
            Case "SemiMajorAxis"
                SemiMajorAxis.Text = DynamicPropagationModule.ComputeSemiMajorAxis(TextBoxToDouble(Apogee.Text), TextBoxToDouble(Perigee.Text)).ToString("######0.0000 km")
                ' Revolution time depends only on the semi-major axis, so it is refreshed here as
                ' well.
                RevolutionTime.Text = (DynamicPropagationModule.ComputeRevolutionTime(TextBoxToDouble(SemiMajorAxis.Text)) / 60).ToString("####0.000 min")
            Case "Eccentricity"
                Eccentricity.Text = DynamicPropagationModule.ComputeEccentricity(TextBoxToDouble(Apogee.Text), TextBoxToDouble(SemiMajorAxis.Text)).ToString("0.0000000")
            Case "MeanAnomaly"
                ' 57.29577951308232 is degrees per radian. For example, 90 deg / 57.2957795 =
                ' 1.5708 rad goes in, and the radian result is scaled back to degrees. Note that
                ' the arguments are in (anomaly, eccentricity) order here but in (eccentricity,
                ' anomaly) order for ComputeTrueAnomaly.
                MeanAnomaly.Text = (DynamicPropagationModule.ComputeMeanAnomaly(TextBoxToDouble(TrueAnomaly.Text) / 57.29577951308232, TextBoxToDouble(Eccentricity.Text)) * 57.29577951308232).ToString("##0.00000 deg")
            Case "TrueAnomaly"
                TrueAnomaly.Text = (DynamicPropagationModule.ComputeTrueAnomaly(TextBoxToDouble(Eccentricity.Text), TextBoxToDouble(MeanAnomaly.Text) / 57.29577951308232) * 57.29577951308232).ToString("##0.00000 deg")
        End Select
    End Sub

    Private Sub FillComboBox()

        ' HideTextEditor makes the combo box selection-only. One ID per row is then appended in
        ' row order, and existing items are not cleared.
        ComboBoxStation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        NumberOfSatellites = SelectedTable.Rows.Count
        For i As Integer = 0 To NumberOfSatellites - 1
            Dim IDstr As String = DSMgmModule.STRParameterToString(SelectedTable.Rows(i), "ID")
            ComboBoxStation.Properties.Items.Add(IDstr)
        Next
    End Sub

    ''' <summary>
    ''' Only the stored elements are loaded. Apogee, perigee, true anomaly and revolution time have
    ''' no columns and are derived afterwards. isUpdating is not raised here, so each assignment
    ''' also passes through SatDynamicMgm_EditValueChanged; the explicit updates at the end leave
    ''' the derived fields consistent with all the loaded values. When SelectedSatellite is Nothing,
    ''' nothing changes.
    ''' </summary>
    Private Sub FillFields()

        If SelectedSatellite IsNot Nothing Then
            ID.Text = SelectedSatellite.Item("ID").ToString
            SemiMajorAxis.Text = DBLParameterToString(SelectedSatellite, "SemiMajorAxis")
            Eccentricity.Text = DBLParameterToString(SelectedSatellite, "Eccentricity")
            MeanAnomaly.Text = DBLParameterToString(SelectedSatellite, "MeanAnomaly")
            PerigeeArgument.Text = DBLParameterToString(SelectedSatellite, "PerigeeArgument")
            RightAscension.Text = DBLParameterToString(SelectedSatellite, "RightAscension")
            Inclination.Text = DBLParameterToString(SelectedSatellite, "Inclination")
            EpochDate.DateTime = STRParameterToEpochDate(SelectedSatellite, "EpochDate")
            EpochTime.Text = STRParameterToString(SelectedSatellite, "EpochTime")
            UpdateDynPars("Apogee")
            UpdateDynPars("Perigee")
            UpdateDynPars("TrueAnomaly")
            UpdateDynPars("RevolutionTime")
            ComboBoxStation.SelectedItem = STRParameterToString(SelectedSatellite, "ID")
        End If

    End Sub

    Private Sub OpenDB_Click(sender As Object, e As EventArgs) Handles OpenDB.Click

        Using OpenIt As New OpenFileDialog
            OpenIt.Title = "Open File Dialog"
            OpenIt.InitialDirectory = DBfilepath
            OpenIt.Filter = FileFilter
            OpenIt.FilterIndex = 2
            OpenIt.RestoreDirectory = True

            If OpenIt.ShowDialog() = DialogResult.OK Then
                ' A load failure is shown both in the status label and in a popup. The previously
                ' loaded database variables are left as LoadDB left them.
                Try
                    LoadDB(OpenIt.FileName)
                    LabelDBStatus.Text = "Data Base succesfully opened"
                    LabelDBStatus.Appearance.ForeColor = Color.Green
                Catch ex As Exception
                    LabelDBStatus.Text = "Data Base could not be opened"
                    LabelDBStatus.Appearance.ForeColor = Color.Red
                    Using msg As New MsgPopUp("Warning! The selected DB could not be opened")
                        msg.ShowDialog()
                    End Using
                End Try
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Takes the last backslash-separated segment of DBfilepath, so "C:\data\DBv2.SCdb" gives
    ''' "DBv2.SCdb". A path with no backslash is returned whole.
    ''' </summary>
    Private Sub getDBName()

        Dim dbNamePars() As String = DBfilepath.Split("\".ToCharArray)
        DBname = dbNamePars(dbNamePars.Count - 1)

    End Sub

    ''' <summary>
    ''' Replaces the current DataSet with an empty one whose columns are untyped, so every value is
    ''' stored as text. The file at DBfilepath is written immediately, which overwrites any existing
    ''' file there. The selection and satellite count are then reset.
    ''' </summary>
    Private Sub InitNewDB()

        If SelectedDB IsNot Nothing Then
            SelectedDB = Nothing
        End If
        SelectedDB = New Data.DataSet
        getDBName()
        SelectedDB.DataSetName = DBname
        ' These column names are the keys used by FillFields and AddSatellite; renaming one here
        ' breaks both.
        SelectedDB.Tables.Add("SatelliteDatabase")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("ID")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("SemiMajorAxis")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("Eccentricity")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("PerigeeArgument")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("RightAscension")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("Inclination")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("MeanAnomaly")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("EpochDate")
        SelectedDB.Tables("SatelliteDatabase").Columns.Add("EpochTime")

        SelectedTable = SelectedDB.Tables("SatelliteDatabase")
        WriteXML(SelectedDB, DBfilepath)

        SelectedSatellite = Nothing
        NumberOfSatellites = 0
        LabelDBStatus.Text = "New DB Initialized"

    End Sub

    ''' <summary>
    ''' Scans every row for an exact, case-sensitive match on ID. On a duplicate, the table is left
    ''' unchanged, a popup is shown and OKflag is set False; otherwise one row is appended and
    ''' OKflag is set True.
    ''' </summary>
    Private Sub AddSatellite(ByRef TableToFill As DataTable, ByRef OKflag As Boolean)

        Dim DataExists As Boolean = False
        Dim n As Integer = TableToFill.Rows.Count - 1
        For i As Integer = 0 To n
            If TableToFill.Rows(i).Item("ID").ToString = ID.Text Then
                DataExists = True
            End If
        Next

        If DataExists = False Then
            ' The new row is created with an empty ID and then filled in place through Rows.Count
            ' - 1, which always refers to the row just added.
            TableToFill.Rows.Add("")
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("ID") = ID.Text
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("SemiMajorAxis") = TextBoxToString(SemiMajorAxis.Text)
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("Eccentricity") = TextBoxToString(Eccentricity.Text)
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("MeanAnomaly") = TextBoxToString(MeanAnomaly.Text)
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("PerigeeArgument") = TextBoxToString(PerigeeArgument.Text)
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("RightAscension") = TextBoxToString(RightAscension.Text)
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("Inclination") = TextBoxToString(Inclination.Text)
            ' Epoch date and time are written in fixed day/month/year and 24-hour formats with the
            ' invariant culture, so the stored text does not depend on the machine's regional
            ' settings.
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("EpochDate") = EpochDate.DateTime.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
            TableToFill.Rows(TableToFill.Rows.Count - 1).Item("EpochTime") = CDate(EpochTime.Text).ToString("HH:mm:ss", CultureInfo.InvariantCulture)
            OKflag = True
        Else
            Dim msg As New MsgPopUp("WARNING! The Satellite ID already exists in DB" + vbCrLf + "Please select another ID")
            msg.ShowDialog()
            msg.Dispose()
            OKflag = False
        End If

    End Sub

End Class
