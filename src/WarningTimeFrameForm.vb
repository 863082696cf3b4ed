' Shows a dialog where the simulation time frame (duration, step, epoch date and time) is set,
' together with a text summary of what the victim and interferer link setup files contain. Each
' constructor formats the four edit fields and gives them defaults. It then stores the two file
' tables and builds string-array rows through the Get... functions. It appends those rows to
' MemoEdit2 as padded columns and finally calls LoadDateAndTime_FromFirstFile to overwrite the
' defaults from one input file. Every Get... function and the loader reopen the XML files named in
' the tables' Filepath column, so the two public tables must be assigned before any of them runs.
' Apart from those tables, the methods share no state.
Imports System.ComponentModel

Public Class WarningTimeFrameForm

    ''' <summary>
    ''' Tables listing the input files: each row is read for its "Filepath" and "Name" items, and
    ''' only the first row's "Type" is checked. A "Type" of "SFCG" changes which files are read.
    ''' </summary>
    Public VictimFilestable, InterfererFilesTable As DataTable

    ''' <summary>
    ''' General constructor: all three sections (victim time frames, victim epochs, interferer
    ''' epochs) are always listed.
    ''' </summary>
    Sub New(_VictimFilesTable As DataTable, _InterfererFilesTable As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        SetFormat(SimDuration, "######0.0000 days")
        SetFormat(TimeStep, "######0.0000 s")
        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")

        ' Defaults of 1 day, 60 s, today and midnight; they stay only when
        ' LoadDateAndTime_FromFirstFile fails before it reaches these fields, because it swallows
        ' its exceptions.
        SimDuration.Text = 1
        TimeStep.Text = 60
        EpochDate.DateTime = Date.Today
        EpochTime.Text = "00:00:00"

        ' Must come before the Get... calls below, which read these fields rather than the
        ' parameters.
        VictimFilestable = _VictimFilesTable
        InterfererFilesTable = _InterfererFilesTable

        ' These empty lists are replaced outright by the lists the Get... functions return.
        Dim TimeFrameList = New List(Of String())()
        Dim VictimEpochList = New List(Of String())()
        Dim InterfererEpochList = New List(Of String())()

        TimeFrameList = GetVictimSimulationTimeFrameList()
        VictimEpochList = GetVictimEpochList()
        InterfererEpochList = GetInterfererEpochList()

        ' Rows are laid out as name left-aligned to 50 characters, then duration, step and epoch
        ' right-aligned to 14, 10 and 19. Padding never truncates, so a longer name shifts the
        ' rest of its line. The epoch text "dd/MM/yyyy HH:mm:ss" is exactly 19 characters and
        ' fills its column.
        MemoEdit2.Text &= "SIMULATION TIME FRAME FROM VICTIM LINK SETUP FILES" & vbCrLf
        For i As Integer = 0 To TimeFrameList.Count - 1
            MemoEdit2.Text &=
                        TimeFrameList(i)(0).PadRight(50) & "  " &
                        TimeFrameList(i)(1).PadLeft(14) & "  " &
                        TimeFrameList(i)(2).PadLeft(10) & "  " &
                        TimeFrameList(i)(3).PadLeft(19) & vbCrLf
        Next

        ' Epoch rows have three fields: file name, player ID right-aligned to 26, and either the
        ' formatted epoch or " SSO SATELLITE " right-aligned to 19.
        MemoEdit2.Text &= vbCrLf & "VICTIM EPOCH" & vbCrLf
        For i As Integer = 0 To VictimEpochList.Count - 1
            MemoEdit2.Text &=
                        VictimEpochList(i)(0).PadRight(50) & "  " &
                        VictimEpochList(i)(1).PadLeft(26) & "  " &
                        VictimEpochList(i)(2).PadLeft(19) & vbCrLf
        Next

        MemoEdit2.Text &= vbCrLf & "INTERFERER EPOCH" & vbCrLf
        For i As Integer = 0 To InterfererEpochList.Count - 1
            MemoEdit2.Text &=
                        InterfererEpochList(i)(0).PadRight(50) & "  " &
                        InterfererEpochList(i)(1).PadLeft(26) & "  " &
                        InterfererEpochList(i)(2).PadLeft(19) & vbCrLf
        Next

        ' Runs after the summary is built, so the edit fields end up holding the values of the
        ' chosen first file instead of the defaults above.
        LoadDateAndTime_FromFirstFile()

        ' With DialogResult set, clicking either button closes the modal dialog and returns that
        ' result to the caller of ShowDialog.
        OKButton.DialogResult = DialogResult.OK
        CancelButton.DialogResult = DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' Variant for when one side uses SFCG links. With isVictimSFCG True, the time frame is listed
    ''' from the interferer files and the victim epoch section becomes a fixed note. With False, the
    ''' time frame comes from the victim files and the interferer epoch section becomes the note.
    ''' </summary>
    Sub New(_VictimFilesTable As DataTable, _InterfererFilesTable As DataTable, isVictimSFCG As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        SetFormat(SimDuration, "######0.0000 days")
        SetFormat(TimeStep, "######0.0000 s")
        SetFormatTime(EpochTime, "HH:mm:ss")
        SetFormatDate(EpochDate, "dd/MM/yyyy")

        SimDuration.Text = 1
        TimeStep.Text = 60
        EpochDate.DateTime = Date.Today
        EpochTime.Text = "00:00:00"

        VictimFilestable = _VictimFilesTable
        InterfererFilesTable = _InterfererFilesTable

        Dim TimeFrameList As List(Of String())
        Dim VictimEpochList As List(Of String())
        Dim InterfererEpochList As List(Of String())

        ' Both epoch lists are built even though only one is shown. Each Get... epoch function
        ' returns an empty list when its table's first row has Type "SFCG".
        VictimEpochList = GetVictimEpochList()
        InterfererEpochList = GetInterfererEpochList()

        If Not isVictimSFCG Then
            TimeFrameList = GetVictimSimulationTimeFrameList()
            MemoEdit2.Text &= "SIMULATION TIME FRAME FROM VICTIM LINK SETUP FILES" & vbCrLf
            For i As Integer = 0 To TimeFrameList.Count - 1
                MemoEdit2.Text &=
                        TimeFrameList(i)(0).PadRight(50) & "  " &
                        TimeFrameList(i)(1).PadLeft(14) & "  " &
                        TimeFrameList(i)(2).PadLeft(10) & "  " &
                        TimeFrameList(i)(3).PadLeft(19) & vbCrLf
            Next
        Else
            ' The interferer version accepts files without a GeneralInfo table and lists them as
            ' N/A, instead of failing like the victim version.
            TimeFrameList = GetInterfererSimulationTimeFrameList()
            MemoEdit2.Text &= "SIMULATION TIME FRAME FROM INTERFERER LINK SETUP FILES" & vbCrLf
            For i As Integer = 0 To TimeFrameList.Count - 1
                MemoEdit2.Text &=
                       TimeFrameList(i)(0).PadRight(50) & "  " &
                       TimeFrameList(i)(1).PadLeft(14) & "  " &
                       TimeFrameList(i)(2).PadLeft(10) & "  " &
                       TimeFrameList(i)(3).PadLeft(19) & vbCrLf
            Next
        End If


        If Not isVictimSFCG Then
            MemoEdit2.Text &= vbCrLf & "VICTIM EPOCH" & vbCrLf
            For i As Integer = 0 To VictimEpochList.Count - 1
                MemoEdit2.Text &=
                        VictimEpochList(i)(0).PadRight(50) & "  " &
                        VictimEpochList(i)(1).PadLeft(26) & "  " &
                        VictimEpochList(i)(2).PadLeft(19) & vbCrLf
            Next
        Else
            MemoEdit2.Text &= vbCrLf & "ORBIT REFERENCE EPOCH FOR VICTIM SFCG LINKS WILL BE SET EQUAL TO SIMULATION TIME FRAME" & vbCrLf
        End If

        If Not isVictimSFCG Then
            MemoEdit2.Text &= vbCrLf & "ORBIT REFERENCE EPOCH FOR INTERFERING SFCG LINKS WILL BE SET EQUAL TO SIMULATION TIME FRAME" & vbCrLf
        Else
            MemoEdit2.Text &= vbCrLf & "INTERFERER EPOCH" & vbCrLf
            For i As Integer = 0 To InterfererEpochList.Count - 1
                MemoEdit2.Text &=
                        InterfererEpochList(i)(0).PadRight(50) & "  " &
                        InterfererEpochList(i)(1).PadLeft(26) & "  " &
                        InterfererEpochList(i)(2).PadLeft(19) & vbCrLf
            Next
        End If

        LoadDateAndTime_FromFirstFile()

        OKButton.DialogResult = DialogResult.OK
        CancelButton.DialogResult = DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' Fills the four edit fields from the GeneralInfo table of a single file. When the first
    ''' victim row has Type "SFCG", the first interferer file is used; otherwise the first victim
    ''' file is used. Any exception is swallowed, for example from an empty table or an unreadable
    ''' file. Because the fields are assigned one after another, a failure midway can leave some
    ''' fields updated and others unchanged.
    ''' </summary>
    Private Sub LoadDateAndTime_FromFirstFile()

        Try
            ' Only the first victim row decides, so this assumes the whole victim table shares one
            ' Type.
            If STRParameterToString(VictimFilestable.Rows(0), "Type") = "SFCG" Then
                Dim DS As New DataSet
                ReadXML(DS, InterfererFilesTable.Rows(0).Item("Filepath").ToString)

                ' Only this SFCG branch checks for GeneralInfo. Without it, the user is warned and
                ' the fields get 10, 10, today and midnight.
                If DS.Tables.Contains("GeneralInfo") Then
                    SimDuration.Text = DBLParameterToString(DS.Tables("GeneralInfo").Rows(0), "SimulationDuration")
                    TimeStep.Text = DBLParameterToString(DS.Tables("GeneralInfo").Rows(0), "SimulationStep")
                    EpochDate.DateTime = STRParameterToEpochDate(DS.Tables("GeneralInfo").Rows(0), "EpochDate")
                    EpochTime.Text = STRParameterToString(DS.Tables("GeneralInfo").Rows(0), "EpochTime")
                Else
                    Dim MsgPopUp = New MsgPopUp(
                    "WARNING  |  SIMULATION TIME FRAME PARAMETERS CANNOT BE RETRIEVED FROM INPUT FILES" & vbCrLf & vbCrLf &
                    "PLEASE, DEFINE THEM")
                    ' ShowDialog blocks until the popup closes, and the popup is disposed straight
                    ' afterwards.
                    MsgPopUp.ShowDialog()
                    MsgPopUp.Dispose()
                    SimDuration.Text = "10"
                    TimeStep.Text = "10"
                    EpochDate.DateTime = Date.Today
                    EpochTime.Text = "00:00:00"
                End If
            Else
                Dim DS As New DataSet
                ReadXML(DS, VictimFilestable.Rows(0).Item("Filepath").ToString)

                ' There is no Contains check here, so a victim file without GeneralInfo throws
                ' into the empty Catch and the fields keep their earlier values.
                SimDuration.Text = DBLParameterToString(DS.Tables("GeneralInfo").Rows(0), "SimulationDuration")
                TimeStep.Text = DBLParameterToString(DS.Tables("GeneralInfo").Rows(0), "SimulationStep")
                EpochDate.DateTime = STRParameterToEpochDate(DS.Tables("GeneralInfo").Rows(0), "EpochDate")
                EpochTime.Text = STRParameterToString(DS.Tables("GeneralInfo").Rows(0), "EpochTime")
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Returns one four-string row per interferer file: name, duration, step and combined epoch, or
    ''' "N/A" in the last three when GeneralInfo is absent. For example, a duration of 1.5 is
    ''' formatted with two decimals followed by " days", and a step of 60 becomes 60 with two
    ''' decimals followed by " s".
    ''' </summary>
    Public Function GetInterfererSimulationTimeFrameList() As List(Of String())
        Dim SimulationDuration, SimulationStep As Double
        Dim myDate As DateTime
        Dim EpochDate As DateTime
        Dim DS As New DataSet

        Dim SimulationTimeFrameList As New List(Of String())

        For i As Integer = 0 To InterfererFilesTable.Rows.Count - 1
            ' A fresh DataSet for each file, so tables read from the previous file cannot carry
            ' over into this one.
            DS = New DataSet
            ReadXML(DS, InterfererFilesTable.Rows(i).Item("Filepath").ToString)
            If DS.Tables.Contains("GeneralInfo") Then
                SimulationDuration = DBLParameterToDBL(DS.Tables("GeneralInfo").Rows(0), "SimulationDuration")
                SimulationStep = DBLParameterToDBL(DS.Tables("GeneralInfo").Rows(0), "SimulationStep")
                EpochDate = STRParameterToEpochDate(DS.Tables("GeneralInfo").Rows(0), "EpochDate")
                ' The epoch is the EpochDate value joined with the parsed EpochTime through
                ' getDateTime. The result is formatted without a culture argument, so "/" and ":"
                ' take the current culture's separators.
                myDate = getDateTime(EpochDate, STRParameterToEpochTime(DS.Tables("GeneralInfo").Rows(0), "EpochTime"))

                SimulationTimeFrameList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString,
                                                 SimulationDuration.ToString("#####0.00 days", culture_enUS),
                                                 SimulationStep.ToString("####0.00 s", culture_enUS),
                                                 myDate.ToString("dd/MM/yyyy HH:mm:ss")})

            Else
                SimulationTimeFrameList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, "N/A", "N/A", "N/A"})
            End If
        Next
        Return SimulationTimeFrameList
    End Function

    ''' <summary>
    ''' Same row layout as the interferer version, but every victim file is expected to contain a
    ''' GeneralInfo table, since it is read without a check.
    ''' </summary>
    Public Function GetVictimSimulationTimeFrameList() As List(Of String())
        Dim SimulationDuration, SimulationStep As Double
        Dim myDate As DateTime
        Dim EpochDate As DateTime
        Dim DS As New DataSet

        Dim SimulationTimeFrameList As New List(Of String())

        For i As Integer = 0 To VictimFilestable.Rows.Count - 1
            DS = New DataSet
            ReadXML(DS, VictimFilestable.Rows(i).Item("Filepath").ToString)
            SimulationDuration = DBLParameterToDBL(DS.Tables("GeneralInfo").Rows(0), "SimulationDuration")
            SimulationStep = DBLParameterToDBL(DS.Tables("GeneralInfo").Rows(0), "SimulationStep")
            EpochDate = STRParameterToEpochDate(DS.Tables("GeneralInfo").Rows(0), "EpochDate")
            myDate = getDateTime(EpochDate, STRParameterToEpochTime(DS.Tables("GeneralInfo").Rows(0), "EpochTime"))

            SimulationTimeFrameList.Add(New String() {VictimFilestable.Rows(i).Item("Name").ToString,
                                                 SimulationDuration.ToString("#####0.00 days", culture_enUS),
                                                 SimulationStep.ToString("####0.00 s", culture_enUS),
                                                 myDate.ToString("dd/MM/yyyy HH:mm:ss")})
        Next
        Return SimulationTimeFrameList
    End Function

    ''' <summary>
    ''' Lists the orbit epoch of each satellite end of each interferer link. The list is empty when
    ''' the first interferer row has Type "SFCG". A file is read from its single "Link" row or, if
    ''' that table is missing, from every row of "ITIRLink". Each row yields zero, one or two
    ''' entries, depending on how many of its TX and RX ends have player type SAT or EXT.
    ''' </summary>
    Public Function GetInterfererEpochList() As List(Of String())
        Dim EpochDate As DateTime
        Dim DS As New DataSet
        Dim TXType, RXType, TransceiverID As String
        Dim IsSSO As Boolean

        TransceiverID = ""

        Dim VictimLinkEpochList As New List(Of String())

        ' The first row's Type decides for the whole table.
        If Not STRParameterToString(InterfererFilesTable.Rows(0), "Type") = "SFCG" Then
            For i As Integer = 0 To InterfererFilesTable.Rows.Count - 1
                DS = New DataSet
                ReadXML(DS, InterfererFilesTable.Rows(i).Item("Filepath").ToString)

                If DS.Tables.Contains("Link") Then
                    TXType = STRParameterToString(DS.Tables("Link").Rows(0), "TXPlayerType")
                    ' Only SAT or EXT ends have an orbit epoch to report; other player types add
                    ' nothing.
                    If TXType = "SAT" Or TXType = "EXT" Then
                        TransceiverID = STRParameterToString(DS.Tables("Link").Rows(0), "TXPlayerID")
                        IsSSO = STRParameterToBOOLEAN(DS.Tables("Link").Rows(0), "TXSSO")
                        ' SSO satellites are listed with a marker in place of a date, and their
                        ' epoch fields are not read.
                        If Not IsSSO Then
                            EpochDate = getDateTime(STRParameterToEpochDate(DS.Tables("Link").Rows(0), "TXEpochDate"), STRParameterToEpochTime(DS.Tables("Link").Rows(0), "TXEpochTime"))
                            VictimLinkEpochList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, TransceiverID, EpochDate.ToString("dd/MM/yyyy HH:mm:ss")})
                        Else
                            VictimLinkEpochList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, TransceiverID, " SSO SATELLITE "})
                        End If
                    End If

                    ' TX and RX are checked separately, so a link between two satellites gives two
                    ' entries that share the file name.
                    RXType = STRParameterToString(DS.Tables("Link").Rows(0), "RXPlayerType")
                    If RXType = "SAT" Or RXType = "EXT" Then
                        TransceiverID = STRParameterToString(DS.Tables("Link").Rows(0), "RXPlayerID")
                        IsSSO = STRParameterToBOOLEAN(DS.Tables("Link").Rows(0), "RXSSO")
                        If Not IsSSO Then
                            EpochDate = getDateTime(STRParameterToEpochDate(DS.Tables("Link").Rows(0), "RXEpochDate"), STRParameterToEpochTime(DS.Tables("Link").Rows(0), "RXEpochTime"))
                            VictimLinkEpochList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, TransceiverID, EpochDate.ToString("dd/MM/yyyy HH:mm:ss")})
                        Else
                            VictimLinkEpochList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, TransceiverID, " SSO SATELLITE "})
                        End If
                    End If
                Else
                    ' Each ITIRLink row is handled exactly like the single Link row above, so one
                    ' file can contribute many entries.
                    For ii As Integer = 0 To DS.Tables("ITIRLink").Rows.Count - 1
                        TXType = STRParameterToString(DS.Tables("ITIRLink").Rows(ii), "TXPlayerType")
                        If TXType = "SAT" Or TXType = "EXT" Then
                            TransceiverID = STRParameterToString(DS.Tables("ITIRLink").Rows(ii), "TXPlayerID")
                            IsSSO = STRParameterToBOOLEAN(DS.Tables("ITIRLink").Rows(ii), "TXSSO")
                            If Not IsSSO Then
                                EpochDate = getDateTime(STRParameterToEpochDate(DS.Tables("ITIRLink").Rows(ii), "TXEpochDate"), STRParameterToEpochTime(DS.Tables("ITIRLink").Rows(ii), "TXEpochTime"))
                                VictimLinkEpochList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, TransceiverID, EpochDate.ToString("dd/MM/yyyy HH:mm:ss")})
                            Else
                                VictimLinkEpochList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, TransceiverID, " SSO SATELLITE "})
                            End If
                        End If

                        RXType = STRParameterToString(DS.Tables("ITIRLink").Rows(ii), "RXPlayerType")
                        If RXType = "SAT" Or RXType = "EXT" Then
                            TransceiverID = STRParameterToString(DS.Tables("ITIRLink").Rows(ii), "RXPlayerID")
                            IsSSO = STRParameterToBOOLEAN(DS.Tables("ITIRLink").Rows(ii), "RXSSO")
                            If Not IsSSO Then
                                EpochDate = getDateTime(STRParameterToEpochDate(DS.Tables("ITIRLink").Rows(ii), "RXEpochDate"), STRParameterToEpochTime(DS.Tables("ITIRLink").Rows(ii), "RXEpochTime"))
                                VictimLinkEpochList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, TransceiverID, EpochDate.ToString("dd/MM/yyyy HH:mm:ss")})
                            Else
                                VictimLinkEpochList.Add(New String() {InterfererFilesTable.Rows(i).Item("Name").ToString, TransceiverID, " SSO SATELLITE "})
                            End If
                        End If
                    Next
                End If
            Next
        End If
        Return VictimLinkEpochList
    End Function

    ''' <summary>
    ''' Victim counterpart of GetInterfererEpochList. It reads only the first row of "Link", falling
    ''' back to the first row of "VTVRLink", so each victim file gives at most two entries. It
    ''' returns an empty list when the first victim row has Type "SFCG".
    ''' </summary>
    Public Function GetVictimEpochList() As List(Of String())
        Dim EpochDate As DateTime
        Dim DS As New DataSet
        Dim TXType, RXType, TransceiverID As String
        Dim IsSSO As Boolean
        Dim LinkRow As DataRow

        TransceiverID = ""

        Dim VictimLinkEpochList As New List(Of String())

        ' récupérer les dates d'epoch pour chaque victim link
        If Not STRParameterToString(VictimFilestable.Rows(0), "Type") = "SFCG" Then
            For i As Integer = 0 To VictimFilestable.Rows.Count - 1
                DS = New DataSet
                ReadXML(DS, VictimFilestable.Rows(i).Item("Filepath").ToString)

                ' Picking the row once lets the TX and RX checks below share one code path for
                ' either table name.
                If DS.Tables.Contains("Link") Then
                    LinkRow = DS.Tables("Link").Rows(0)
                Else
                    LinkRow = DS.Tables("VTVRLink").Rows(0)
                End If
                TXType = STRParameterToString(LinkRow, "TXPlayerType")
                If TXType = "SAT" Or TXType = "EXT" Then
                    TransceiverID = STRParameterToString(LinkRow, "TXPlayerID")
                    IsSSO = STRParameterToBOOLEAN(LinkRow, "TXSSO")
                    If Not IsSSO Then
                        EpochDate = getDateTime(STRParameterToEpochDate(LinkRow, "TXEpochDate"), STRParameterToEpochTime(LinkRow, "TXEpochTime"))
                        VictimLinkEpochList.Add(New String() {VictimFilestable.Rows(i).Item("Name").ToString, TransceiverID, EpochDate.ToString("dd/MM/yyyy HH:mm:ss")})
                    Else
                        VictimLinkEpochList.Add(New String() {VictimFilestable.Rows(i).Item("Name").ToString, TransceiverID, " SSO SATELLITE "})
                    End If
                End If

                RXType = STRParameterToString(LinkRow, "RXPlayerType")
                If RXType = "SAT" Or RXType = "EXT" Then
                    TransceiverID = STRParameterToString(LinkRow, "RXPlayerID")
                    IsSSO = STRParameterToBOOLEAN(LinkRow, "RXSSO")
                    If Not IsSSO Then
                        EpochDate = getDateTime(STRParameterToEpochDate(LinkRow, "RXEpochDate"), STRParameterToEpochTime(LinkRow, "RXEpochTime"))
                        VictimLinkEpochList.Add(New String() {VictimFilestable.Rows(i).Item("Name").ToString, TransceiverID, EpochDate.ToString("dd/MM/yyyy HH:mm:ss")})
                    Else
                        VictimLinkEpochList.Add(New String() {VictimFilestable.Rows(i).Item("Name").ToString, TransceiverID, " SSO SATELLITE "})
                    End If
                End If
            Next
        End If
        Return VictimLinkEpochList
    End Function

    ''' <summary>
    ''' Converts text to a DateTime with CDate, which parses according to the current culture.
    ''' Because the function's return variable is preset to midnight, any parse failure returns
    ''' midnight instead of throwing.
    ''' </summary>
    Public Function getEpochTimeFromText(text As String) As DateTime
        getEpochTimeFromText = CDate("00:00:00")
        Try
            getEpochTimeFromText = CDate(text)
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Lets the user reload the edit fields from the first file after changing them. It uses the
    ''' same file choice and silent failure as at construction.
    ''' </summary>
    Private Sub LoadDateAndTime_Click_1(sender As Object, e As EventArgs) Handles LoadDateAndTime.Click
        LoadDateAndTime_FromFirstFile()
    End Sub

    ''' <summary>
    ''' Moves focus onto the button and away from any edit field still being edited; closing the
    ''' dialog comes from the DialogResult set in the constructors.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        OKButton.Select()
    End Sub
End Class
