' Builds two criteria grids for interference analysis, one per interferer file and one per SFCG
' link, and lets the user set a home Io level, a reference bandwidth and one or two named Io
' criteria. The constructor defines the columns, sets default editor values while recomputation is
' switched off, then fills the interferer table from each file's XML before the victim table,
' because the victim table seeds the editors from the first interferer row. After that, every
' editor change calls UpdateCriteria, which rewrites every victim row from the current editor
' values. A bandwidth change first rescales both Io levels. Callers read the finished victim table
' through getInterferenceTable.
Imports DevExpress.XtraEditors
Public Class InterferenceCriteriaForm

    Public VictimFilestable As DataTable
    Public InterfererFilesTable As DataTable
    Dim InterferersCriteriaTable As New DataTable
    Dim VictimCriteriaTable As New DataTable
    ''' <summary>
    ''' One row per victim row, in the same order. UpdateCriteria reads RXTemperature from it by row
    ''' index and writes CustomTemperature back into it.
    ''' </summary>
    Dim SFCGLinkTable As DataTable

    ''' <summary>
    ''' While True, UpdateCriteria returns at once, so editors can be set one by one without
    ''' recomputing against a half-updated state.
    ''' </summary>
    Dim isCriterionUpdating As Boolean
    ''' <summary>
    ''' Bandwidth value of the currently selected RefBW entry, kept so UpdateBandwidth can shift Io
    ''' levels from the old bandwidth to the new one.
    ''' </summary>
    Dim referenceBW As Double

    Sub New(ByVal _VictimFilesTable As DataTable, ByVal _InterfererFilesTable As DataTable, ByVal _SFCGLinkTable As DataTable, ByVal isVictimSFCG As Boolean)
        SFCGLinkTable = _SFCGLinkTable

        ' This call is required by the designer.
        InitializeComponent()

        InterferersCriteriaTable.Columns.Add("FILENAME", GetType(String))
        InterferersCriteriaTable.Columns.Add("IFIC", GetType(String))
        InterferersCriteriaTable.Columns.Add("BW", GetType(String))
        InterferersCriteriaTable.Columns.Add("Io", GetType(String))
        InterferersCriteriaTable.Columns.Add("No/Io", GetType(String))
        InterferersCriteriaTable.Columns.Add("C/I", GetType(String))
        InterferersCriteriaTable.Columns.Add("Es/(No+Io)", GetType(String))
        InterferersCriteriaTable.Columns.Add("Ca/(N+I)", GetType(String))
        InterferersCriteriaTable.Columns.Add("Criterion 1", GetType(String))
        InterferersCriteriaTable.Columns.Add("Criterion 2", GetType(String))
        InterferersCriteriaTable.Columns.Add("ProtectionCriterion", GetType(String))
        InterferersCriteriaTable.Columns.Add("PlayerType", GetType(String))
        InterferersCriteriaTable.Columns.Add("Io/No", GetType(String))
        InterferersCriteriaTable.Columns.Add("Link Deg.", GetType(String))

        VictimCriteriaTable.Columns.Add("SFCG LINK", GetType(String))
        VictimCriteriaTable.Columns.Add("Io", GetType(String))
        VictimCriteriaTable.Columns.Add("BW", GetType(String))
        VictimCriteriaTable.Columns.Add("Temperature", GetType(String))
        VictimCriteriaTable.Columns.Add("No/Io", GetType(String))
        VictimCriteriaTable.Columns.Add("Criterion 1", GetType(String))
        VictimCriteriaTable.Columns.Add("Criterion 2", GetType(String))
        VictimCriteriaTable.Columns.Add("Protection", GetType(String))
        VictimCriteriaTable.Columns.Add("Io/No", GetType(String))

        GridControl1.DataSource = InterferersCriteriaTable
        GridView1.PopulateColumns()
        GridControl2.DataSource = VictimCriteriaTable
        GridView2.PopulateColumns()

        ' Columns are hidden by index, so these lines depend on the order of the Columns.Add calls
        ' above: 7 and 8 are Protection and Io/No, and 10 to 13 on the interferer grid are
        ' ProtectionCriterion, PlayerType, Io/No and Link Deg.
        GridView2.Columns(7).Visible = False
        GridView2.Columns(8).Visible = False

        GridView1.Columns(10).Visible = False
        GridView1.Columns(11).Visible = False
        GridView1.Columns(12).Visible = False
        GridView1.Columns(13).Visible = False

        SetFormat(IoProbability, "##0.0#####")
        SetFormat(IoProbability1, "##0.0#####")
        SetFormat(HomeIo1, "#####0.00")
        SetFormat(HomeIo, "####0.00")

        ' Guard on while defaults are written, because each Text assignment below can raise
        ' EditValueChanged before any victim rows exist.
        isCriterionUpdating = True
        InitIoRefBW_combo(RefBW)
        referenceBW = getIoRefBW_value(RefBW.SelectedIndex)

        HomeIo.Text = CStr(-180)
        IoProbability.Text = "0.1"
        IoProbability1.Text = "0.2"
        HomeIo1.Text = "-180"

        IoCritName.Text = "Criterion #1"
        IoCritName1.Text = "Criterion #2"
        isCriterionUpdating = False

        VictimFilestable = _VictimFilesTable
        InterfererFilesTable = _InterfererFilesTable

        ' The interferer table must be filled first, since setVictimCriteriaTable copies
        ' bandwidth, Io and both criteria from its first row into the editors.
        setInterfererCriteriaTable()
        setVictimCriteriaTable()

        OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        AdditionalCriterion.Checked = False
        HomeIo1.Enabled = False
        IoProbability1.Enabled = False
        IoCritName1.Enabled = False
        AdditionalCriterion.Appearance.BackColor = Color.White
        AdditionalCriterion.Appearance.ForeColor = Color.LightGray
        AdditionalCriterion.Appearance.BorderColor = Color.LightGray
        AdditionalCriterion.AppearanceHovered.BackColor = Color.White
        AdditionalCriterion.AppearanceHovered.ForeColor = Color.SlateGray
        AdditionalCriterion.AppearanceHovered.BorderColor = Color.SlateGray

        GridView1.BestFitColumns()
        GridView2.BestFitColumns()

    End Sub
    ''' <summary>
    ''' Returns the live victim table, not a copy, so edits made after the call still show up in the
    ''' caller's reference.
    ''' </summary>
    Public Function getInterferenceTable() As DataTable
        Return VictimCriteriaTable
    End Function

    ''' <summary>
    ''' Moves the Io levels onto the newly selected bandwidth as Io - oldBW + newBW. For example,
    ''' -180 at a bandwidth value of 30 becomes -150 at 60. referenceBW must be updated before the
    ''' guard is cleared, because UpdateCriteria uses it for the noise computation.
    ''' </summary>
    Private Sub UpdateBandwidth()
        Dim Io As Double
        Dim BW As Double

        isCriterionUpdating = True

        Io = TextBoxToDouble(HomeIo.Text)
        BW = getIoRefBW_value(RefBW.SelectedIndex)

        Io = Io - referenceBW + BW
        HomeIo1.Text = CDbl(TextBoxToDouble(HomeIo1.Text) - referenceBW + BW).ToString("#####0.00")
        referenceBW = BW

        HomeIo.Text = CDbl(Io).ToString("####0.00")

        isCriterionUpdating = False

        UpdateCriteria()
    End Sub
    ''' <summary>
    ''' Recomputes every victim row from the current editors. Victim row i is paired with
    ''' SFCGLinkTable row i, so both tables must keep the same row count and order.
    ''' </summary>
    Private Sub UpdateCriteria()

        If isCriterionUpdating Then Return

        Dim Io_dBi As Double
        Dim Temperature_K As Double
        Dim No_dBi As Double

        For i As Integer = 0 To VictimCriteriaTable.Rows.Count - 1
            Io_dBi = TextBoxToDouble(HomeIo.Text)
            Temperature_K = DBLParameterToDBL(SFCGLinkTable.Rows(i), "RXTemperature")

            ' With a receiver temperature, No/Io = 10*log10(T) - 228.6 - Io + BW. For T = 290, Io
            ' = -180 and BW = 30, that gives 24.62 - 228.6 + 180 + 30 = 6.02.
            If Temperature_K <> 0 Then
                No_dBi = 10 * Math.Log10(Temperature_K) - 228.6 - Io_dBi + referenceBW
            Else
                ' A zero temperature fixes No/Io at 6 and solves the same equation for T. With Io
                ' = -180 and BW = 30, T = 10^((6 + 228.6 - 180 - 30)/10), about 288.4 K. That
                ' value is written to both tables, and the Temperature column is updated only on
                ' this path.
                No_dBi = 6
                Temperature_K = 10 ^ ((No_dBi + 228.6 + Io_dBi - referenceBW) / 10)

                VictimCriteriaTable.Rows(i).Item("Temperature") = Temperature_K.ToString("####0.00", culture_enUS)
                SFCGLinkTable.Rows(i).Item("CustomTemperature") = Temperature_K.ToString("####0.00", culture_enUS)
            End If

            VictimCriteriaTable.Rows(i).Item("Io") = Io_dBi.ToString("#####0.00", culture_enUS)
            VictimCriteriaTable.Rows(i).Item("BW") = getIoRefBW_xml(RefBW.SelectedIndex)
            VictimCriteriaTable.Rows(i).Item("No/Io") = No_dBi.ToString("#####0.00", culture_enUS)
            VictimCriteriaTable.Rows(i).Item("Criterion 1") = getCrit1()
            VictimCriteriaTable.Rows(i).Item("Criterion 2") = getCrit2()
            VictimCriteriaTable.Rows(i).Item("Protection") = "Io over No"
            ' Io/No is simply the negated No/Io, both in dB.
            VictimCriteriaTable.Rows(i).Item("Io/No") = (-No_dBi).ToString("####0.00", culture_enUS)

        Next

    End Sub
    ''' <summary>
    ''' Relabels both criterion editors for the new bandwidth, then rescales and recomputes.
    ''' </summary>
    Private Sub RefBW_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RefBW.SelectedIndexChanged
        LCII0.Text = getIoRefBW_label(RefBW.SelectedIndex)
        LCII1.Text = getIoRefBW_label(RefBW.SelectedIndex)
        UpdateBandwidth()
    End Sub
    ''' <summary>
    ''' Adds one victim row per SFCG link. Io and No/Io start empty until UpdateCriteria fills them.
    ''' </summary>
    Public Sub setVictimCriteriaTable()

        For i As Integer = 0 To SFCGLinkTable.Rows.Count - 1
            VictimCriteriaTable.Rows.Add()
            VictimCriteriaTable.Rows(VictimCriteriaTable.Rows.Count - 1).Item("SFCG LINK") = (STRParameterToString(SFCGLinkTable.Rows(i), "SFCGLink"))
            VictimCriteriaTable.Rows(VictimCriteriaTable.Rows.Count - 1).Item("Io") = ""
            VictimCriteriaTable.Rows(VictimCriteriaTable.Rows.Count - 1).Item("Temperature") = (STRParameterToString(SFCGLinkTable.Rows(i), "RXTemperature"))
            VictimCriteriaTable.Rows(VictimCriteriaTable.Rows.Count - 1).Item("No/Io") = ""
            VictimCriteriaTable.Rows(VictimCriteriaTable.Rows.Count - 1).Item("Criterion 1") = getCrit1()
            VictimCriteriaTable.Rows(VictimCriteriaTable.Rows.Count - 1).Item("Criterion 2") = getCrit2()
        Next

        ' With no interferer rows, the editors keep the constructor defaults.
        If InterferersCriteriaTable.Rows.Count > 0 Then
            setIoRefBW(STRParameterToString(InterferersCriteriaTable.Rows(0), "BW"), referenceBW, RefBW)
            HomeIo.Text = STRParameterToString(InterferersCriteriaTable.Rows(0), "Io")
            setCrit1(STRParameterToString(InterferersCriteriaTable.Rows(0), "Criterion 1"))
            setCrit2(STRParameterToString(InterferersCriteriaTable.Rows(0), "Criterion 2"))
        End If

    End Sub

    ''' <summary>
    ''' Expects the "name ; Io ; probability" form produced by getCrit1. Field 1 is ignored here,
    ''' because HomeIo is set separately from the Io column. A string with too few fields throws
    ''' after the name may already be set, and the exception is discarded.
    ''' </summary>
    Public Sub setCrit1(ByVal str As String)
        Try
            If str <> "" Then
                Dim lst As List(Of String) = getStringList(str, ";"c)

                IoCritName.Text = lst.Item(0).Trim
                IoProbability.Text = CStr(getDBLfromTEXT(lst.Item(2)))
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Unlike setCrit1, this also applies field 1 to HomeIo1. An empty string or a parse failure
    ''' unchecks AdditionalCriterion, and its CheckedChanged handler then disables the second
    ''' criterion's editors.
    ''' </summary>
    Public Sub setCrit2(ByVal str As String)
        Try
            If str <> "" Then
                Dim lst As List(Of String) = getStringList(str, ";"c)

                IoCritName1.Text = lst.Item(0).Trim
                HomeIo1.Text = CStr(getDBLfromTEXT(lst.Item(1)))
                IoProbability1.Text = CStr(getDBLfromTEXT(lst.Item(2)))
                AdditionalCriterion.Checked = True
            Else
                AdditionalCriterion.Checked = False
            End If

        Catch ex As Exception
            AdditionalCriterion.Checked = False
        End Try

    End Sub
    ''' <summary>
    ''' Joins name, Io and probability with " ; ". Name "Criterion #1", Io -180 and probability 0.1
    ''' give "Criterion #1 ; -180.00 ; 0.1". Any conversion failure yields an empty string.
    ''' </summary>
    Public Function getCrit1() As String
        getCrit1 = ""

        Try
            getCrit1 = IoCritName.Text & " ; " & getDBLfromTEXT(HomeIo.Text).ToString("####.00", culture_enUS) & " ; " & getDBLfromTEXT(IoProbability.Text).ToString("0.0#####", culture_enUS)

        Catch ex As Exception

            Return ""
        End Try


    End Function
    ''' <summary>
    ''' Same layout as getCrit1 but built from the second set of editors, and empty whenever
    ''' AdditionalCriterion is unchecked.
    ''' </summary>
    Public Function getCrit2() As String
        getCrit2 = ""

        Try
            If AdditionalCriterion.Checked Then
                getCrit2 = IoCritName1.Text & " ; " & getDBLfromTEXT(HomeIo1.Text).ToString("####.00", culture_enUS) & " ; " & getDBLfromTEXT(IoProbability1.Text).ToString("0.0#####", culture_enUS)
            Else
                getCrit2 = ""
            End If

        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Adds exactly one row per interferer file, so row i here matches file row i. A file whose XML
    ''' lacks GeneralInfo leaves its row mostly blank, including FILENAME.
    ''' </summary>
    Public Sub setInterfererCriteriaTable()

        Dim ds As New DataSet

        For i As Integer = 0 To InterfererFilesTable.Rows.Count - 1
            InterferersCriteriaTable.Rows.Add()
            ' A new DataSet per file keeps tables from an earlier file from satisfying the
            ' Contains checks for this one.
            ds = New DataSet

            ReadXML(ds, InterfererFilesTable.Rows(i).Item("Filepath").ToString)

            ' A VTVRLink table takes precedence over Link when both exist. Only the first row of
            ' the chosen table is read.
            If ds.Tables.Contains("VTVRLink") Then
                InterferersCriteriaTable.Rows(i).Item("IFIC") = (STRParameterToBOOLEAN(ds.Tables("VTVRLink").Rows(0), "RXIFIC")).ToString(culture_enUS).ToString
                InterferersCriteriaTable.Rows(i).Item("PlayerType") = (STRParameterToString(ds.Tables("VTVRLink").Rows(0), "RXPlayerType"))
            ElseIf ds.Tables.Contains("Link") Then
                InterferersCriteriaTable.Rows(i).Item("IFIC") = (STRParameterToBOOLEAN(ds.Tables("Link").Rows(0), "RXIFIC")).ToString(culture_enUS).ToString
                InterferersCriteriaTable.Rows(i).Item("PlayerType") = (STRParameterToString(ds.Tables("Link").Rows(0), "RXPlayerType"))
            End If

            If ds.Tables.Contains("GeneralInfo") Then
                InterferersCriteriaTable.Rows(i).Item("FILENAME") = (InterfererFilesTable.Rows(i).Item("Name").ToString)
                InterferersCriteriaTable.Rows(i).Item("BW") = (STRParameterToString(ds.Tables("GeneralInfo").Rows(0), "IoReferenceBW"))
                ' A missing IoReferenceBW falls back to "1kHz".
                If STRParameterToString(InterferersCriteriaTable.Rows(i), "BW") = "" Then InterferersCriteriaTable.Rows(i).Item("BW") = ("1kHz")
                InterferersCriteriaTable.Rows(i).Item("Io") = (DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "Io")).ToString(culture_enUS)

                InterferersCriteriaTable.Rows(i).Item("No/Io") = (DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "NoverI")).ToString(culture_enUS)
                ' For IFIC receivers the C/I-type ratios are shown as N/A. Only the value matching
                ' the stored protection criterion is filled in, and the other stays "-".
                If STRParameterToBOOLEAN(InterferersCriteriaTable.Rows(i), "IFIC") Then
                    InterferersCriteriaTable.Rows(i).Item("C/I") = " N/A "
                    InterferersCriteriaTable.Rows(i).Item("Es/(No+Io)") = " N/A "
                    InterferersCriteriaTable.Rows(i).Item("Ca/(N+I)") = " N/A "

                    InterferersCriteriaTable.Rows(i).Item("Io/No") = "-"
                    InterferersCriteriaTable.Rows(i).Item("Link Deg.") = "-"

                    InterferersCriteriaTable.Rows(i).Item("ProtectionCriterion") = (STRParameterToString(ds.Tables("GeneralInfo").Rows(0), "ProtectionCriterion"))
                    If STRParameterToString(ds.Tables("GeneralInfo").Rows(0), "ProtectionCriterion") = "Io over No" Then InterferersCriteriaTable.Rows(i).Item("Io/No") = (DBLParameterToString(ds.Tables("GeneralInfo").Rows(0), "IFICIoNo"))
                    If STRParameterToString(ds.Tables("GeneralInfo").Rows(0), "ProtectionCriterion") = "Link degradation" Then InterferersCriteriaTable.Rows(i).Item("Link Deg.") = (DBLParameterToString(ds.Tables("GeneralInfo").Rows(0), "IFICLinkDeg"))
                Else
                    InterferersCriteriaTable.Rows(i).Item("C/I") = (DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "CoverI")).ToString(culture_enUS)
                    InterferersCriteriaTable.Rows(i).Item("Es/(No+Io)") = (DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "EsoverNoIo")).ToString(culture_enUS)
                    InterferersCriteriaTable.Rows(i).Item("Ca/(N+I)") = (DBLParameterToDBL(ds.Tables("GeneralInfo").Rows(0), "CoverNI")).ToString(culture_enUS)

                End If

                InterferersCriteriaTable.Rows(i).Item("Criterion 1") = (STRParameterToString(ds.Tables("GeneralInfo").Rows(0), "IoCriterion1"))
                InterferersCriteriaTable.Rows(i).Item("Criterion 2") = (STRParameterToString(ds.Tables("GeneralInfo").Rows(0), "IoCriterion2"))

            End If

        Next

    End Sub

    ''' <summary>
    ''' Moving focus onto the button makes the focused editor give up its pending edit before
    ''' DialogResult.OK closes the dialog.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        OKButton.Select()
    End Sub

    ''' <summary>
    ''' Enables or disables the second criterion's editors, restyles the toggle, then recomputes so
    ''' the Criterion 2 column fills or empties.
    ''' </summary>
    Private Sub AdditionalCriterion_CheckedChanged(sender As Object, e As EventArgs) Handles AdditionalCriterion.CheckedChanged
        If AdditionalCriterion.Checked Then
            HomeIo1.Enabled = True
            IoProbability1.Enabled = True
            IoCritName1.Enabled = True
            AdditionalCriterion.Appearance.BackColor = Color.White
            AdditionalCriterion.Appearance.ForeColor = Color.DarkGreen
            AdditionalCriterion.Appearance.BorderColor = Color.DarkGreen
            AdditionalCriterion.AppearanceHovered.BackColor = Color.DarkGreen
            AdditionalCriterion.AppearanceHovered.ForeColor = Color.White
            AdditionalCriterion.AppearanceHovered.BorderColor = Color.DarkGreen
        Else
            HomeIo1.Enabled = False
            IoProbability1.Enabled = False
            IoCritName1.Enabled = False
            AdditionalCriterion.Appearance.BackColor = Color.White
            AdditionalCriterion.Appearance.ForeColor = Color.LightGray
            AdditionalCriterion.Appearance.BorderColor = Color.LightGray
            AdditionalCriterion.AppearanceHovered.BackColor = Color.White
            AdditionalCriterion.AppearanceHovered.ForeColor = Color.SlateGray
            AdditionalCriterion.AppearanceHovered.BorderColor = Color.SlateGray
        End If
        UpdateCriteria()
    End Sub

    ''' <summary>
    ''' One handler serves all six criterion editors. Each keystroke recomputes every victim row
    ''' unless isCriterionUpdating is set.
    ''' </summary>
    Private Sub HomeIo_EditValueChanged(sender As Object, e As EventArgs) Handles HomeIo.EditValueChanged, IoCritName.EditValueChanged, IoProbability.EditValueChanged, IoProbability1.EditValueChanged, IoCritName1.EditValueChanged, HomeIo1.EditValueChanged
        UpdateCriteria()
    End Sub

End Class
