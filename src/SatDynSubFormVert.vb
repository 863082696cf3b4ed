' Edits one satellite's orbital elements, keeps the dependent fields consistent with each other,
' validates every field against its allowed range, and fills a picker from the "SatelliteDatabase"
' table of a dataset read through DSMgmModule.ReadXML. Picking an entry copies that row's values
' into the editors and recomputes apogee, perigee, true anomaly and period from them. The
' isUpdating flag is shared by every recalculation path so that values written by code do not
' start another round of recalculation. In sun-synchronous mode, right ascension is derived from
' the epoch and the MLTAN field rather than typed in. The host learns of user requests only
' through the UserInteraction event, which carries "SATDB" or "SSO".
Imports DevExpress.XtraEditors

Public Class SatDynSubFormVert
    ''' <summary>
    ''' Raised with "SATDB" when OpenDB is clicked and with "SSO" from RaiseEventSSO; what each
    ''' action does is left to the subscriber.
    ''' </summary>
    Public Event UserInteraction(ByVal Action As String)

    ''' <summary>
    ''' SelectedDB owns the loaded dataset and is disposed before being replaced. SelectedTable is
    ''' its "SatelliteDatabase" table, and SelectedSatellite is the row picked in the combo box, or
    ''' Nothing after any reload.
    ''' </summary>
    Private SelectedDB As DataSet
    Private SelectedTable As DataTable
    Private SelectedSatellite As DataRow
    Private NumberOfSatellites As Integer
    ''' <summary>
    ''' Public and reused by RefreshDB to re-read the same file, and by LoadDB as the dialog's
    ''' starting location.
    ''' </summary>
    Public DBfilepath As String
    ''' <summary>
    ''' Holds the text after the last backslash of DBfilepath, as set by getDBName.
    ''' </summary>
    Private DBname As String
    Private FileFilter As String

    Private SCDataBaseMgm As DataBaseSatelliteForm
    ''' <summary>
    ''' True while code writes derived fields, so the EditValueChanged handlers only validate and do
    ''' not cascade into further recalculation.
    ''' </summary>
    Private isUpdating As Boolean

    Public Sub New()
        MyBase.New()
        FileFilter = "SC DB files (*.SCdb) | *.SCdb"
        isUpdating = False
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initFormat()
        ' initFormat must run first so that masks and default values exist before a database is
        ' loaded and the SSO layout is applied.
        OpenDefaultDB()
        UpdateSSO_UI()
    End Sub

    Private Sub initFormat()
        Call FormatAndConstantModule.SetFormatTime(MLTAN, "HH:mm:ss")
        Call FormatAndConstantModule.SetFormat(SemiMajorAxis, "######0.0000 km")
        Call FormatAndConstantModule.SetFormatTime(EpochTime, "HH:mm:ss")
        Call FormatAndConstantModule.SetFormatDate(EpochDate, "dd/MM/yyyy")
        Call FormatAndConstantModule.SetFormat(Apogee, "######0.0000 km")
        Call FormatAndConstantModule.SetFormat(Perigee, "######0.0000 km")
        Call FormatAndConstantModule.SetFormat(RightAscension, "##0.00000 deg")
        Call FormatAndConstantModule.SetFormat(MeanAnomaly, "##0.00000 deg")
        Call FormatAndConstantModule.SetFormat(Eccentricity, "0.0000000")
        Call FormatAndConstantModule.SetFormat(PerigeeArgument, "##0.00000 deg")
        Call FormatAndConstantModule.SetFormat(RevolutionTime, "####0.000 min")
        Call FormatAndConstantModule.SetFormat(Inclination, "##0.00000 deg")
        Call FormatAndConstantModule.SetFormat(TrueAnomaly, "##0.00000 deg")
        Call FormatAndConstantModule.SetFormat(MinimumRange, "######0.0000 km")

        ' Defaults are written with the cascade suppressed, and derived fields are filled
        ' explicitly in dependency order: apogee, perigee and period need semi-major axis and
        ' eccentricity, and true anomaly needs mean anomaly, so each source is set before its
        ' dependants.
        isUpdating = True
        SemiMajorAxis.Text = 7000.ToString()
        Eccentricity.Text = 0.ToString()
        Call UpdateDynPars("Apogee")
        Call UpdateDynPars("Perigee")
        ' ComputeRevolutionTime's result is divided by 60 for display, so a result of 6000 is
        ' shown as "100.000 min".
        Call UpdateDynPars("RevolutionTime")
        Inclination.Text = 90.ToString()
        PerigeeArgument.Text = 0.ToString()
        MeanAnomaly.Text = 0.ToString()
        Call UpdateDynPars("TrueAnomaly")
        RightAscension.Text = 0.ToString()
        EpochDate.DateTime = System.DateTime.Today
        EpochTime.Text = "00:00:00"
        ID.Text = "Satellite"
        MinimumRange.Text = 0.ToString()
        MLTAN.Text = "00:00:00"
        isUpdating = False

        ID.ToolTip = "The ID shall be shorten than " + FormatAndConstantModule.MaxIDLength.ToString() + " characters"
        ' The "Earth radius" bound in this tooltip is enforced in CheckPars as 6378.1366 km, and
        ' the other tooltips use the same operator strings and limits as the matching checks.
        Call FormatAndConstantModule.setTooltip(SemiMajorAxis, "Semi major axis", ">", " Earth radius")
        Call FormatAndConstantModule.setTooltip(Eccentricity, "Eccentricity", "=<>=", "0", "1")
        Call FormatAndConstantModule.setTooltip(Apogee, "Apogee", ">", "0 km")
        Call FormatAndConstantModule.setTooltip(Perigee, "Perigee", ">", "0 km")
        Call FormatAndConstantModule.setTooltip(MinimumRange, "Minimum range", ">=", "0 km")
        Call FormatAndConstantModule.setTooltip(RightAscension, "Right ascension", "=<>=", "0", "360 deg")
        Call FormatAndConstantModule.setTooltip(Inclination, "Inclination", "=<>=", "0", "180 deg")
        Call FormatAndConstantModule.setTooltip(PerigeeArgument, "Perigee argument", "=<>=", "0", "360 deg")
        Call FormatAndConstantModule.setTooltip(TrueAnomaly, "True anomaly", "=<>=", "-360", "360 deg")
        Call FormatAndConstantModule.setTooltip(MeanAnomaly, "Mean anomaly", "=<>=", "-360", "360 deg")
    End Sub

    ''' <summary>
    ''' Propagates a user edit to the fields that depend on it. CheckPars also runs from
    ''' Various_EditValueChanged for the same controls, so it is called more than once per edit.
    ''' </summary>
    Private Sub SatDynamicMgm_EditValueChanged(sender As Object, e As EventArgs) Handles Apogee.EditValueChanged, Perigee.EditValueChanged, SemiMajorAxis.EditValueChanged, TrueAnomaly.EditValueChanged, MeanAnomaly.EditValueChanged, Eccentricity.EditValueChanged
        ' When isUpdating is set, the change was written by code, so only validation runs.
        If Not isUpdating Then
            Select Case CType(sender, TextEdit).Name
                Case "SemiMajorAxis"
                    isUpdating = True
                    Call UpdateDynPars("Apogee")
                    Call UpdateDynPars("Perigee")
                    Call UpdateDynPars("RevolutionTime")
                    isUpdating = False
                ' Semi-major axis is recomputed from apogee and perigee before eccentricity,
                ' because ComputeEccentricity reads SemiMajorAxis.Text. True anomaly is then
                ' recomputed from the held mean anomaly using the new eccentricity.
                Case "Perigee", "Apogee"
                    isUpdating = True
                    Call UpdateDynPars("SemiMajorAxis")
                    Call UpdateDynPars("Eccentricity")
                    Call UpdateDynPars("TrueAnomaly")
                    isUpdating = False
                Case "TrueAnomaly"
                    isUpdating = True
                    Call UpdateDynPars("MeanAnomaly")
                    isUpdating = False
                Case "MeanAnomaly"
                    isUpdating = True
                    Call UpdateDynPars("TrueAnomaly")
                    isUpdating = False
                ' Semi-major axis is held fixed, so apogee and perigee move apart or together as
                ' the eccentricity changes, and true anomaly follows the held mean anomaly.
                Case "Eccentricity"
                    isUpdating = True
                    Call UpdateDynPars("Apogee")
                    Call UpdateDynPars("Perigee")
                    Call UpdateDynPars("TrueAnomaly")
                    isUpdating = False
            End Select
        End If
        Call CheckPars()
    End Sub

    ''' <summary>
    ''' Recomputes one target field from the current text of its source fields and writes it with
    ''' the same mask that initFormat applies. If it is called while isUpdating is False, the write
    ''' fires EditValueChanged and starts the cascade for that field.
    ''' </summary>
    Public Sub UpdateDynPars(ByVal Parameter As String)
        Select Case Parameter
            Case "Apogee"
                Apogee.Text = DynamicPropagationModule.ComputeApogee(FormatAndConstantModule.TextBoxToDouble(SemiMajorAxis.Text), FormatAndConstantModule.TextBoxToDouble(Eccentricity.Text)).ToString("######0.0000 km")
            Case "Perigee"
                Perigee.Text = DynamicPropagationModule.ComputePerigee(FormatAndConstantModule.TextBoxToDouble(SemiMajorAxis.Text), FormatAndConstantModule.TextBoxToDouble(Eccentricity.Text)).ToString("######0.0000 km")
            Case "RevolutionTime"
                RevolutionTime.Text = (DynamicPropagationModule.ComputeRevolutionTime(FormatAndConstantModule.TextBoxToDouble(SemiMajorAxis.Text)) / 60).ToString("####0.000 min")
            Case "SemiMajorAxis"
                ' Period depends on semi-major axis alone, so it is refreshed here as well. It is
                ' read back from the text just written, so it uses the value rounded to four
                ' decimals.
                SemiMajorAxis.Text = DynamicPropagationModule.ComputeSemiMajorAxis(FormatAndConstantModule.TextBoxToDouble(Apogee.Text), FormatAndConstantModule.TextBoxToDouble(Perigee.Text)).ToString("######0.0000 km")
                RevolutionTime.Text = (DynamicPropagationModule.ComputeRevolutionTime(FormatAndConstantModule.TextBoxToDouble(SemiMajorAxis.Text)) / 60).ToString("####0.000 min")
            Case "Eccentricity"
                Eccentricity.Text = DynamicPropagationModule.ComputeEccentricity(FormatAndConstantModule.TextBoxToDouble(Apogee.Text), FormatAndConstantModule.TextBoxToDouble(SemiMajorAxis.Text)).ToString("0.0000000")
            Case "MeanAnomaly"
                ' Degrees are converted to radians by dividing by 180/π (57.2957…) and back by
                ' multiplying: 90 deg becomes about 1.5708 rad. ComputeMeanAnomaly takes the
                ' anomaly first, whereas ComputeTrueAnomaly takes eccentricity first.
                MeanAnomaly.Text = (DynamicPropagationModule.ComputeMeanAnomaly(FormatAndConstantModule.TextBoxToDouble(TrueAnomaly.Text) / 57.29577951308232, FormatAndConstantModule.TextBoxToDouble(Eccentricity.Text)) * 57.29577951308232).ToString("##0.00000 deg")
            Case "TrueAnomaly"
                TrueAnomaly.Text = (DynamicPropagationModule.ComputeTrueAnomaly(FormatAndConstantModule.TextBoxToDouble(Eccentricity.Text), FormatAndConstantModule.TextBoxToDouble(MeanAnomaly.Text) / 57.29577951308232) * 57.29577951308232).ToString("##0.00000 deg")
        End Select
    End Sub

    Private Sub Various_EditValueChanged(sender As Object, e As EventArgs) Handles SemiMajorAxis.EditValueChanged, Apogee.EditValueChanged, Perigee.EditValueChanged, Eccentricity.EditValueChanged, MeanAnomaly.EditValueChanged, TrueAnomaly.EditValueChanged, MinimumRange.EditValueChanged, Inclination.EditValueChanged, ID.EditValueChanged, PerigeeArgument.EditValueChanged, RightAscension.EditValueChanged
        Call CheckPars()
    End Sub
    ''' <summary>
    ''' Every check runs without stopping at the first failure, so each field's check is applied on
    ''' every call. The result is False if any check fails, and both handlers here discard it.
    ''' </summary>
    Private Function CheckPars() As Boolean
        CheckPars = True
        If Not FormatAndConstantModule.checkLengthID(ID) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(Apogee, ">", 0) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(Perigee, ">", 0) Then
            CheckPars = False
        End If
        ' The lower bound is the Earth-radius value given in the semi-major axis tooltip.
        If Not FormatAndConstantModule.checkTextEditValue(SemiMajorAxis, ">", 6378.1366) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(Eccentricity, "=<>=", 0, 1) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(MinimumRange, ">=", 0) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(RightAscension, "=<>=", 0, 360) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(Inclination, "=<>=", 0, 180) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(PerigeeArgument, "=<>=", 0, 360) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(TrueAnomaly, "=<>=", -360, 360) Then
            CheckPars = False
        End If
        If Not FormatAndConstantModule.checkTextEditValue(MeanAnomaly, "=<>=", -360, 360) Then
            CheckPars = False
        End If
    End Function

    'comboBox functions

    Private Sub OpenDefaultDB()
        ' Reads a relative "DBv2.SCdb", resolved against the working directory. Any exception is
        ' swallowed: if the file lacks the table, SelectedTable is Nothing, the Rows.Count call
        ' throws, and the combo box stays unfilled.
        Try
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = New DataSet()
            DBfilepath = "DBv2.SCdb"
            getDBName()
            Call DSMgmModule.ReadXML(SelectedDB, DBfilepath)
            SelectedTable = SelectedDB.Tables("SatelliteDatabase")
            NumberOfSatellites = SelectedTable.Rows.Count()
            SelectedSatellite = Nothing
            FillComboBox()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LoadDB_Click(sender As Object, e As EventArgs) Handles LoadDB.Click
        Dim openFileDialog As OpenFileDialog = New OpenFileDialog()

        openFileDialog.Title = "Open File Dialog"

        openFileDialog.InitialDirectory = DBfilepath

        openFileDialog.Filter = FileFilter
        openFileDialog.FilterIndex = 2
        openFileDialog.RestoreDirectory = True

        If openFileDialog.ShowDialog() = DialogResult.OK Then

            Dim NewDB As DataSet = New DataSet()
            ' A read error is reported and the current database is kept.
            Try
                Call DSMgmModule.ReadXML(NewDB, openFileDialog.FileName)
            Catch ex As Exception
                NewDB.Dispose()
                openFileDialog.Dispose()
                MsgBox(ex.Message)
                Return
            End Try
            ' The old dataset is disposed only after the new one has been read successfully.
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = NewDB
            DBfilepath = openFileDialog.FileName
            getDBName()
            ' A file with no SatelliteDatabase table gets an empty one, so SelectedTable is
            ' never Nothing after this point.
            If SelectedDB.Tables("SatelliteDatabase") Is Nothing Then
                ' Columns.Add with only a name creates String columns, and the table starts with
                ' no rows, so the picker is left empty.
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
            SelectedTable = SelectedDB.Tables("SatelliteDatabase")
            NumberOfSatellites = SelectedTable.Rows.Count()
            SelectedSatellite = Nothing
            FillComboBox()
        End If
        openFileDialog.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from the current DBfilepath and clears the selection. Errors are
    ''' swallowed in the same way as in OpenDefaultDB, which can leave SelectedDB empty.
    ''' </summary>
    Public Sub RefreshDB()
        Try
            If SelectedDB IsNot Nothing Then
                SelectedDB.Dispose()
            End If
            SelectedDB = New DataSet()
            getDBName()
            Call DSMgmModule.ReadXML(SelectedDB, DBfilepath)
            SelectedTable = SelectedDB.Tables("SatelliteDatabase")
            NumberOfSatellites = SelectedTable.Rows.Count()
            SelectedSatellite = Nothing
            FillComboBox()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The combo index is used directly as the row index. This holds because FillComboBox adds one
    ''' item per row in row order, and it holds only until the table changes without a refill.
    ''' </summary>
    Private Sub ComboBoxStation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStation.SelectedIndexChanged
        ' The index is -1 after the items are cleared, and there is no row to copy.
        If ComboBoxStation.SelectedIndex < 0 Then
            Return
        End If
        ' isUpdating is False while these fields are set, so each assignment runs its cascade on
        ' partly copied values. The explicit updates at the end then recompute the derived fields
        ' from the complete set.
        SelectedSatellite = SelectedTable.Rows.Item(ComboBoxStation.SelectedIndex)
        If SelectedSatellite IsNot Nothing Then
            ID.Text = SelectedSatellite.Item("ID").ToString()
            SemiMajorAxis.Text = DSMgmModule.DBLParameterToString(SelectedSatellite, "SemiMajorAxis")
            Eccentricity.Text = DSMgmModule.DBLParameterToString(SelectedSatellite, "Eccentricity")
            MeanAnomaly.Text = DSMgmModule.DBLParameterToString(SelectedSatellite, "MeanAnomaly")
            PerigeeArgument.Text = DSMgmModule.DBLParameterToString(SelectedSatellite, "PerigeeArgument")
            RightAscension.Text = DSMgmModule.DBLParameterToString(SelectedSatellite, "RightAscension")
            Inclination.Text = DSMgmModule.DBLParameterToString(SelectedSatellite, "Inclination")
            EpochDate.DateTime = DSMgmModule.STRParameterToEpochDate(SelectedSatellite, "EpochDate")
            EpochTime.Text = DSMgmModule.STRParameterToString(SelectedSatellite, "EpochTime")
            Call UpdateDynPars("Apogee")
            Call UpdateDynPars("Perigee")
            Call UpdateDynPars("TrueAnomaly")
            Call UpdateDynPars("RevolutionTime")
            ' Selects the item whose text equals this row's ID.
            ComboBoxStation.SelectedItem = SelectedSatellite.Item("ID")
        End If
        Return
    End Sub

    Private Sub FillComboBox()
        Dim NEW_ID As String

        ' Disabling the text editor means only listed IDs can be chosen.
        ComboBoxStation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        ComboBoxStation.Properties.Items.Clear()
        NumberOfSatellites = SelectedTable.Rows.Count()
        ' Duplicate IDs appear as separate items, and because selection goes by index, each still
        ' maps to its own row.
        For i = 0 To NumberOfSatellites - 1 Step 1
            NEW_ID = SelectedTable.Rows.Item(i).Item("ID").ToString()
            ComboBoxStation.Properties.Items.Add(NEW_ID)
        Next
    End Sub

    Private Sub getDBName()
        ' "C:\data\sats.SCdb" gives "sats.SCdb". A path with no backslash, such as the default
        ' "DBv2.SCdb", yields itself.
        Dim strArr() As String = DBfilepath.Split("\".ToCharArray())
        DBname = strArr(strArr.Count() - 1)
    End Sub

    Private Sub OpenDB_Click(sender As Object, e As EventArgs) Handles OpenDB.Click
        RaiseEvent UserInteraction("SATDB")
    End Sub

    Private Sub SSObutton_CheckedChanged(sender As Object, e As EventArgs) Handles SSObutton.CheckedChanged
        UpdateSSO_UI()
    End Sub
    ''' <summary>
    ''' Only acts in SSO mode: it copies the simulation epoch and then derives right ascension from
    ''' it. A time that Date.TryParse accepts, such as "14:05", is normalised to "14:05:00".
    ''' Otherwise the time falls back to "00:00:00", and SetWarningField receives False instead of
    ''' True.
    ''' </summary>
    Public Sub UpdateSSORAAN(EpochDateSim As Date, EpochTimeSim As String)
        If SSObutton.Checked Then
            EpochDate.DateTime = EpochDateSim
            Dim EpochTimeDT As Date
            If Date.TryParse(EpochTimeSim, EpochTimeDT) Then
                EpochTime.Text = EpochTimeDT.ToString("HH:mm:ss")
                FormatAndConstantModule.SetWarningField(True, EpochTime)
            Else
                EpochTime.Text = "00:00:00"
                FormatAndConstantModule.SetWarningField(False, EpochTime)
            End If
            Try
                ' ParseExact with the invariant culture requires exactly HH:mm:ss. A parse or
                ' computation failure is swallowed, and RightAscension keeps its previous text.
                Dim ComposeDate As Date = DynamicPropagationModule.getDateTime(EpochDate.DateTime, System.DateTime.ParseExact(EpochTime.Text, "HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture))
                Dim ProposedMLTAN As Date = System.DateTime.ParseExact(MLTAN.Text, "HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
                ' Written with a plain ToString, not the "deg" format used elsewhere.
                RightAscension.Text = DynamicPropagationModule.GetSSORAAN(ComposeDate, ProposedMLTAN).ToString
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Recomputes on every key release. Incomplete input such as "10:3" fails ParseExact and is
    ''' ignored until a full HH:mm:ss is typed. MLTAN is enabled only in SSO mode.
    ''' </summary>
    Private Sub MLTAN_keyup(sender As Object, e As EventArgs) Handles MLTAN.KeyUp
        Try
            Dim ComposeDate As Date = DynamicPropagationModule.getDateTime(Me.EpochDate.DateTime, System.DateTime.ParseExact(Me.EpochTime.Text, "HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture))
            Dim ProposedMLTAN As Date = System.DateTime.ParseExact(MLTAN.Text, "HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
            RightAscension.Text = DynamicPropagationModule.GetSSORAAN(ComposeDate, ProposedMLTAN).ToString
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' In SSO mode, right ascension and the epoch fields are derived, so they are disabled and
    ''' MLTAN is shown and enabled. Leaving SSO mode reverses this. "SSO" is raised only when
    ''' entering SSO mode, including from the constructor when the button starts checked.
    ''' </summary>
    Private Sub UpdateSSO_UI()
        If SSObutton.Checked Then
            RightAscension.Enabled = False
            EpochTime.Enabled = False
            EpochDate.Enabled = False
            MLTAN.Enabled = True
            SSObutton.Text = "GO TO NON-SSO"
            LCIID.Text = "SSO Satellite ID"
            SSObutton.MinimumSize = New Size(129, 20)
            SSObutton.MaximumSize = New Size(129, 20)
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
            SSObutton.MinimumSize = New Size(129, 42)
            SSObutton.MaximumSize = New Size(129, 42)
        End If
    End Sub

    ''' <summary>
    ''' Public so the host can request the "SSO" notification without toggling the button.
    ''' </summary>
    Public Sub RaiseEventSSO()
        RaiseEvent UserInteraction("SSO")
    End Sub
End Class
'https://www.sciencedirect.com/topics/engineering/sun-synchronous-orbits
