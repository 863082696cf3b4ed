' Builds the simulation time-frame dialog: it reads victim and interferer setup files, shows three
' grids, and returns the user's chosen time frame. The grids list per-file duration, step and
' epoch, and the epochs of victim and interferer players whose type is SAT or EXT (or SFCG links
' when an SFCG table is passed in). Both constructors first add columns to the three tables, bind
' them to the grids and set editor formats and defaults. They then store the file tables, fill the
' grids, and load the editors from the first relevant file. The caller reads the result through
' getTimeFrameOverride after the dialog closes. The "Type" value of row 0 of each file table
' decides whether that whole table is read as SFCG data.
Imports System.Globalization
Imports DevExpress.XtraEditors

Public Class TimeFrameForm
    ''' <summary>
    ''' Rows are read through their "Name", "Filepath" and "Type" columns, and only row 0's "Type"
    ''' picks the SFCG or file branch. Both constructors assign this before any list is filled.
    ''' </summary>
    Public VictimFilestable As DataTable ' table to load Victim files select in formvictim
    Public InterfererFilesTable As DataTable
    ''' <summary>
    ''' Holds one row per file, in file order, and is shown in GridControl1. The fill methods write
    ''' to row i by loop index, so this table must be empty when one of them runs.
    ''' </summary>
    Dim TimeFrameTable As DataTable = New DataTable ' table to load loadfiletformp2 select file quitting from form2
    Dim VictimEpochTable As DataTable = New DataTable
    Dim InterfererEpochTable As DataTable = New DataTable
    ''' <summary>
    ''' Only the second constructor sets this. The SFCG branches of setVictimEpochList and
    ''' setInterfererEpochList read it, so those branches need that constructor.
    ''' </summary>
    Dim SFCGLink As DataTable
    ''' <summary>
    ''' Replaced with a fresh table on every getTimeFrameOverride call, so a returned table is never
    ''' changed by later calls.
    ''' </summary>
    Dim TimeFrameOverride As DataTable = New DataTable

    ''' <summary>
    ''' Returns a one-row table with the same columns as TimeFrameTable. The row holds the editor
    ''' values when ButtonTimeFrame is checked and empty strings when it is not.
    ''' </summary>
    Public Function getTimeFrameOverride() As DataTable
        TimeFrameOverride = New DataTable
        TimeFrameOverride.Columns.Add("FILENAME", GetType(String))
        TimeFrameOverride.Columns.Add("DURATION", GetType(String))
        TimeFrameOverride.Columns.Add("STEP", GetType(String))
        TimeFrameOverride.Columns.Add("EPOCH DATE", GetType(String))
        TimeFrameOverride.Columns.Add("EPOCH TIME", GetType(String))

        ' This is the single row filled below. FILENAME is never assigned here, so it stays
        ' DBNull.
        TimeFrameOverride.Rows.Add()

        If ButtonTimeFrame.Checked = True Then
            TimeFrameOverride.Rows(0).Item("DURATION") = TextBoxToString(SimDuration.Text)
            TimeFrameOverride.Rows(0).Item("STEP") = TextBoxToString(TimeStep.Text)
            ' The invariant culture keeps slashes in the date whatever the machine's date
            ' separator is. The grid fill methods format dates with the current culture instead.
            TimeFrameOverride.Rows(0).Item("EPOCH DATE") = EpochDate.DateTime.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            TimeFrameOverride.Rows(0).Item("EPOCH TIME") = EpochTime.Text.ToString
        Else

            ' With the override off, every value column gets an empty string rather than DBNull.
            TimeFrameOverride.Rows(0).Item("DURATION") = ""
            TimeFrameOverride.Rows(0).Item("STEP") = ""
            TimeFrameOverride.Rows(0).Item("EPOCH DATE") = ""
            TimeFrameOverride.Rows(0).Item("EPOCH TIME") = ""

        End If
        Return TimeFrameOverride
    End Function
    ''' <summary>
    ''' Use this constructor only when neither file table starts with an SFCG row, because it leaves
    ''' SFCGLink unset. The victim files feed the time-frame grid.
    ''' </summary>
    Public Sub New(_VictimFilesTable As DataTable, _InterfererFilesTable As DataTable)
        ' This call is required by the designer.
        InitializeComponent()

        ' TimeFrametable
        TimeFrameTable.Columns.Add("FILENAME", GetType(String))
        TimeFrameTable.Columns.Add("DURATION", GetType(String))
        TimeFrameTable.Columns.Add("STEP", GetType(String))
        TimeFrameTable.Columns.Add("EPOCH DATE", GetType(String))
        TimeFrameTable.Columns.Add("EPOCH TIME", GetType(String))

        'VictimEpochtable
        VictimEpochTable.Columns.Add("FILENAME", GetType(String))
        VictimEpochTable.Columns.Add("PLAYER ID", GetType(String))
        VictimEpochTable.Columns.Add("EPOCH DATE", GetType(String))
        VictimEpochTable.Columns.Add("EPOCH TIME", GetType(String))

        'InterfererEpochTable
        InterfererEpochTable.Columns.Add("FILENAME", GetType(String))
        InterfererEpochTable.Columns.Add("PLAYER ID", GetType(String))
        InterfererEpochTable.Columns.Add("EPOCH DATE", GetType(String))
        InterfererEpochTable.Columns.Add("EPOCH TIME", GetType(String))


        ' PopulateColumns builds grid columns from the table schema, so the columns must already
        ' exist here; rows added later show up through the binding.
        GridControl1.DataSource = TimeFrameTable
        GridView1.PopulateColumns()

        GridControl2.DataSource = VictimEpochTable
        GridView2.PopulateColumns()

        GridControl3.DataSource = InterfererEpochTable
        GridView3.PopulateColumns()

        SetFormat(SimDuration, "######0.0000 days")
        SetFormat(TimeStep, "######0.0000 s")
        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")

        ' These defaults (1 day, 60 s, today, midnight) are overwritten by
        ' LoadDateAndTime_FromFirstFile when the first file can be read.
        SimDuration.Text = 1.ToString
        TimeStep.Text = 60.ToString
        EpochDate.DateTime = Date.Today
        EpochTime.Text = "00:00:00"

        VictimFilestable = _VictimFilesTable
        InterfererFilesTable = _InterfererFilesTable

        ' The file tables must be assigned above before these calls, because each fill method
        ' reads them directly.
        setVictimSimulationTimeFrameList()
        setVictimEpochList()
        setInterfererEpochList()

        ' Changing Checked raises CheckedChanged, and that handler reads row 0 of both file
        ' tables, so both need at least one row by now.
        ButtonTimeFrame.Checked = True
        LCGTimeFrame.AppearanceGroup.BorderColor = Color.DarkSlateGray
        ButtonTimeFrame.Appearance.BorderColor = Color.DarkSlateGray
        LCIDuration.Enabled = True
        LCIStep.Enabled = True
        LCIEpochDate.Enabled = True
        LCIEpochTime.Enabled = True
        LoadDateAndTime.Enabled = True

        ' This runs after the defaults and the grid fills, so values from the first file replace
        ' the defaults. If the read fails, the defaults stay.
        LoadDateAndTime_FromFirstFile()
        OKButton.DialogResult = DialogResult.OK
        CancelButton.DialogResult = DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' isVictimSFCG picks which side gets SFCG-style epoch columns, and which side's files feed the
    ''' time-frame grid and the load button.
    ''' </summary>
    Public Sub New(_VictimFilesTable As DataTable, _InterfererFilesTable As DataTable, _SFCGLink As DataTable, isVictimSFCG As Boolean)
        ' SFCGLink is stored first so it is already available when setVictimEpochList or
        ' setInterfererEpochList take the SFCG branch below.
        SFCGLink = _SFCGLink
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        SetFormat(SimDuration, "######0.0000 days")
        SetFormat(TimeStep, "######0.0000 s")
        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")

        SimDuration.Text = 1.ToString
        TimeStep.Text = 60.ToString
        EpochDate.DateTime = Date.Today
        EpochTime.Text = "00:00:00"

        VictimFilestable = _VictimFilesTable
        InterfererFilesTable = _InterfererFilesTable

        ' TimeFrametable
        TimeFrameTable.Columns.Add("FILENAME", GetType(String))
        TimeFrameTable.Columns.Add("DURATION", GetType(String))
        TimeFrameTable.Columns.Add("STEP", GetType(String))
        TimeFrameTable.Columns.Add("EPOCH DATE", GetType(String))
        TimeFrameTable.Columns.Add("EPOCH TIME", GetType(String))


        ' The fill methods choose their branch from row 0's "Type", not from this flag, so the two
        ' must agree. For example, if the flag is False, the interferer row 0 must be "SFCG".
        ' Otherwise a write to a column this table lacks throws ArgumentException.
        If isVictimSFCG = False Then
            'VictimEpochtable
            VictimEpochTable.Columns.Add("FILENAME", GetType(String))
            VictimEpochTable.Columns.Add("PLAYER ID", GetType(String))
            VictimEpochTable.Columns.Add("EPOCH DATE", GetType(String))
            VictimEpochTable.Columns.Add("EPOCH TIME", GetType(String))
            'InterfererEpochTable
            InterfererEpochTable.Columns.Add("SFCG LINK", GetType(String))
            InterfererEpochTable.Columns.Add("PLAYER ID", GetType(String))
            InterfererEpochTable.Columns.Add("EPOCH DATE-TIME", GetType(String))
        Else
            VictimEpochTable.Columns.Add("SFCG LINK", GetType(String))
            VictimEpochTable.Columns.Add("PLAYER ID", GetType(String))
            VictimEpochTable.Columns.Add("EPOCH DATE-TIME", GetType(String))

            'InterfererEpochTable
            InterfererEpochTable.Columns.Add("FILENAME", GetType(String))
            InterfererEpochTable.Columns.Add("PLAYER ID", GetType(String))
            InterfererEpochTable.Columns.Add("EPOCH DATE", GetType(String))
            InterfererEpochTable.Columns.Add("EPOCH TIME", GetType(String))

        End If


        GridControl1.DataSource = TimeFrameTable
        GridView1.PopulateColumns()

        GridControl2.DataSource = VictimEpochTable
        GridView2.PopulateColumns()

        GridControl3.DataSource = InterfererEpochTable
        GridView3.PopulateColumns()

        ' Both epoch grids are filled in every case. Only the time-frame grid depends on the flag,
        ' so only one fill method touches TimeFrameTable and it starts empty.
        setVictimEpochList()
        setInterfererEpochList()
        ' With a non-SFCG victim, victim files supply the time frame. Otherwise interferer files
        ' do, and the label and button text say which.
        If isVictimSFCG = False Then
            setVictimSimulationTimeFrameList()
            LabelControl1.Text = "SIMULATION TIME FRAME FROM VICTIM LINK SETUP FILES" + vbNewLine

            LoadDateAndTime.Text = "GET FROM FIRST" + vbNewLine + "VICTIM FILE"
        Else
            setInterfererSimulationTimeFrameList()
            LabelControl1.Text = "SIMULATION TIME FRAME FROM INTERFERER LINK SETUP FILES" + vbNewLine

            LoadDateAndTime.Text = "GET FROM FIRST" + vbNewLine + "INTERFERER FILE"
        End If

        ' LoadDateAndTime_FromFirstFile picks the interferer file when victim row 0 is "SFCG",
        ' which matches the button text set above when the flag agrees.
        LoadDateAndTime_FromFirstFile()
        OKButton.DialogResult = DialogResult.OK
        CancelButton.DialogResult = DialogResult.Cancel
        ' Here Checked is set after the file load, the reverse of the first constructor. The
        ' CheckedChanged handler may reset it to True when either table is SFCG.
        ButtonTimeFrame.Checked = True
        LCGTimeFrame.AppearanceGroup.BorderColor = Color.DarkSlateGray
        ButtonTimeFrame.Appearance.BorderColor = Color.DarkSlateGray
        LCIDuration.Enabled = True
        LCIStep.Enabled = True
        LCIEpochDate.Enabled = True
        LCIEpochTime.Enabled = True
        LoadDateAndTime.Enabled = True

        ' BestFitColumns runs after the rows exist, so column widths fit the loaded content.
        GridView1.BestFitColumns()
        GridView2.BestFitColumns()
        GridView3.BestFitColumns()
    End Sub
    ''' <summary>
    ''' Copies duration, step and epoch from the first setup file into the editors. If victim row 0
    ''' is "SFCG", it reads the first interferer file; otherwise it reads the first victim file. Any
    ''' exception, such as an empty table or a missing GeneralInfo in the victim branch, is caught
    ''' and ignored. Editors set before the failing step keep their new values.
    ''' </summary>
    Private Sub LoadDateAndTime_FromFirstFile()
        Try

            ' Only victim row 0 is checked; the interferer table's type plays no part in choosing
            ' the file here.
            If STRParameterToString(VictimFilestable.Rows(0), "Type") = "SFCG" Then
                Dim SETFILEdocument As New DataSet
                ' Only the first interferer file is read, even when later files differ.
                ReadXML(SETFILEdocument, InterfererFilesTable.Rows(0).Item("Filepath").ToString)
                If SETFILEdocument.Tables.Contains("GeneralInfo") = True Then
                    SimDuration.Text = DBLParameterToString(SETFILEdocument.Tables("GeneralInfo").Rows(0), "SimulationDuration")
                    TimeStep.Text = DBLParameterToString(SETFILEdocument.Tables("GeneralInfo").Rows(0), "SimulationStep")
                    EpochDate.DateTime = STRParameterToEpochDate(SETFILEdocument.Tables("GeneralInfo").Rows(0), "EpochDate")
                    EpochTime.Text = STRParameterToString(SETFILEdocument.Tables("GeneralInfo").Rows(0), "EpochTime")
                Else
                    ' This branch is reached only when the interferer file lacks GeneralInfo. The
                    ' user is warned, then fixed fallbacks are used.
                    Dim MsgPopUpinst As New MsgPopUp("WARNING  |  SIMULATION TIME FRAME PARAMETERS CANNOT BE RETRIEVED FROM INPUT FILES" + vbNewLine + vbNewLine +
                              "PLEASE, DEFINE THEM")
                    MsgPopUpinst.ShowDialog()
                    MsgPopUpinst.Dispose()
                    ' The fallback is 10 and 10, which differs from the constructors' 1 and 60.
                    SimDuration.Text = "10"
                    TimeStep.Text = "10"
                    EpochDate.DateTime = Date.Today
                    EpochTime.Text = "00:00:00"

                End If
            Else
                ' There is no GeneralInfo check here. A missing table makes Tables return Nothing,
                ' the next line throws, and the empty Catch leaves the editors unchanged.
                Dim SETFILEdocument As New DataSet
                ReadXML(SETFILEdocument, VictimFilestable.Rows(0).Item("Filepath").ToString)
                SimDuration.Text = DBLParameterToString(SETFILEdocument.Tables("GeneralInfo").Rows(0), "SimulationDuration")
                TimeStep.Text = DBLParameterToString(SETFILEdocument.Tables("GeneralInfo").Rows(0), "SimulationStep")
                EpochDate.DateTime = STRParameterToEpochDate(SETFILEdocument.Tables("GeneralInfo").Rows(0), "EpochDate")
                EpochTime.Text = STRParameterToString(SETFILEdocument.Tables("GeneralInfo").Rows(0), "EpochTime")
            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Adds one TimeFrameTable row per interferer file and fills it from that file's GeneralInfo
    ''' row 0. A file without GeneralInfo leaves an all-DBNull row, so row i still matches file i.
    ''' </summary>
    Public Sub setInterfererSimulationTimeFrameList()

        Dim xmlfile As New DataSet()

        For i As Integer = 0 To InterfererFilesTable.Rows.Count - 1

            ' The row is added before the file is read, so positions stay aligned even when the
            ' file has no GeneralInfo.
            TimeFrameTable.Rows.Add()
            xmlfile = New DataSet()
            ReadXML(xmlfile, InterfererFilesTable.Rows(i).Item("Filepath").ToString)

            If xmlfile.Tables.Contains("GeneralInfo") = True Then
                TimeFrameTable.Rows(i).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                ' Numbers are formatted with culture_enUS, not the current culture, so the grid
                ' text does not follow the machine's number settings.
                TimeFrameTable.Rows(i).Item("DURATION") = DBLParameterToDBL(xmlfile.Tables("GeneralInfo").Rows(0), "SimulationDuration").ToString(culture_enUS)
                TimeFrameTable.Rows(i).Item("STEP") = DBLParameterToDBL(xmlfile.Tables("GeneralInfo").Rows(0), "SimulationStep").ToString(culture_enUS)
                ' "/" in a custom date format is replaced by the current culture's date separator,
                ' so a culture using dots shows dots here.
                TimeFrameTable.Rows(i).Item("EPOCH DATE") = STRParameterToEpochDate(xmlfile.Tables("GeneralInfo").Rows(0), "EpochDate").ToString("dd/MM/yyyy")
                TimeFrameTable.Rows(i).Item("EPOCH TIME") = STRParameterToEpochTime(xmlfile.Tables("GeneralInfo").Rows(0), "EpochTime").ToString("HH:mm:ss")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as the interferer version but over VictimFilestable. It writes to row i and assumes
    ''' TimeFrameTable starts empty.
    ''' </summary>
    Public Sub setVictimSimulationTimeFrameList()

        Dim xmlfile As New DataSet()

        For i As Integer = 0 To VictimFilestable.Rows.Count - 1

            TimeFrameTable.Rows.Add()
            xmlfile = New DataSet()
            ReadXML(xmlfile, VictimFilestable.Rows(i).Item("Filepath").ToString)

            If xmlfile.Tables.Contains("GeneralInfo") = True Then
                TimeFrameTable.Rows(i).Item("FILENAME") = VictimFilestable.Rows(i).Item("Name").ToString
                TimeFrameTable.Rows(i).Item("DURATION") = DBLParameterToDBL(xmlfile.Tables("GeneralInfo").Rows(0), "SimulationDuration").ToString(culture_enUS)
                TimeFrameTable.Rows(i).Item("STEP") = DBLParameterToDBL(xmlfile.Tables("GeneralInfo").Rows(0), "SimulationStep").ToString(culture_enUS)
                TimeFrameTable.Rows(i).Item("EPOCH DATE") = STRParameterToEpochDate(xmlfile.Tables("GeneralInfo").Rows(0), "EpochDate").ToString("dd/MM/yyyy")
                TimeFrameTable.Rows(i).Item("EPOCH TIME") = STRParameterToEpochTime(xmlfile.Tables("GeneralInfo").Rows(0), "EpochTime").ToString("HH:mm:ss")
            End If
        Next
    End Sub
    ''' <summary>
    ''' Fills InterfererEpochTable with one row per SAT or EXT player found in the interferer files,
    ''' or one row per SAT or SSO entry of SFCGLink when row 0 is "SFCG". Each file adds up to two
    ''' rows per link row, one for TX and one for RX. A player flagged SSO gets "SSO" in place of a
    ''' date and an empty time.
    ''' </summary>
    Public Sub setInterfererEpochList()

        Dim xmlfile As New DataSet()
        Dim listparameter As New List(Of String())
        Dim IDparameter As String = ""
        ' A non-SFCG row 0 sends every file down the XML branch. The SFCG branch needs the
        ' SFCGLink columns set by the second constructor.
        If STRParameterToString(InterfererFilesTable.Rows(0), "Type") <> "SFCG" Then

            For i As Integer = 0 To InterfererFilesTable.Rows.Count - 1
                xmlfile = New DataSet()
                ReadXML(xmlfile, InterfererFilesTable.Rows(i).Item("Filepath").ToString)

                ' A "Link" table contributes only its row 0. Otherwise every "ITIRLink" row is
                ' read, and a file with neither table throws a NullReferenceException, which is
                ' not caught here.
                If xmlfile.Tables.Contains("Link") = True Then
                    ' Only SAT and EXT players carry an epoch. Any other player type adds no row.
                    If STRParameterToString(xmlfile.Tables("Link").Rows(0), "TXPlayerType") = "SAT" OrElse STRParameterToString(xmlfile.Tables("Link").Rows(0), "TXPlayerType") = "EXT" Then
                        IDparameter = STRParameterToString(xmlfile.Tables("Link").Rows(0), "TXPlayerID")
                        InterfererEpochTable.Rows.Add()
                        ' The row is added before this test, so both outcomes fill the same last
                        ' row.
                        If STRParameterToBOOLEAN(xmlfile.Tables("Link").Rows(0), "TXSSO") = False Then
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE") = STRParameterToEpochDate(xmlfile.Tables("Link").Rows(0), "TXEpochDate").ToString("dd/MM/yyyy")
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH TIME") = STRParameterToEpochTime(xmlfile.Tables("Link").Rows(0), "TXEpochTime").ToString("HH:mm:ss")
                        Else
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                            ' SSO players get the literal "SSO" instead of a formatted date. The
                            ' victim grid uses " SSO " with spaces.
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE") = "SSO"
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH TIME") = ""
                        End If

                    End If

                    ' The RX check is independent of TX, so a link with two SAT or EXT players
                    ' adds two rows, TX first.
                    If STRParameterToString(xmlfile.Tables("Link").Rows(0), "RXPlayerType") = "SAT" OrElse STRParameterToString(xmlfile.Tables("Link").Rows(0), "RXPlayerType") = "EXT" Then
                        IDparameter = STRParameterToString(xmlfile.Tables("Link").Rows(0), "RXPlayerID")
                        InterfererEpochTable.Rows.Add()
                        If STRParameterToBOOLEAN(xmlfile.Tables("Link").Rows(0), "RXSSO") = False Then
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE") = STRParameterToEpochDate(xmlfile.Tables("Link").Rows(0), "RXEpochDate").ToString("dd/MM/yyyy")
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH TIME") = STRParameterToEpochTime(xmlfile.Tables("Link").Rows(0), "RXEpochTime").ToString("HH:mm:ss")
                        Else
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE") = "SSO"
                            InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH TIME") = ""
                        End If

                    End If
                Else

                    ' Each ITIRLink row is handled like the single Link row above, so N rows can
                    ' add up to 2N epoch rows.
                    For j As Integer = 0 To xmlfile.Tables("ITIRLink").Rows.Count - 1
                        If STRParameterToString(xmlfile.Tables("ITIRLink").Rows(j), "TXPlayerType") = "SAT" OrElse STRParameterToString(xmlfile.Tables("ITIRLink").Rows(j), "TXPlayerType") = "EXT" Then
                            IDparameter = STRParameterToString(xmlfile.Tables("ITIRLink").Rows(j), "TXPlayerID")
                            InterfererEpochTable.Rows.Add()
                            If STRParameterToBOOLEAN(xmlfile.Tables("ITIRLink").Rows(j), "TXSSO") = False Then
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE") = STRParameterToEpochDate(xmlfile.Tables("ITIRLink").Rows(j), "TXEpochDate").ToString("dd/MM/yyyy")
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH TIME") = STRParameterToEpochTime(xmlfile.Tables("ITIRLink").Rows(j), "TXEpochTime").ToString("HH:mm:ss")
                            Else
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE") = "SSO"
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH TIME") = ""
                            End If

                        End If

                        If STRParameterToString(xmlfile.Tables("ITIRLink").Rows(j), "RXPlayerType") = "SAT" OrElse STRParameterToString(xmlfile.Tables("ITIRLink").Rows(j), "RXPlayerType") = "EXT" Then
                            IDparameter = STRParameterToString(xmlfile.Tables("ITIRLink").Rows(j), "RXPlayerID")
                            InterfererEpochTable.Rows.Add()
                            If STRParameterToBOOLEAN(xmlfile.Tables("ITIRLink").Rows(j), "RXSSO") = False Then
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE") = STRParameterToEpochDate(xmlfile.Tables("ITIRLink").Rows(j), "RXEpochDate").ToString("dd/MM/yyyy")
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH TIME") = STRParameterToEpochTime(xmlfile.Tables("ITIRLink").Rows(j), "RXEpochTime").ToString("HH:mm:ss")
                            Else
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("FILENAME") = InterfererFilesTable.Rows(i).Item("Name").ToString
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE") = "SSO"
                                InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH TIME") = ""
                            End If

                        End If
                    Next

                End If
            Next
        Else

            ' Rows whose "Player 1 Type" is neither SAT nor SSO are skipped. Only the player 1
            ' columns are read.
            For i As Integer = 0 To SFCGLink.Rows.Count - 1
                If STRParameterToString(SFCGLink.Rows(i), "Player 1 Type") = "SAT" Then
                    InterfererEpochTable.Rows.Add()
                    InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("SFCG LINK") = STRParameterToString(SFCGLink.Rows(i), "SFCGLink")
                    InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = STRParameterToString(SFCGLink.Rows(i), "Player 1 ID")
                    ' The epoch is not read from SFCGLink; this text only tells the user it
                    ' follows the simulation epoch.
                    InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE-TIME") = " IT WILL BE SET EQUAL TO SIMULATION EPOCH"
                ElseIf STRParameterToString(SFCGLink.Rows(i), "Player 1 Type") = "SSO" Then
                    InterfererEpochTable.Rows.Add()
                    InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("SFCG LINK") = STRParameterToString(SFCGLink.Rows(i), "SFCGLink")
                    InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("PLAYER ID") = STRParameterToString(SFCGLink.Rows(i), "Player 1 ID")
                    InterfererEpochTable.Rows(InterfererEpochTable.Rows.Count - 1).Item("EPOCH DATE-TIME") = " IT WILL BE SET EQUAL TO SIMULATION EPOCH"
                End If
            Next
        End If


    End Sub
    ''' <summary>
    ''' Mirrors setInterfererEpochList for victims. Each file contributes only row 0 of "Link", or
    ''' of "VTVRLink" when "Link" is absent, so at most two rows per file.
    ''' </summary>
    Public Sub setVictimEpochList()

        Dim xmlfile As New DataSet()
        Dim listparameter As New List(Of String())
        Dim IDparameter As String = ""

        ' As on the interferer side, row 0's "Type" decides the branch for every victim file.
        If STRParameterToString(VictimFilestable.Rows(0), "Type") <> "SFCG" Then
            For i As Integer = 0 To VictimFilestable.Rows.Count - 1

                xmlfile = New DataSet()
                ReadXML(xmlfile, VictimFilestable.Rows(i).Item("Filepath").ToString)
                Dim dataRow As DataRow
                ' When neither Link nor VTVRLink exists, Tables returns Nothing and reading Rows
                ' throws; nothing here catches it.
                If xmlfile.Tables.Contains("Link") = True Then
                    dataRow = xmlfile.Tables("Link").Rows(0)
                Else
                    dataRow = xmlfile.Tables("VTVRLink").Rows(0)
                End If

                If STRParameterToString(dataRow, "TXPlayerType") = "SAT" OrElse STRParameterToString(dataRow, "TXPlayerType") = "EXT" Then
                    VictimEpochTable.Rows.Add()
                    IDparameter = STRParameterToString(dataRow, "TXPlayerID")
                    ' For SSO players the grid gets " SSO " and a single space, not a date and
                    ' time.
                    If STRParameterToBOOLEAN(dataRow, "TXSSO") = False Then
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("FILENAME") = VictimFilestable.Rows(i).Item("Name").ToString
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH DATE") = STRParameterToEpochDate(dataRow, "TXEpochDate").ToString("dd/MM/yyyy")
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH TIME") = STRParameterToEpochTime(dataRow, "TXEpochTime").ToString("HH:mm:ss")
                    Else
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("FILENAME") = VictimFilestable.Rows(i).Item("Name").ToString
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH DATE") = " SSO "
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH TIME") = " "
                    End If

                End If

                If STRParameterToString(dataRow, "RXPlayerType") = "SAT" OrElse STRParameterToString(dataRow, "RXPlayerType") = "EXT" Then
                    VictimEpochTable.Rows.Add()
                    IDparameter = STRParameterToString(dataRow, "RXPlayerID")
                    If STRParameterToBOOLEAN(dataRow, "RXSSO") = False Then
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("FILENAME") = VictimFilestable.Rows(i).Item("Name").ToString
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH DATE") = STRParameterToEpochDate(dataRow, "RXEpochDate").ToString("dd/MM/yyyy")
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH TIME") = STRParameterToEpochTime(dataRow, "RXEpochTime").ToString("HH:mm:ss")
                    Else
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("FILENAME") = VictimFilestable.Rows(i).Item("Name").ToString
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("PLAYER ID") = IDparameter
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH DATE") = " SSO "
                        VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH TIME") = " "
                    End If

                End If

            Next
        Else
            ' Uses the same SFCGLink rows as the interferer SFCG branch, producing one row per SAT
            ' or SSO entry.
            For i As Integer = 0 To SFCGLink.Rows.Count - 1
                If STRParameterToString(SFCGLink.Rows(i), "Player 1 Type") = "SAT" Then
                    VictimEpochTable.Rows.Add()
                    VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("SFCG LINK") = STRParameterToString(SFCGLink.Rows(i), "SFCGLink")
                    VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("PLAYER ID") = STRParameterToString(SFCGLink.Rows(i), "Player 1 ID")
                    VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH DATE-TIME") = "IT WILL BE SET EQUAL TO SIMULATION EPOCH"
                ElseIf STRParameterToString(SFCGLink.Rows(i), "Player 1 Type") = "SSO" Then
                    VictimEpochTable.Rows.Add()
                    VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("SFCG LINK") = STRParameterToString(SFCGLink.Rows(i), "SFCGLink")
                    VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("PLAYER ID") = STRParameterToString(SFCGLink.Rows(i), "Player 1 ID")
                    VictimEpochTable.Rows(VictimEpochTable.Rows.Count - 1).Item("EPOCH DATE-TIME") = " IT WILL BE SET EQUAL TO SIMULATION EPOCH"
                End If
            Next
        End If


    End Sub
    ''' <summary>
    ''' Parses text with CDate under the current culture and returns midnight when parsing fails.
    ''' For example, "12:30:00" gives 12:30, and "abc" gives midnight.
    ''' </summary>
    Public Function getEpochTimeFromText(text As String) As DateTime
        ' A time-only string gives a DateTime at midnight with the minimum date part, which is
        ' what callers get for unparsable text.
        Dim epochDateTime As DateTime = CDate("00:00:00")
        Try
            epochDateTime = CDate(text)
        Catch
        End Try
        Return epochDateTime
    End Function
    ''' <summary>
    ''' Reloads from the first file and overwrites anything typed into the four editors.
    ''' </summary>
    Private Sub LoadDateAndTime_Click_1(sender As Object, e As EventArgs) Handles LoadDateAndTime.Click
        LoadDateAndTime_FromFirstFile()
    End Sub
    ''' <summary>
    ''' Moving focus to the button makes the editor that had focus leave it, running its validation
    ''' before the OK result closes the dialog.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        OKButton.Select()
    End Sub

    Private Sub GridControl3_Click(sender As Object, e As EventArgs) Handles GridControl3.Click

    End Sub
    ''' <summary>
    ''' Enables or disables the time-frame editors as the check button toggles. With SFCG data on
    ''' either side it forces the button back on, so the override cannot be turned off.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged(sender As Object, e As EventArgs) Handles ButtonTimeFrame.CheckedChanged
        ' "And" evaluates both sides, so both file tables need a row 0 even when the victim side
        ' is already "SFCG".
        If STRParameterToString(VictimFilestable.Rows(0), "Type") <> "SFCG" And STRParameterToString(InterfererFilesTable.Rows(0), "Type") <> "SFCG" Then
            If ButtonTimeFrame.Checked = True Then ' SetExternalConfiguration Button Checked
                LCGTimeFrame.AppearanceGroup.BorderColor = Color.DarkSlateGray
                ButtonTimeFrame.Appearance.BorderColor = Color.DarkSlateGray
                LCIDuration.Enabled = True
                LCIStep.Enabled = True
                LCIEpochDate.Enabled = True
                LCIEpochTime.Enabled = True
                LoadDateAndTime.Enabled = True
            Else ' SetExternalConfiguration Button Not Checked
                LCGTimeFrame.AppearanceGroup.BorderColor = Color.Gainsboro
                ButtonTimeFrame.Appearance.BorderColor = Color.Gainsboro
                LCIDuration.Enabled = False
                LCIStep.Enabled = False
                LCIEpochDate.Enabled = False
                LCIEpochTime.Enabled = False
                LoadDateAndTime.Enabled = False
            End If
        Else
            ' Setting Checked here re-raises CheckedChanged once. The re-entry lands in this
            ' branch again, finds Checked already True, and stops.
            ButtonTimeFrame.Checked = True
        End If
    End Sub



End Class
