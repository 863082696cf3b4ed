' Builds and drives the simulation setup window, using DevExpress controls. The constructor binds
' a five-column DataTable to the interferer grid, applies display formats and default values, and
' starts in fast mode. RebuildGrid refills that table from a setup DataSet, one row per
' interferer, and shows or hides grid columns and layout items according to the interferer count.
' The menu, utility, start and close buttons do no work themselves: each raises ActionHome with a
' command string for the subscriber to carry out. Criterion edits go to UpdateCriterion by control
' name, and the run-mode buttons keep SimulationMode and the button colours in step.
Partial Public Class SetupForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The public fields below are set here and readable by other forms; SimulationMode holds one
    ''' of "FAST", "CONTINUOS" or "SINGLE", spelled exactly as the run-mode handler writes them.
    ''' </summary>
    Public VictimIFIC As Boolean = False
    Public NoiseTemperature As Double = 0.0
    Public VRPlayerType As String = " "
    Public ReferenceBW As Double = 30
    Public SimulationMode As String = "FAST"
    ''' <summary>
    ''' Backing store for GridControl1. Its column order fixes the grid column indices 0 to 4 used
    ''' in the constructor and RebuildGrid.
    ''' </summary>
    Dim GridViewTable As New DataTable
    Dim isCriterionUpdating As Boolean = False

    ''' <summary>
    ''' These helper forms are created together with this form, not on first use.
    ''' </summary>
    Public IoCriterionFormObj As New IoCriterionForm
    Public LinkSetupMgmObj As New LinkSetupMgmForm
    Public SetupGeneratorObj As New SimulationFileGeneratorForm
    Public IFICProtectionObj As New IFICProtectionCriteria

    'Sub used to populate the gridview with interferers attributes
    '*************************************************************************************************************************************
    Public Sub New()
        MyBase.New

        InitializeComponent()

        ' RefBW must be filled here, before initFormat calls SetDefault, because SetDefault
        ' selects index 1 and so needs at least two entries.
        Call InitIoRefBW_combo(Me.RefBW)

        GridViewTable.Columns.Add("SUBSET", GetType(String))
        GridViewTable.Columns.Add("SYSTEMS", GetType(String))
        GridViewTable.Columns.Add("TRANSMITTER", GetType(String))
        GridViewTable.Columns.Add("RECEIVER", GetType(String))
        GridViewTable.Columns.Add("FREQUENCY", GetType(String))

        ' PopulateColumns builds grid columns from the bound table, so GridView1.Columns(0) is
        ' SUBSET and Columns(4) is FREQUENCY. Only SUBSET can be edited or focused; the other four
        ' are display only.
        GridControl1.DataSource = GridViewTable
        GridView1.PopulateColumns()
        GridView1.Columns(0).Width = 50
        GridView1.Columns(0).OptionsColumn.ReadOnly = False
        GridView1.Columns(1).OptionsColumn.ReadOnly = True
        GridView1.Columns(2).OptionsColumn.ReadOnly = True
        GridView1.Columns(3).OptionsColumn.ReadOnly = True
        GridView1.Columns(4).OptionsColumn.ReadOnly = True

        GridView1.Columns(0).AppearanceCell.BackColor = Color.WhiteSmoke
        GridView1.Columns(0).OptionsColumn.AllowFocus = True
        GridView1.Columns(1).OptionsColumn.AllowFocus = False
        GridView1.Columns(2).OptionsColumn.AllowFocus = False
        GridView1.Columns(3).OptionsColumn.AllowFocus = False
        GridView1.Columns(4).OptionsColumn.AllowFocus = False
        SingleLinkMetricsBtn.Checked = True

        ' Formats are applied before defaults, and SetFastMode runs last, after every control is
        ' set up.
        initFormat()
        SetFastMode()
    End Sub
    Public Sub RebuildGrid(ds As DataSet)
        ' When the DataSet reports no interferers, the grid keeps its old rows and visibility, and
        ' only the refresh at the end runs.
        Dim NumberOfInterferer As Integer = DSgetNumberOfInterferer(ds) 'Get number of interferer in the current Setup DataSet
        If NumberOfInterferer > 0 Then
            ' Always deleting row 0, once per existing row, empties the view, because each delete
            ' moves the next row up to index 0.
            For c = 0 To GridView1.DataRowCount - 1
                GridView1.DeleteRow(0)
            Next
            'Initialize variables
            Dim Tx As String = ""
            Dim Rx As String = ""
            Dim GsoSys As String = ""
            Dim Freq As Double = 0.0
            Dim SatType As String = ""

            Dim i As Integer = 0
            Do While i <= NumberOfInterferer - 1
                Call DSGetInterfererInfo(ds, i, GsoSys, Tx, Rx, Freq, SatType)                      'Get interferrer attributes
                ' Each new row is filled through Rows(i), the index of the interferer being read.
                GridViewTable.Rows.Add()
                GridViewTable.Rows(i).SetField(Of String)("SUBSET", SatType)
                GridViewTable.Rows(i).SetField(Of String)("SYSTEMS", GsoSys)
                GridViewTable.Rows(i).SetField(Of String)("TRANSMITTER", Trim(Tx))
                GridViewTable.Rows(i).SetField(Of String)("RECEIVER", Trim(Rx))
                ' The frequency is stored as text with its unit, for example 12.5 becomes "12.500
                ' GHz" and 0.25 becomes "0.250 GHz".
                GridViewTable.Rows(i).SetField(Of String)("FREQUENCY", Freq.ToString("##0.000 GHz"))
                i = i + 1
            Loop

            ' The SUBSET column shows only with three or more interferers. Single-link metrics
            ' show with two or more, so with exactly two interferers the metrics are visible and
            ' SUBSET is hidden.
            If NumberOfInterferer > 2 Then
                    GridView1.Columns(0).Visible = True
                End If
                If NumberOfInterferer <= 2 Then
                    GridView1.Columns(0).Visible = False
                End If

                If NumberOfInterferer > 1 Then
                    LCISingleLinkMetrics.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                End If
                If NumberOfInterferer <= 1 Then
                    LCISingleLinkMetrics.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                End If
            End If
            GridControl1.Refresh()
    End Sub

    'Initialization of the common parameter shared with forms
    '*************************************************************************************************************************************
    Private Sub initFormat()
        ' These format strings control display only, for example 1 in SimDuration shows as "1.0000
        ' days" and 60 in TimeStep as "60.0000 s".
        SetFormat(Me.HomeEsNoIo, "####0.00")
        SetFormat(Me.HomeCaNI, "####0.00")
        SetFormat(Me.HomeCI, "####0.00")
        SetFormat(Me.HomeIo, "####0.00")
        SetFormat(Me.HomeNoIo, "####0.00")
        SetFormat(Me.SimDuration, "######0.0000 days")
        SetFormat(Me.TimeStep, "######0.0000 s")
        SetFormatTime(Me.EpochTime, "HH:mm:ss")
        SetFormatDate(Me.EpochDate, "dd/MM/yyyy")
        SetFormat(Me.IoProbability, "##0.0#####")
        ' Defaults are set after the formats so they appear already formatted.
        SetDefault()

        ' Tooltips state the accepted ranges: duration and time step above zero, and Io
        ' probability between 0 and 100 %.
        setTooltip(Me.SimDuration, "Duration", ">", "0 days")
        setTooltip(Me.TimeStep, "Time step", ">", "0 s")
        setTooltip(Me.IoProbability, "Io probability", "<>", "0", "100 %")
    End Sub
    Sub SetDefault()
        SimDuration.Text = 1.ToString
        TimeStep.Text = 60.ToString
        ' The epoch defaults to midnight today, with a one-day run in 60 s steps.
        EpochDate.DateTime = Date.Today
        EpochTime.Text = "00:00:00"
        RefBW.SelectedIndex = 1
        ' Assigning HomeIo.Text raises its EditValueChanged, so SetDefault also triggers
        ' UpdateCriterion("Io").
        HomeIo.Text = "-180".ToString
        IoProbability.Text = "0.01"
        IoCritName.Text = "Criterion Name"
    End Sub

    'The home form is the parent of this class. This event is used to call the HOME class to do a task by using the HOME object
    '*************************************************************************************************************************************
    Public Sub CloseHandler(ByVal windowName As String)

    End Sub

    'Button used to populate Epoch date and time from the LastGStation for Pfd field, from LastIPFSATListViewObj for click field
    '*************************************************************************************************************************************
    Private Sub LoadVictimDateAndTime_Click(sender As Object, e As EventArgs) Handles LoadDateAndTime.Click
        ' The date and time are not filled here; the ActionHome subscriber handles "GETDATE".
        RaiseEvent ActionHome("GETDATE")
    End Sub

    'Button used to call several forms from the menu graphical interface
    '*************************************************************************************************************************************
    Private Sub Utilities_Click(sender As Object, e As EventArgs) Handles SatDB.Click, ESDB.Click, DataStorage.Click, ExternalConversion.Click, GSOUtilities.Click, AreaTool.Click, AntennaPatternPreview.Click
        ' Dispatch uses the control's Name string, so renaming a button in the designer stops it
        ' working; a name matching no Case raises nothing. A sender that is not a SimpleButton
        ' fails the cast.
        Select Case CType(sender, DevExpress.XtraEditors.SimpleButton).Name
            Case "AntennaPatternPreview"
                RaiseEvent ActionHome("ANTENNAPREVIEW")
            Case "GSOUtilities"
                RaiseEvent ActionHome("GSOUTILITIES")
            Case "ExternalConversion"
                RaiseEvent ActionHome("EXTERNALCONVERSION")
            Case "SatDB"
                RaiseEvent ActionHome("SATDB")
            Case "ESDB"
                RaiseEvent ActionHome("ESDB")
            Case "DataStorage"
                RaiseEvent ActionHome("DATASTORAGE")
            Case "AreaTool"
                RaiseEvent ActionHome("AREATOOL")
        End Select
    End Sub
    Private Sub AntennaPatterns_Click(sender As Object, e As EventArgs) Handles AntennaPatterns.Click
        RaiseEvent ActionHome("ANTENNAMANAGER")
    End Sub

    'Button used to call actions from the menu graphical interface
    '*************************************************************************************************************************************
    Private Sub LoadSaveNewButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click, NewButton.Click, LoadButton.Click, SaveAsButton.Click
        ' Same name-based dispatch as Utilities_Click; the four file commands are handled by the
        ' ActionHome subscriber.
        Select Case CType(sender, DevExpress.XtraEditors.SimpleButton).Name
            Case "LoadButton"
                RaiseEvent ActionHome("LOADSETUP")
            Case "SaveButton"
                RaiseEvent ActionHome("SAVESETUP")
            Case "SaveAsButton"
                RaiseEvent ActionHome("SAVEASSETUP")
            Case "NewButton"
                RaiseEvent ActionHome("NEW")
        End Select
    End Sub
    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        RaiseEvent ActionHome("STARTSIMULATION")
    End Sub
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        RaiseEvent ActionHome("QUIT")
    End Sub

    'Several sub use to modify criterion parameter within simulation
    '*************************************************************************************************************************************'
    Private Sub Criterion_EditValueChanged(sender As Object, e As EventArgs) Handles HomeEsNoIo.EditValueChanged, HomeCI.EditValueChanged, HomeNoIo.EditValueChanged, HomeIo.EditValueChanged
        ' Each criterion edit box maps to the key passed to UpdateCriterion. This fires on every
        ' change, typed or set from code.
        Select Case CType(sender, DevExpress.XtraEditors.TextEdit).Name
            Case "HomeNoIo"
                Call UpdateCriterion("NoIo")
            Case "HomeCI"
                Call UpdateCriterion("CI")
            Case "HomeEsNoIo"
                Call UpdateCriterion("EsNoIo")
            Case "HomeIo"
                Call UpdateCriterion("Io")
        End Select
    End Sub
    Private Sub RUNMODE_click(sender As Object, e As EventArgs) Handles FASTbtn.Click, CONTINUOSbtn.Click, SINGLEbtn.Click
        ' A click on the mode already active exits at once, so colours and SimulationMode change
        ' only on a real switch. Because SimulationMode starts as "FAST", clicking FASTbtn first
        ' does nothing. The chosen button turns DarkGreen and the other two SlateGray.
        Select Case CType(sender, DevExpress.XtraEditors.SimpleButton).Name
            Case "FASTbtn"
                If SimulationMode = "FAST" Then Exit Sub
                FASTbtn.Appearance.BackColor = Color.DarkGreen
                CONTINUOSbtn.Appearance.BackColor = Color.SlateGray
                SINGLEbtn.Appearance.BackColor = Color.SlateGray
                SimulationMode = "FAST"
            Case "CONTINUOSbtn"
                If SimulationMode = "CONTINUOS" Then Exit Sub
                FASTbtn.Appearance.BackColor = Color.SlateGray
                CONTINUOSbtn.Appearance.BackColor = Color.DarkGreen
                SINGLEbtn.Appearance.BackColor = Color.SlateGray
                SimulationMode = "CONTINUOS"
            Case "SINGLEbtn"
                If SimulationMode = "SINGLE" Then Exit Sub
                FASTbtn.Appearance.BackColor = Color.SlateGray
                CONTINUOSbtn.Appearance.BackColor = Color.SlateGray
                SINGLEbtn.Appearance.BackColor = Color.DarkGreen
                SimulationMode = "SINGLE"
        End Select
    End Sub

End Class
