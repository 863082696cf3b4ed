' Edits one satellite's orbital elements, keeps the linked fields consistent and validates all
' fields after each edit. An edit to semi-major axis, eccentricity, apogee, perigee or either
' anomaly goes through SatDynamicMgm_EditValueChanged into UpdateDynPars, which rewrites the
' dependent fields. The shared isUpdating flag stops those writes from starting another round of
' recomputation. A satellite database is read into a DataSet, and its SatelliteDatabase table
' fills the combo box; choosing an entry copies that row into the fields. In SSO mode the right
' ascension is derived from the epoch and the MLTAN time rather than typed, and the
' UserInteraction event tells the container what the user did.
Imports DevExpress.XtraEditors
Imports System.Globalization

Partial Public Class SatDynSubForm
#Region "Constructors"
    ''' <summary>
    ''' Formats and default values come first, so the fields hold parseable text before the database
    ''' and the SSO state are applied. UpdateSSO_UI runs last, so the enabled states match the
    ''' initial check state of SSObutton.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        initFormat()
        OpenDefaultDB()
        UpdateSSO_UI()
    End Sub

#End Region
#Region "Format"
    ''' <summary>
    ''' True while code writes linked fields, so that SatDynamicMgm_EditValueChanged skips its
    ''' recomputation. Without it, writing Apogee would recompute SemiMajorAxis, which would
    ''' recompute Apogee again.
    ''' </summary>
    Private isUpdating As Boolean = False

    Private Sub initFormat()
        'Settaggio formato (enable format)
        SetFormatTime(MLTAN, "HH:mm:ss")
        SetFormat(SemiMajorAxis, "######0.0000 km")
        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")
        SetFormat(Apogee, "######0.0000 km")
        SetFormat(Perigee, "######0.0000 km")
        SetFormat(RightAscension, "##0.00000 deg")
        SetFormat(MeanAnomaly, "##0.00000 deg")
        SetFormat(Eccentricity, "0.0000000")
        SetFormat(PerigeeArgument, "##0.00000 deg")
        SetFormat(RevolutionTime, "####0.000 min")
        SetFormat(Inclination, "##0.00000 deg")
        SetFormat(TrueAnomaly, "##0.00000 deg")
        SetFormat(MinimumRange, "######0.0000 km")


        'impostazione valori (set values)
        isUpdating = True
        ' The guard is raised above, so these writes do not cascade and the derived fields are
        ' filled explicitly. Eccentricity is set before Apogee and Perigee are derived, and
        ' MeanAnomaly is set before TrueAnomaly, because each derivation reads those fields.
        SemiMajorAxis.Text = 7000.ToString
        Eccentricity.Text = 0.ToString 'circolare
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
        MinimumRange.Text = 0.ToString
        MLTAN.Text = "00:00:00"
        isUpdating = False

        'set tooltip
        ID.ToolTip = "The ID shall be shorten than " & MaxIDLength.ToString & " characters"
        ' The bounds in these tooltips are the same ones CheckPars enforces, for example
        ' eccentricity from 0 to 1 and inclination from 0 to 180 deg.
        setTooltip(SemiMajorAxis, "Semi major axis", ">", " Earth radius")
        setTooltip(Eccentricity, "Eccentricity", "=<>=", "0", "1")
        setTooltip(Apogee, "Apogee", ">", "0 km")
        setTooltip(Perigee, "Perigee", ">", "0 km")
        setTooltip(MinimumRange, "Minimum range", ">=", "0 km")
        setTooltip(RightAscension, "Right ascension", "=<>=", "0", "360 deg")
        setTooltip(Inclination, "Inclination", "=<>=", "0", "180 deg")
        setTooltip(PerigeeArgument, "Perigee argument", "=<>=", "0", "360 deg")
        setTooltip(TrueAnomaly, "True anomaly", "=<>=", "-360", "360 deg")
        setTooltip(MeanAnomaly, "Mean anomaly", "=<>=", "-360", "360 deg")

    End Sub

#End Region
#Region "CheckParameters"
    ''' <summary>
    ''' Every check is called even after an earlier one fails, so all fields are evaluated on each
    ''' pass. The result is False if any single check fails and True only when all pass.
    ''' </summary>
    Private Function CheckPars() As Boolean

        CheckPars = True

        If checkLengthID(ID) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(Apogee, ">", 0.0) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(Perigee, ">", 0.0) = False Then
            CheckPars = False
        End If

        ' The lower bound is the Earth radius named in the tooltip, in km. A value of 7000 passes
        ' and 6000 fails.
        If checkTextEditValue(SemiMajorAxis, ">", 6378.1366) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(Eccentricity, "=<>=", 0.0, 1.0) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(MinimumRange, ">=", 0.0) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(RightAscension, "=<>=", 0.0, 360.0) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(Inclination, "=<>=", 0.0, 180.0) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(PerigeeArgument, "=<>=", 0.0, 360.0) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(TrueAnomaly, "=<>=", -360.0, 360.0) = False Then
            CheckPars = False
        End If

        If checkTextEditValue(MeanAnomaly, "=<>=", -360.0, 360.0) = False Then
            CheckPars = False
        End If

    End Function

#End Region
#Region "DynamicalVariables"
    ''' <summary>
    ''' Recomputes the fields that depend on the edited one, with the guard raised so those writes
    ''' are not handled again. Only user edits or unguarded writes reach the Select.
    ''' </summary>
    Private Sub SatDynamicMgm_EditValueChanged(sender As Object, e As EventArgs) Handles SemiMajorAxis.EditValueChanged, Apogee.EditValueChanged, Perigee.EditValueChanged, TrueAnomaly.EditValueChanged, MeanAnomaly.EditValueChanged, Eccentricity.EditValueChanged
        If isUpdating = False Then
            Select Case DirectCast(sender, TextEdit).Name
                Case "SemiMajorAxis"
                    isUpdating = True
                    UpdateDynPars("Apogee")
                    UpdateDynPars("Perigee")
                    UpdateDynPars("RevolutionTime")
                    isUpdating = False
                Case "Perigee", "Apogee"
                    isUpdating = True
                    ' SemiMajorAxis must be updated before Eccentricity, because the Eccentricity
                    ' case reads the SemiMajorAxis text together with Apogee.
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
                Case "Eccentricity"
                    isUpdating = True
                    ' A new eccentricity keeps the semi-major axis and the mean anomaly. Apogee,
                    ' perigee and true anomaly are derived from them.
                    UpdateDynPars("Apogee")
                    UpdateDynPars("Perigee")
                    UpdateDynPars("TrueAnomaly")
                    isUpdating = False

            End Select
        End If
        ' Validation runs even when the guard was up and no recomputation happened.
        CheckPars()
    End Sub

    ''' <summary>
    ''' Reads the current text of the input fields, converts it with TextBoxToDouble and writes the
    ''' named field as formatted text; an unknown name does nothing. It does not raise isUpdating
    ''' itself, so a call from outside a guarded block fires EditValueChanged on the field it
    ''' writes.
    ''' </summary>
    Public Sub UpdateDynPars(ByVal Parameter As String)

        Select Case Parameter
            Case "Apogee"
                ' The custom format appends a literal " km" and uses the current culture's decimal
                ' separator. For example, 7000 becomes "7000.0000 km".
                Apogee.Text = ComputeApogee(TextBoxToDouble(SemiMajorAxis.Text), TextBoxToDouble(Eccentricity.Text)).ToString("######0.0000 km")
            Case "Perigee"
                Perigee.Text = ComputePerigee(TextBoxToDouble(SemiMajorAxis.Text), TextBoxToDouble(Eccentricity.Text)).ToString("######0.0000 km")
            Case "RevolutionTime"
                ' The ComputeRevolutionTime result is divided by 60 before it is shown with the
                ' "min" suffix.
                RevolutionTime.Text = (ComputeRevolutionTime(TextBoxToDouble(SemiMajorAxis.Text)) / 60.0).ToString("####0.000 min")
            Case "SemiMajorAxis"
                SemiMajorAxis.Text = ComputeSemiMajorAxis(TextBoxToDouble(Apogee.Text), TextBoxToDouble(Perigee.Text)).ToString("######0.0000 km")
                ' The period depends only on the semi-major axis, so it is refreshed whenever that
                ' axis is recomputed from apogee and perigee.
                RevolutionTime.Text = (ComputeRevolutionTime(TextBoxToDouble(SemiMajorAxis.Text)) / 60.0).ToString("####0.000 min")
            Case "Eccentricity"
                Eccentricity.Text = ComputeEccentricity(TextBoxToDouble(Apogee.Text), TextBoxToDouble(SemiMajorAxis.Text)).ToString("0.0000000")

            Case "MeanAnomaly"
                ' 57.29577951308232 is degrees per radian. The degree text is converted to radians
                ' for the computation and the result back to degrees, so 90 deg goes in as about
                ' 1.5708.
                MeanAnomaly.Text = (ComputeMeanAnomaly(TextBoxToDouble(TrueAnomaly.Text) / 57.29577951308232, TextBoxToDouble(Eccentricity.Text)) * 57.29577951308232).ToString("##0.00000 deg")
            Case "TrueAnomaly"
                TrueAnomaly.Text = (ComputeTrueAnomaly(TextBoxToDouble(Eccentricity.Text), TextBoxToDouble(MeanAnomaly.Text) / 57.29577951308232) * 57.29577951308232).ToString("##0.00000 deg")

        End Select

    End Sub

    ''' <summary>
    ''' Shares six of its events with SatDynamicMgm_EditValueChanged, so for those fields CheckPars
    ''' runs once in each handler.
    ''' </summary>
    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles SemiMajorAxis.EditValueChanged, ID.EditValueChanged, Apogee.EditValueChanged, Perigee.EditValueChanged, RightAscension.EditValueChanged, MeanAnomaly.EditValueChanged, Eccentricity.EditValueChanged, PerigeeArgument.EditValueChanged, TrueAnomaly.EditValueChanged, Inclination.EditValueChanged, MinimumRange.EditValueChanged
        CheckPars()
    End Sub

#End Region
#Region "ComboBox"
    ''' <summary>
    ''' Adds the rows' IDs in row order, so combo item i always stands for row i of SelectedTable.
    ''' SelectedTable must already be set, or reading its Rows throws.
    ''' </summary>
    Private Sub FillComboBox()
        ' With typing disabled, only listed IDs can be chosen, which keeps SelectedIndex usable as
        ' a row index.
        ComboBoxStation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        ComboBoxStation.Properties.Items.Clear()
        NumberOfSatellites = SelectedTable.Rows.Count

        Dim Key As String

        For r = 0 To (NumberOfSatellites - 1) Step 1
            Key = SelectedTable.Rows.Item(r).Item("ID").ToString
            ComboBoxStation.Properties.Items.Add(Key)
        Next


    End Sub
#End Region
#Region "ComboBoxStation"
    Private Sub ComboBoxStation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStation.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, for example after FillComboBox clears the
        ' items.
        If ComboBoxStation.SelectedIndex < 0 Then
            Return
        End If
        ' Relies on combo item order matching row order, as FillComboBox builds it.
        SelectedSatellite = SelectedTable.Rows.Item(ComboBoxStation.SelectedIndex)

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

            ' Apogee, perigee, true anomaly and revolution time are recomputed after all stored
            ' values have been copied in, so they come from the loaded row.
            UpdateDynPars("Apogee")
            UpdateDynPars("Perigee")
            UpdateDynPars("TrueAnomaly")
            UpdateDynPars("RevolutionTime")
            ComboBoxStation.SelectedItem = SelectedSatellite.Item("ID")
        End If
    End Sub
#End Region
#Region "load and refresh DB"

    ''' <summary>
    ''' SelectedDB is the form's DataSet and is disposed whenever it is replaced. SelectedTable is
    ''' its SatelliteDatabase table, and SelectedSatellite is the row last chosen in the combo; it
    ''' is reset to Nothing on each load.
    ''' </summary>
    Private SelectedDB As DataSet
    Private SelectedTable As DataTable
    Private SelectedSatellite As DataRow

    Private NumberOfSatellites As Integer
    ''' <summary>
    ''' Public, so the path can be set from outside. It serves as the dialog's starting point and as
    ''' the file RefreshDB reads.
    ''' </summary>
    Public DBfilepath As String
    Private DBname As String
    Private FileFilter As String = "SC DB files (*.SCdb) | *.SCdb"

    Private Sub LoadDB_Click(sender As Object, e As EventArgs) Handles LoadDB.Click
        Dim dialog As OpenFileDialog

        dialog = New OpenFileDialog
        dialog.Title = "Open File Dialog"
        dialog.InitialDirectory = DBfilepath
        dialog.Filter = FileFilter
        dialog.FilterIndex = 2
        dialog.RestoreDirectory = True
        If dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' A read error is reported and the current database is kept.
            Dim NewDB As New DataSet
            Try
                ReadXML(NewDB, dialog.FileName)
            Catch ex As Exception
                NewDB.Dispose()
                dialog.Dispose()
                MsgBox(ex.Message)
                Return
            End Try
            ' The old dataset is disposed only after the new file has been read, so a failed read
            ' leaves it intact.
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = NewDB
            DBfilepath = dialog.FileName
            getDBName()
            ' When the file yields no SatelliteDatabase table, an empty one is created so
            ' SelectedTable is set and the combo is simply left empty.
            If SelectedDB.Tables.Item("SatelliteDatabase") Is Nothing Then
                SelectedDB.Tables.Add("SatelliteDatabase")
                SelectedDB.Tables("SatelliteDatabase").Columns.Add("ID")
                SelectedDB.Tables("SatelliteDatabase").Columns.Add("SemiMajorAxis")
                SelectedDB.Tables("SatelliteDatabase").Columns.Add("Eccentricity")
                SelectedDB.Tables("SatelliteDatabase").Columns.Add("PerigeeArgument")
                SelectedDB.Tables("SatelliteDatabase").Columns.Add("RightAscension")
                SelectedDB.Tables("SatelliteDatabase").Columns.Add("Inclination")
                SelectedDB.Tables("SatelliteDatabase").Columns.Add("EpochDate")
                SelectedDB.Tables("SatelliteDatabase").Columns.Add("EpochTime")
            End If

            SelectedTable = SelectedDB.Tables.Item("SatelliteDatabase")
            NumberOfSatellites = SelectedTable.Rows.Count
            SelectedSatellite = Nothing
            FillComboBox()
        End If
        dialog.Dispose()
    End Sub

    ''' <summary>
    ''' Keeps the text after the last backslash. For example, "C:\data\sats.SCdb" gives "sats.SCdb",
    ''' and a bare "DBv2.SCdb" is kept whole; forward slashes are not split.
    ''' </summary>
    Private Sub getDBName()
        Dim words() As String = DBfilepath.Split("\".ToCharArray())
        DBname = words(words.Count - 1)

    End Sub
    ''' <summary>
    ''' Loads the fixed relative path "DBv2.SCdb". Any failure is swallowed, so the form still
    ''' opens, with an empty or unchanged combo.
    ''' </summary>
    Private Sub OpenDefaultDB()
        Try
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = New DataSet
            DBfilepath = "DBv2.SCdb"
            getDBName()
            ReadXML(SelectedDB, DBfilepath)
            ' Tables.Item returns Nothing for a missing table name. The next line then throws, and
            ' the Catch ends the load before the combo is filled.
            SelectedTable = SelectedDB.Tables.Item("SatelliteDatabase")
            NumberOfSatellites = SelectedTable.Rows.Count
            SelectedSatellite = Nothing
            FillComboBox()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opening the database editor is left to the container, which receives "SATDB".
    ''' </summary>
    Private Sub OpenDB_Click(sender As Object, e As EventArgs) Handles OpenDB.Click
        RaiseEvent UserInteraction("SATDB")
    End Sub

    ''' <summary>
    ''' Same as OpenDefaultDB but rereads the current DBfilepath, so edits saved to that file show
    ''' up in the combo; errors are swallowed.
    ''' </summary>
    Public Sub RefreshDB()
        Try
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = New DataSet
            getDBName()
            ReadXML(SelectedDB, DBfilepath)
            SelectedTable = SelectedDB.Tables.Item("SatelliteDatabase")
            NumberOfSatellites = SelectedTable.Rows.Count
            SelectedSatellite = Nothing
            FillComboBox()
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "MLTAN"
    Private SCDataBaseMgm As DataBaseSatelliteForm
    Public Event UserInteraction(ByVal Action As String)

    Private Sub SSObutton_CheckedChanged(sender As Object, e As EventArgs) Handles SSObutton.CheckedChanged
        UpdateSSO_UI()
    End Sub

    Public Sub UpdateSSORAAN(ByVal EpochDateSim As DateTime, ByVal EpochTimeSim As String)
        ' Only in SSO mode, where the epoch fields are disabled and take the simulation epoch
        ' instead.
        If SSObutton.Checked = True Then


            EpochDate.DateTime = EpochDateSim
            Dim TimeCheck As DateTime
            If DateTime.TryParse(EpochTimeSim, TimeCheck) = True Then
                ' A parseable time is normalised to the HH:mm:ss form the later ParseExact calls
                ' need; "9:05" becomes "09:05:00". An unparseable time falls back to midnight.
                EpochTime.Text = TimeCheck.ToString("HH:mm:ss")
                SetWarningField(True, EpochTime)
            Else
                EpochTime.Text = "00:00:00"
                SetWarningField(False, EpochTime)
            End If
            Try
                ' ParseExact with the invariant culture needs two-digit 24-hour fields. If either
                ' time does not match, the Catch leaves RightAscension unchanged.
                Dim EpochDateTime = getDateTime(EpochDate.DateTime, DateTime.ParseExact(EpochTime.Text, "HH:mm:ss", CultureInfo.InvariantCulture))

                Dim timeAscNodeCross As DateTime

                timeAscNodeCross = DateTime.ParseExact(MLTAN.Text, "HH:mm:ss", CultureInfo.InvariantCulture)

                RightAscension.Text = GetSSORAAN(EpochDateTime, timeAscNodeCross).ToString
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key release. Partial input such as "10:3" fails ParseExact and is ignored, so
    ''' the right ascension changes only once a complete time is typed.
    ''' </summary>
    Private Sub MLTAN_keyup(sender As Object, e As EventArgs) Handles MLTAN.KeyUp
        Try
            Dim EpochDateTime = getDateTime(EpochDate.DateTime, DateTime.ParseExact(EpochTime.Text, "HH:mm:ss", CultureInfo.InvariantCulture))

            Dim timeAscNodeCross As DateTime

            timeAscNodeCross = DateTime.ParseExact(MLTAN.Text, "HH:mm:ss", CultureInfo.InvariantCulture)

            RightAscension.Text = GetSSORAAN(EpochDateTime, timeAscNodeCross).ToString
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UpdateSSO_UI()
        ' In SSO mode, right ascension and epoch are computed or supplied rather than typed, so
        ' those fields are disabled and MLTAN is enabled and shown.
        If SSObutton.Checked = True Then
            RightAscension.Enabled = False
            EpochTime.Enabled = False
            EpochDate.Enabled = False
            MLTAN.Enabled = True
            SSObutton.Text = "GO TO NON-SSO"
            LCIID.Text = "SSO Satellite ID"
            ' Equal minimum and maximum sizes fix the button's height: 20 in SSO mode, 42
            ' otherwise.
            SSObutton.MinimumSize = New Size(117, 20)
            SSObutton.MaximumSize = New Size(117, 20)
            LCIMLTAN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            RaiseEventSSO()
        Else
            RightAscension.Enabled = True
            EpochTime.Enabled = True
            EpochDate.Enabled = True
            MLTAN.Enabled = False
            SSObutton.Text = "GO TO SSO"
            LCIID.Text = "Satellite ID"
            LCIMLTAN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            SSObutton.MinimumSize = New Size(117, 42)
            SSObutton.MaximumSize = New Size(117, 42)
        End If
    End Sub

    ''' <summary>
    ''' Public, so the container can also request the "SSO" notification. Inside this form it is
    ''' raised only on entering SSO mode.
    ''' </summary>
    Public Sub RaiseEventSSO()
        RaiseEvent UserInteraction("SSO")
    End Sub
#End Region

End Class
