' Reads an SFCG Excel workbook into a two-table DataSet, expands it into a table of candidate
' links, and copies chosen links into the victim (VTVRLink) and interferer (ITIRLink) rows of a
' target DataSet. LoadSFCGWorkbook picks the sheets for one path, gives each table a fixed
' positional schema, fills it cell by cell and runs the fatal-error checks. getLinksList then
' pairs each spacecraft carrier with its matching partner rows. Later steps index Tables(0) as the
' spacecraft table and Tables(1) as the ground-station or space-network table.
Imports System.IO
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Math
Imports DevExpress.XtraEditors

''' <summary>
''' The module holds no shared state. Every method works on the DataSets, tables and rows passed in.
''' The calls depend on each other only through order: load, then build links, then build the
''' antenna table, then convert links.
''' </summary>
Module SFCGModule

#Region "Functions_to_READ_SFCG_file"

    ''' <summary>
    ''' Replaces ds with a new DataSet named "SFCG" that holds two tables chosen by path: the
    ''' spacecraft table first, then the ground-station or space-network table. The path also picks
    ''' the RX or TX schema for each side, e.g. UPLINK uses spacecraft RX with ground-station TX and
    ''' DOWNLINK the reverse. Returns False after a message when Excel cannot open or read the
    ''' sheets, and False after listing problems when checkFatalErrorSFCG finds any. ds is replaced
    ''' in both cases. The type argument is only passed on to the error checks.
    ''' </summary>
    Public Function LoadSFCGWorkbook(ByVal filepath As String, ByVal path As String, ByVal type As String, ByRef ds As DataSet) As Boolean

        'create new empty dataset
        ds = New DataSet
        ds.DataSetName = "SFCG"

        'open the excel workbook
        Dim ExcelObj As New Microsoft.Office.Interop.Excel.Application
        ' WorkBook starts as Nothing so the Catch can tell whether Open succeeded before it tries
        ' to close the workbook.
        Dim WorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing

        'create the list for possible errors
        Dim errorlist As New List(Of String())

        Try
            ' A wrong path, an unreadable file or a missing sheet name raises an exception here or
            ' in the Worksheets lookups below, and the Catch handles it.
            WorkBook = ExcelObj.Workbooks.Open(filepath)

            'populate dataset table
            Select Case path
                ' Every branch adds the spacecraft table before the partner table. This fixes the
                ' Tables(0)/Tables(1) order that the whole module indexes by position. A path
                ' string outside the four listed values adds no tables.
                Case "UPLINK"
                    'Fill datatable
                    Dim WorksheetSFCG_MS As Microsoft.Office.Interop.Excel.Worksheet = CType(WorkBook.Worksheets("Mission Spacecraft"), Microsoft.Office.Interop.Excel.Worksheet)
                    Dim WorksheetSFCG_ES As Microsoft.Office.Interop.Excel.Worksheet = CType(WorkBook.Worksheets("Ground Station"), Microsoft.Office.Interop.Excel.Worksheet)

                    'add MissionSpacecraft table to DataSet
                    ds.Tables.Add("MissionSpacecraft")
                    ' The schema must exist before readOneSheet runs, because that method writes
                    ' by column position. The RX schema ends its radio block with
                    ' NoiseTemperature, to match a spacecraft sheet for a spacecraft that
                    ' receives.
                    InitSFCG_SC_RX(ds.Tables("MissionSpacecraft"))
                    readOneSheet(ds.Tables("MissionSpacecraft"), WorksheetSFCG_MS)

                    'add GroundStation table to DataSet
                    ds.Tables.Add("GroundStation")
                    ' On UPLINK the ground station transmits, so its schema carries TXPower and
                    ' SPD right after AntennaGain.
                    InitSFCG_GS_TX(ds.Tables("GroundStation"))
                    readOneSheet(ds.Tables("GroundStation"), WorksheetSFCG_ES)

                Case "DOWNLINK"
                    'Fill datatable
                    Dim WorksheetSFCG_MS As Microsoft.Office.Interop.Excel.Worksheet = CType(WorkBook.Worksheets("Mission Spacecraft"), Microsoft.Office.Interop.Excel.Worksheet)
                    Dim WorksheetSFCG_GS As Microsoft.Office.Interop.Excel.Worksheet = CType(WorkBook.Worksheets("Ground Station"), Microsoft.Office.Interop.Excel.Worksheet)

                    'add MissionSpacecraft table to DataSet
                    ds.Tables.Add("MissionSpacecraft")
                    ' On DOWNLINK the spacecraft transmits, so it gets the TX schema and the
                    ' ground station gets the RX schema with NoiseTemperature.
                    InitSFCG_SC_TX(ds.Tables("MissionSpacecraft"))
                    readOneSheet(ds.Tables("MissionSpacecraft"), WorksheetSFCG_MS)

                    'add GroundStation table to DataSet
                    ds.Tables.Add("GroundStation")
                    InitSFCG_GS_RX(ds.Tables("GroundStation"))
                    readOneSheet(ds.Tables("GroundStation"), WorksheetSFCG_GS)

                Case "FORWARD"
                    'Fill datatable
                    Dim WorksheetSFCG_MS As Microsoft.Office.Interop.Excel.Worksheet = CType(WorkBook.Worksheets("Mission Spacecraft"), Microsoft.Office.Interop.Excel.Worksheet)
                    Dim WorksheetSFCG_SN As Microsoft.Office.Interop.Excel.Worksheet = CType(WorkBook.Worksheets("Space Networks"), Microsoft.Office.Interop.Excel.Worksheet)

                    'add MissionSpacecraft table to DataSet
                    ds.Tables.Add("MissionSpacecraft")
                    ' On FORWARD the spacecraft receives from the space network, so the spacecraft
                    ' gets the RX schema and the network gets the TX schema.
                    InitSFCG_SC_RX(ds.Tables("MissionSpacecraft"))
                    readOneSheet(ds.Tables("MissionSpacecraft"), WorksheetSFCG_MS)

                    'add SpaceNetworks table to DataSet
                    ds.Tables.Add("SpaceNetwork")
                    ' The table is named SpaceNetwork, in the singular. getLinksList,
                    ' setSFCGSatelliteAntenna and getGSorSNRows all compare TableName against this
                    ' exact string.
                    InitSFCG_SN_TX(ds.Tables("SpaceNetwork"))
                    readOneSheet(ds.Tables("SpaceNetwork"), WorksheetSFCG_SN)

                Case "RETURN"
                    'Fill datatable
                    Dim WorksheetSFCG_MS As Microsoft.Office.Interop.Excel.Worksheet = CType(WorkBook.Worksheets("Mission Spacecraft"), Microsoft.Office.Interop.Excel.Worksheet)
                    Dim WorksheetSFCG_SN As Microsoft.Office.Interop.Excel.Worksheet = CType(WorkBook.Worksheets("Space Networks"), Microsoft.Office.Interop.Excel.Worksheet)

                    'add MissionSpacecraft table to DataSet
                    ds.Tables.Add("MissionSpacecraft")
                    ' RETURN is the reverse of FORWARD: the spacecraft transmits with the TX
                    ' schema and the space network receives with the RX schema.
                    InitSFCG_SC_TX(ds.Tables("MissionSpacecraft"))
                    readOneSheet(ds.Tables("MissionSpacecraft"), WorksheetSFCG_MS)

                    'add SpaceNetworks table to DataSet
                    ds.Tables.Add("SpaceNetwork")
                    InitSFCG_SN_RX(ds.Tables("SpaceNetwork"))
                    readOneSheet(ds.Tables("SpaceNetwork"), WorksheetSFCG_SN)

            End Select

        Catch ex As Exception
            ' If Open itself failed, WorkBook is still Nothing, so the workbook is closed only
            ' when it was actually opened.
            If WorkBook IsNot Nothing Then WorkBook.Close()
            ExcelObj.Quit()

            ' The message includes the full exception text with its stack trace, so the user sees
            ' which sheet or cell access failed.
            Dim a As New MsgPopUp("WARNING  |  ERROR IN LOADING THE EXCEL FILE" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()

            'return
            Return False
        End Try

        'close WorkBook and ExcelObj
        WorkBook.Close()
        ' The workbook is closed and Excel quit before the checks run. From here on the code uses
        ' only the in-memory DataSet.
        ExcelObj.Quit()

        'check fatal errors
        If Not checkFatalErrorSFCG(ds, path, type, errorlist) Then
            ' checkFatalErrorSFCG has filled errorlist with [code, message] pairs, and the popup
            ' shows them all together.
            Dim a As New ConsistencyPopUp("ERRORS in SFCG file - The conversion cannot be continued", errorlist)
            a.ShowDialog()
            a.Dispose()

            'return
            Return False

        End If

        'return
        Return True

    End Function

    'this function read a worksheet. The worksheet letter is declared as parameter, so that also irregular sheets (on row name) can be read
    Private Sub readOneSheet(ByRef tableOutput As DataTable, ByVal WorkSheetObj As Microsoft.Office.Interop.Excel.Worksheet)

        'get number of rows inside the worksheet
        Dim numberOfRows As Integer = getNumberOfRow(WorkSheetObj)
        ' Sheet row 1 is the header and is skipped. Sheet row r becomes table row r-2, and sheet
        ' column c is written to table column c-1 by position, so header text is never matched to
        ' column names. The column count comes from the header row. If it exceeds the schema's
        ' column count, the Item assignment throws and LoadSFCGWorkbook's Catch reports it.
        Dim numberOfCols As Integer = getNumberOfCol(WorkSheetObj)

        'add a row to the datarow (it will contain the datatable "row data")
        For i = 1 To numberOfRows
            ' Rows.Add with no arguments appends an empty row at index i-1, and the inner loop
            ' then fills that row.
            tableOutput.Rows.Add()
            For j = 1 To numberOfCols
                ' Reading .text gives the string as Excel displays it, so a number shown with
                ' fewer decimals is stored with fewer decimals. Sheet row i+1 skips the header.
                tableOutput.Rows(i - 1).Item(j - 1) = WorkSheetObj.Cells(i + 1, j).text
            Next
        Next
    End Sub

    'this function return the number of rows of text into the worksheet
    Private Function getNumberOfRow(ByVal WorkSheetObj As Microsoft.Office.Interop.Excel.Worksheet) As Integer

        ' Counts data rows by scanning column A from sheet row 2 up to the first blank cell. Rows
        ' after a gap in column A are not read. Example: A2 to A6 filled and A7 blank stops with
        ' counter 7 and returns 5.
        Dim cond As Boolean = True
        Dim counter As Integer = 2
        While cond
            If WorkSheetObj.Cells(counter, 1).text <> "" Then
                counter += 1
            Else
                cond = False
            End If
        End While
        ' Subtracting 2 removes the header offset. An empty sheet, with A2 blank, returns 0, so
        ' readOneSheet adds no rows.
        Return counter - 2

    End Function

    ''' <summary>
    ''' Builds one candidate link for each pairing of a spacecraft row with each matching partner
    ''' row. When TotalSats is above 1, each pairing becomes one row per satellite. Subset IDs are
    ''' assigned at the end. Player 1 columns always describe the spacecraft row and Player 2
    ''' columns the partner row, whatever the path. Index columns hold zero-based row numbers into
    ''' Tables(0) and Tables(1), while IDs are one-based, e.g. spacecraft row 2 and ground-station
    ''' row 4 on UPLINK give "UL3", "ES5" and the LinkName "SFCG-UL3-ES5".
    ''' </summary>
    Public Function getLinksList(ByVal ds As DataSet, ByVal path As String, ByVal type As String) As DataTable

        'init local table and temp variables
        Dim MissionSpacecrafttable As DataTable = ds.Tables(0)
        Dim GSorNStable As DataTable = ds.Tables(1)
        Dim Output As New List(Of String())

        Dim temp_MissionSpacecraftName As String = "NF"
        Dim temp_RFCarrierName As String = "NF"
        Dim temp_Player1Index As List(Of Integer)
        Dim temp_Player1Name As String = "NF"
        Dim temp_GSorSNName As String = "NF"
        Dim temp_Player1ID As String = "NF"
        Dim temp_Player2ID As String = "NF"
        Dim temp_CenterFrequency As String = ""
        Dim temp_Total_Sat As Integer = 1
        Dim temp_TypeSource As String = ""
        Dim temp_TypeDest As String = ""

        'Init output datatable
        Dim output_table As New DataTable
        ' Every column is a string. MLTANreference, ESLongitudeReference and ESLatitudeReference
        ' are created but not filled by this method. The dynamics conversions read them when the
        ' source row lacks SunAngle or coordinates. Subset ID is filled by setSubsetID.
        output_table.Columns.Add("Path", GetType(String))
        output_table.Columns.Add("Type", GetType(String))
        output_table.Columns.Add("MissionSpacecraft", GetType(String))
        output_table.Columns.Add("RFCarrierName", GetType(String))
        output_table.Columns.Add("Player 1 Name", GetType(String))
        output_table.Columns.Add("Player 2 Name", GetType(String))
        output_table.Columns.Add("CenterFrequency", GetType(String))
        output_table.Columns.Add("Subset ID", GetType(String))
        output_table.Columns.Add("LinkName", GetType(String))
        output_table.Columns.Add("Player 1 ID", GetType(String))
        output_table.Columns.Add("Player 2 ID", GetType(String))
        output_table.Columns.Add("Player 1 Type", GetType(String))
        output_table.Columns.Add("Player 2 Type", GetType(String))
        output_table.Columns.Add("Player 1 Index", GetType(String))
        output_table.Columns.Add("Player 2 Index", GetType(String))
        output_table.Columns.Add("Anomaly", GetType(String))
        output_table.Columns.Add("isConstellation", GetType(String))
        output_table.Columns.Add("MLTANreference", GetType(String))
        output_table.Columns.Add("ESLongitudeReference", GetType(String))
        output_table.Columns.Add("ESLatitudeReference", GetType(String))
        output_table.Columns.Add("RXTemperature", GetType(String))
        output_table.Columns.Add("CustomTemperature", GetType(String))
        output_table.Columns.Add("WarningTotalSat", GetType(String))
        output_table.Columns.Add("SFCGLink", GetType(String))

        'analyze Mission Spacecraft table
        Dim warningSatTot As Boolean = False
        For i = 0 To MissionSpacecrafttable.Rows.Count - 1
            ' get data
            temp_MissionSpacecraftName = STRParameterToString(MissionSpacecrafttable.Rows(i), "MissionSpacecraft")
            temp_RFCarrierName = STRParameterToString(MissionSpacecrafttable.Rows(i), "RFCarrierName")
            ' The sheet gives the center frequency in MHz. It is stored in Hz with two decimals in
            ' en-US format, e.g. 2245.5 becomes "2245500000.00". getFrequencyFromLinkTable later
            ' compares this Hz value against band limits.
            temp_CenterFrequency = (DBLParameterToDBL(MissionSpacecrafttable.Rows(i), "CenterFrequency") * 1000000).ToString("###############0.00", FormatAndConstantModule.culture_enUS)
            ' CInt rounds the parsed TotalSats to a whole number. A blank cell is told apart from
            ' a written zero by the string test just below.
            temp_Total_Sat = CInt(DBLParameterToDBL(MissionSpacecrafttable.Rows(i), "TotalSats"))

            ' flags
            warningSatTot = False

            'check for blank TOtal Sats
            If temp_Total_Sat = 0 And STRParameterToString(MissionSpacecrafttable.Rows(i), "TotalSats") = "" Then
                ' Only a blank cell is defaulted to one satellite and flagged. An explicit 0 keeps
                ' temp_Total_Sat at 0, which matches neither the =1 nor the >1 branch, so that
                ' carrier yields no link rows. The flag later becomes an assumption warning in
                ' SFCGtoLink_SatelliteDynamics.
                temp_Total_Sat = 1
                warningSatTot = True
            End If

            'find the indexes to find the data on SN or GS table 
            temp_Player1Index = getGSorSNRows(GSorNStable, temp_MissionSpacecraftName, temp_RFCarrierName)

            'get SC type
            If STRParameterToString(MissionSpacecrafttable.Rows(i), "OrbitType") = "Geo" Then
                ' Geo gives source type GEO. NonGeo gives SSO or SAT, depending on the SunSync
                ' cell. checkFatalErrorSFCG reports any other OrbitType as error 201.
                temp_TypeSource = "GEO"
            ElseIf STRParameterToString(MissionSpacecrafttable.Rows(i), "OrbitType") = "NonGeo" Then
                If STRParameterToBOOLEAN(MissionSpacecrafttable.Rows(i), "SunSync") Then
                    temp_TypeSource = "SSO"
                Else
                    temp_TypeSource = "SAT"
                End If
            End If

            ' Partner rows match on both MissionSpacecraft and RFCarrierName, and space networks
            ' must also be on Earth. A carrier with no match adds no link rows.
            If temp_Player1Index.Count > 0 Then
                'get number of possible destinations
                For j = 0 To temp_Player1Index.Count - 1
                    'Get possible destinations
                    If ds.Tables(1).TableName = "SpaceNetwork" Then
                        ' A space-network partner is named by its SpaceNetwork cell and is always
                        ' typed GEO. This name becomes Player 2 Name, which getAntennaRow's
                        ' space-network overload later matches against the antenna table.
                        temp_GSorSNName = STRParameterToString(GSorNStable.Rows(temp_Player1Index(j)), "SpaceNetwork")
                        temp_Player2ID = "SN" + (temp_Player1Index(j) + 1).ToString
                        temp_TypeDest = "GEO"
                    End If
                    If ds.Tables(1).TableName = "GroundStation" Then
                        temp_GSorSNName = STRParameterToString(GSorNStable.Rows(temp_Player1Index(j)), "Abbreviation")
                        ' Player 2 ID uses the one-based row of the partner table, e.g. row index
                        ' 0 gives "ES1". SN IDs above follow the same rule.
                        temp_Player2ID = "ES" + (temp_Player1Index(j) + 1).ToString
                        temp_TypeDest = "ES"

                        'add name with suffix for checking duplicate name
                        If checkESDuplicates(temp_GSorSNName, temp_Player1Index, GSorNStable) Then
                            'DOWNLINK
                            If path = "DOWNLINK" Then
                                ' Two stations of the same carrier can share an Abbreviation, so a
                                ' repeated one gets a suffix. On DOWNLINK the suffix is gain and
                                ' noise temperature, e.g. "ABC 35.00 dBi - 150.0 K". Distinct
                                ' Player 2 Names matter because setSubsetID groups rows by that
                                ' name.
                                temp_GSorSNName = temp_GSorSNName + " " + DBLParameterToDBL(GSorNStable.Rows(temp_Player1Index(j)), "AntennaGain").ToString("##0.00 dBi", FormatAndConstantModule.culture_enUS) + " - " + DBLParameterToDBL(GSorNStable.Rows(temp_Player1Index(j)), "NoiseTemperature").ToString("###0.0 K", FormatAndConstantModule.culture_enUS)
                            End If

                            'UPLINK
                            If path = "UPLINK" Then
                                ' On UPLINK the suffix uses the transmit power instead of the
                                ' noise temperature, e.g. "ABC 35.00 dBi - 10.00 dBW".
                                temp_GSorSNName = temp_GSorSNName + " " + DBLParameterToDBL(GSorNStable.Rows(temp_Player1Index(j)), "AntennaGain").ToString("##0.00 dBi", FormatAndConstantModule.culture_enUS) + " - " + DBLParameterToDBL(GSorNStable.Rows(temp_Player1Index(j)), "TXPower").ToString("##0.00 dBW", FormatAndConstantModule.culture_enUS)
                            End If
                        End If
                    End If

                    'if TotalSat=1 (or blank with warning) only 1 row needs to be added
                    If temp_Total_Sat = 1 Then
                        'MissionSpacecraft
                        ' if path = RETURN/UPLINK the order is Player1=SC , Player2=GS/SN .... if DOWNLINK/FORWARD is the opposite
                        temp_Player1Name = temp_MissionSpacecraftName + " - " + temp_RFCarrierName

                        'decide which name to use for Player 1 Name (if Path is UPLINK or RETURN will be the satellite, otherwise the GS/SN) 
                        ' (could change if RETURN is also considered with the "other direction")
                        Select Case path 'Player 1=Satellite

                            ' The prefix marks the path: UL, DL, FWD or RTN followed by the
                            ' one-based spacecraft row, e.g. row index 0 on FORWARD gives "FWD1".
                            Case "UPLINK"
                                temp_Player1ID = "UL" + (i + 1).ToString

                            Case "DOWNLINK"
                                temp_Player1ID = "DL" + (i + 1).ToString

                            Case "FORWARD"
                                temp_Player1ID = "FWD" + (i + 1).ToString

                            Case "RETURN"
                                temp_Player1ID = "RTN" + (i + 1).ToString

                        End Select

                        ' add row to the table
                        output_table.Rows.Add()
                        ' Each assignment addresses the last row, which is the row just added. A
                        ' single-satellite row gets anomaly "0.0" and isConstellation "False".
                        output_table.Rows(output_table.Rows.Count - 1)("Path") = path
                        output_table.Rows(output_table.Rows.Count - 1)("Type") = type
                        output_table.Rows(output_table.Rows.Count - 1)("MissionSpacecraft") = temp_MissionSpacecraftName
                        output_table.Rows(output_table.Rows.Count - 1)("RFCarrierName") = temp_RFCarrierName
                        output_table.Rows(output_table.Rows.Count - 1)("CenterFrequency") = temp_CenterFrequency
                        output_table.Rows(output_table.Rows.Count - 1)("Player 1 ID") = temp_Player1ID
                        output_table.Rows(output_table.Rows.Count - 1)("Player 2 ID") = temp_Player2ID
                        output_table.Rows(output_table.Rows.Count - 1)("Player 1 Name") = temp_Player1Name
                        output_table.Rows(output_table.Rows.Count - 1)("Player 2 Name") = temp_GSorSNName
                        output_table.Rows(output_table.Rows.Count - 1)("Player 1 Type") = temp_TypeSource
                        output_table.Rows(output_table.Rows.Count - 1)("Player 2 Type") = temp_TypeDest
                        output_table.Rows(output_table.Rows.Count - 1)("Player 1 Index") = i.ToString
                        output_table.Rows(output_table.Rows.Count - 1)("Player 2 Index") = temp_Player1Index(j).ToString
                        output_table.Rows(output_table.Rows.Count - 1)("Anomaly") = "0.0"
                        output_table.Rows(output_table.Rows.Count - 1)("isConstellation") = "False"
                        ' LinkName joins the two IDs. Because both IDs come from row positions,
                        ' the name is unique for each pairing within one call.
                        output_table.Rows(output_table.Rows.Count - 1)("LinkName") = "SFCG" + "-" + temp_Player1ID + "-" + temp_Player2ID

                        ' RXTemperature comes from the side that receives: the spacecraft on
                        ' UPLINK and FORWARD, the partner row on DOWNLINK and RETURN. It is
                        ' formatted with two decimals.
                        If path = "UPLINK" Then
                            'set RX Temperature
                            output_table.Rows(output_table.Rows.Count - 1)("RXTemperature") = DBLParameterToDBL(MissionSpacecrafttable.Rows(i), "NoiseTemperature").ToString("####0.00", FormatAndConstantModule.culture_enUS)
                        End If
                        If path = "DOWNLINK" Then
                            'set RX Temperature
                            output_table.Rows(output_table.Rows.Count - 1)("RXTemperature") = DBLParameterToDBL(GSorNStable.Rows(temp_Player1Index(j)), "NoiseTemperature").ToString("####0.00", FormatAndConstantModule.culture_enUS)
                        End If
                        If path = "RETURN" Then
                            'set RX Temperature
                            output_table.Rows(output_table.Rows.Count - 1)("RXTemperature") = DBLParameterToDBL(GSorNStable.Rows(temp_Player1Index(j)), "NoiseTemperature").ToString("####0.00", FormatAndConstantModule.culture_enUS)
                        End If
                        If path = "FORWARD" Then
                            'set RX Temperature
                            output_table.Rows(output_table.Rows.Count - 1)("RXTemperature") = DBLParameterToDBL(MissionSpacecrafttable.Rows(i), "NoiseTemperature").ToString("####0.00", FormatAndConstantModule.culture_enUS)
                        End If
                        ' CustomTemperature starts as a copy of RXTemperature. The communication
                        ' conversions write it to NoiseTemp when the source NoiseTemperature reads
                        ' 0, so any value placed here before conversion takes the place of a zero
                        ' temperature.
                        output_table.Rows(output_table.Rows.Count - 1)("CustomTemperature") = output_table.Rows(output_table.Rows.Count - 1)("RXTemperature")
                        output_table.Rows(output_table.Rows.Count - 1)("WarningTotalSat") = warningSatTot.ToString
                        ' SFCGLink is the display text that getSubsetLists prints for each member
                        ' of a subset.
                        output_table.Rows(output_table.Rows.Count - 1)("SFCGLink") = temp_MissionSpacecraftName + " - " + temp_RFCarrierName + " - " + temp_GSorSNName

                    ElseIf temp_Total_Sat > 1 Then
                        ' if Totalsat>1 the rows added are Totalsat, with different angles
                        For k = 0 To temp_Total_Sat - 1
                            'MissionSpacecraft
                            ' if path = RETURN/UPLINK the order is Player1=SC , Player2=GS/SN .... if DOWNLINK/FORWARD is the opposite
                            temp_Player1Name = temp_MissionSpacecraftName + " - " + temp_RFCarrierName + " - " + (k + 1).ToString

                            'decide which name to use for Player 1 Name (if Path is UPLINK or RETURN will be the satellite, otherwise the GS/SN) 
                            ' (could change if RETURN is also considered with the "other direction")
                            Select Case path 'Player 1=Satellite

                                Case "UPLINK"
                                    ' Each satellite k gets its own row, with a number on Player 1
                                    ' Name and on the ID, e.g. "UL3_2" for k=1. All the rows share
                                    ' the same partner and Player 2 ID.
                                    temp_Player1ID = "UL" + (i + 1).ToString + "_" + (k + 1).ToString

                                Case "DOWNLINK"
                                    temp_Player1ID = "DL" + (i + 1).ToString + "_" + (k + 1).ToString

                                Case "FORWARD"
                                    temp_Player1ID = "FWD" + (i + 1).ToString + "_" + (k + 1).ToString

                                Case "RETURN"
                                    temp_Player1ID = "RTN" + (i + 1).ToString + "_" + (k + 1).ToString

                            End Select

                            'calculate the anomaly
                            Dim anomaly As Double = 360 / temp_Total_Sat * k

                            ' add row to the table
                            output_table.Rows.Add()
                            output_table.Rows(output_table.Rows.Count - 1)("Path") = path
                            output_table.Rows(output_table.Rows.Count - 1)("Type") = type
                            output_table.Rows(output_table.Rows.Count - 1)("MissionSpacecraft") = temp_MissionSpacecraftName
                            output_table.Rows(output_table.Rows.Count - 1)("RFCarrierName") = temp_RFCarrierName
                            output_table.Rows(output_table.Rows.Count - 1)("CenterFrequency") = temp_CenterFrequency
                            output_table.Rows(output_table.Rows.Count - 1)("Player 1 ID") = temp_Player1ID
                            output_table.Rows(output_table.Rows.Count - 1)("Player 2 ID") = temp_Player2ID
                            output_table.Rows(output_table.Rows.Count - 1)("Player 1 Name") = temp_Player1Name
                            output_table.Rows(output_table.Rows.Count - 1)("Player 2 Name") = temp_GSorSNName
                            output_table.Rows(output_table.Rows.Count - 1)("Player 1 Type") = temp_TypeSource
                            output_table.Rows(output_table.Rows.Count - 1)("Player 2 Type") = temp_TypeDest
                            output_table.Rows(output_table.Rows.Count - 1)("Player 1 Index") = i.ToString
                            output_table.Rows(output_table.Rows.Count - 1)("Player 2 Index") = temp_Player1Index(j).ToString
                            ' Satellites are spread evenly in mean anomaly at 360/TotalSats apart.
                            ' For example, 4 satellites give "0.0", "90.0", "180.0" and "270.0",
                            ' and 7 satellites give steps of "51.43".
                            output_table.Rows(output_table.Rows.Count - 1)("Anomaly") = anomaly.ToString("#####0.0#", FormatAndConstantModule.culture_enUS)
                            ' "True" here makes SFCGtoLink_SatelliteDynamics add an assumption
                            ' warning that names the anomaly.
                            output_table.Rows(output_table.Rows.Count - 1)("isConstellation") = "True"
                            output_table.Rows(output_table.Rows.Count - 1)("LinkName") = "SFCG" + "-" + temp_Player1ID + "-" + temp_Player2ID

                            If path = "UPLINK" Then
                                'set RX Temperature
                                output_table.Rows(output_table.Rows.Count - 1)("RXTemperature") = DBLParameterToDBL(MissionSpacecrafttable.Rows(i), "NoiseTemperature").ToString("####0.00", FormatAndConstantModule.culture_enUS)
                            End If
                            If path = "DOWNLINK" Then
                                'set RX Temperature
                                output_table.Rows(output_table.Rows.Count - 1)("RXTemperature") = DBLParameterToDBL(GSorNStable.Rows(temp_Player1Index(j)), "NoiseTemperature").ToString("####0.00", FormatAndConstantModule.culture_enUS)
                            End If
                            If path = "RETURN" Then
                                'set RX Temperature
                                output_table.Rows(output_table.Rows.Count - 1)("RXTemperature") = DBLParameterToDBL(GSorNStable.Rows(temp_Player1Index(j)), "NoiseTemperature").ToString("####0.00", FormatAndConstantModule.culture_enUS)
                            End If
                            If path = "FORWARD" Then
                                'set RX Temperature
                                output_table.Rows(output_table.Rows.Count - 1)("RXTemperature") = DBLParameterToDBL(MissionSpacecrafttable.Rows(i), "NoiseTemperature").ToString("####0.00", FormatAndConstantModule.culture_enUS)
                            End If
                            output_table.Rows(output_table.Rows.Count - 1)("CustomTemperature") = output_table.Rows(output_table.Rows.Count - 1)("RXTemperature")
                            output_table.Rows(output_table.Rows.Count - 1)("WarningTotalSat") = warningSatTot.ToString
                            output_table.Rows(output_table.Rows.Count - 1)("SFCGLink") = temp_MissionSpacecraftName + " - " + temp_RFCarrierName + " - " + temp_GSorSNName
                        Next

                    End If
                Next
            End If
        Next

        'assign Subset ID values
        setSubsetID(output_table)

        ' Rows come out grouped by spacecraft row, then by partner row, then by satellite number.
        Return output_table
    End Function

    ''' <summary>
    ''' Counts, among the partner rows matched for the current carrier, those whose Abbreviation
    ''' equals ESname. The station itself counts once, so True means at least one other station of
    ''' the same carrier has that name. Stations of other carriers are not compared.
    ''' </summary>
    Private Function checkESDuplicates(ByVal ESname As String, ByVal indexList As List(Of Integer), ByVal tableES As DataTable) As Boolean
        ' check if 2 (or more) ES have the same name (insert also the vaue of AntennaGain for downlink (of noise Temperature) and TXPower for uplink)
        Dim count As Integer = 0
        For i = 0 To indexList.Count - 1
            ' get data
            If STRParameterToString(tableES.Rows(indexList(i)), "Abbreviation") = ESname Then count += 1
        Next

        Return count > 1
    End Function

    ''' <summary>
    ''' Returns one multi-line string per distinct non-blank Subset ID, in order of first
    ''' appearance. Each string is a "SUBSET: id" heading followed by the SFCGLink text of each
    ''' member row on its own line. A table without subsets returns an empty list.
    ''' </summary>
    Public Function getSubsetLists(ByVal LinkTable As DataTable) As List(Of String)
        'return a list with all the SUBSETS with their links

        ' Get the id of the subsets
        Dim SubsetList As New List(Of String)
        Dim Subset As String
        For i = 0 To LinkTable.Rows.Count - 1
            Subset = STRParameterToString(LinkTable.Rows(i), "Subset ID")
            If Subset <> "" Then
                If Not SubsetList.Contains(Subset) Then SubsetList.Add(Subset)
            End If
        Next

        ' List contains the list of all subsets
        Dim OutputList As New List(Of String)
        Dim OutputText As String

        'for each subset find the links associated
        For i = 0 To SubsetList.Count - 1
            Subset = SubsetList(i)
            ' The rows of one subset may be spread through the table, so each subset rescans every
            ' row.
            OutputText = "SUBSET: " + Subset
            For j = 0 To LinkTable.Rows.Count - 1
                If STRParameterToString(LinkTable.Rows(j), "Subset ID") = Subset Then
                    OutputText = OutputText + vbCrLf + STRParameterToString(LinkTable.Rows(j), "SFCGLink")
                End If
            Next

            OutputList.Add(OutputText)
        Next

        Return OutputList
    End Function

    ''' <summary>
    ''' Marks as a subset every group of link rows that share a spacecraft and a Player 2 Name but
    ''' span more than one center frequency. Groups with a single frequency get no ID, including
    ''' constellation rows that repeat one frequency. Example: spacecraft A, first in the list, with
    ''' carriers at 2200 and 2250 MHz to station X, first among A's destinations, gives both rows
    ''' "SUB11".
    ''' </summary>
    Private Sub setSubsetID(ByRef linkTable As DataTable)

        ' if no Link in table, no subset is possible
        If linkTable.Rows.Count > 1 Then
            ' A table with zero or one row cannot hold a group with two frequencies, so the whole
            ' method does nothing for it.
            Dim temp_MissionSpacecraftList As New List(Of String) 'save the list of mission spacecraft (duplicate banned)
            Dim temp_CenterFrequencyList As List(Of Double) 'save the list of center frequency relative to selected Mision Satcelite
            Dim temp_RFCarrierList As List(Of String) 'save the list of RFCarrierName relative to selected Mision Satcelite
            Dim temp_IDName As String
            Dim temp_CarrierName As String
            Dim temp_CenterFrequency As Double

            'make list of MissionSpacecraft
            Dim tempName As String  'temp variable to check duplicates
            ' Spacecraft are listed in order of first appearance in the link table. That position
            ' becomes the first number in the ID.
            For i = 0 To linkTable.Rows.Count - 1
                tempName = STRParameterToString(linkTable.Rows(i), "MissionSpacecraft")
                If Not temp_MissionSpacecraftList.Contains(tempName) Then temp_MissionSpacecraftList.Add(tempName)
            Next

            'create list of center frequencies for the same mission spacecraft
            temp_CenterFrequencyList = New List(Of Double)
            temp_RFCarrierList = New List(Of String)
            For i = 0 To temp_MissionSpacecraftList.Count - 1
                tempName = temp_MissionSpacecraftList(i)
                'inizialize the list for the SC
                temp_RFCarrierList.Clear()
                ' The destination list is rebuilt for each spacecraft, so j, the second number in
                ' the ID, is the position among that spacecraft's destinations only.
                For k = 0 To linkTable.Rows.Count - 1
                    If STRParameterToString(linkTable.Rows(k), "MissionSpacecraft") = tempName Then

                        'added the carrier name of SC to a temporary list
                        temp_CarrierName = STRParameterToString(linkTable.Rows(k), "Player 2 Name")
                        ' Despite the list's name, grouping uses Player 2 Name, which holds the
                        ' partner station or network, not the carrier.
                        If Not temp_RFCarrierList.Contains(temp_CarrierName) Then
                            temp_RFCarrierList.Add(temp_CarrierName)
                        End If
                    End If
                Next

                'foar eacj RFCarrier, check the CenterFrequency of each GS
                For j = 0 To temp_RFCarrierList.Count - 1
                    temp_CarrierName = temp_RFCarrierList(j)
                    temp_CenterFrequencyList.Clear()
                    For k = 0 To linkTable.Rows.Count - 1
                        If STRParameterToString(linkTable.Rows(k), "MissionSpacecraft") = tempName Then
                            If STRParameterToString(linkTable.Rows(k), "Player 2 Name") = temp_CarrierName Then
                                ' Frequencies are compared as parsed Doubles in Hz, so two
                                ' carriers count as different only when their values differ
                                ' numerically.
                                temp_CenterFrequency = DBLParameterToDBL(linkTable.Rows(k), "CenterFrequency")
                                If Not temp_CenterFrequencyList.Contains(temp_CenterFrequency) Then
                                    temp_CenterFrequencyList.Add(temp_CenterFrequency)
                                End If
                            End If
                        End If
                    Next

                    'if the list have more than 1 item, add the string for the subset
                    If temp_CenterFrequencyList.Count > 1 Then
                        ' The ID is built from the 1-based spacecraft position and 1-based
                        ' destination position. For example, spacecraft 1 with destination 2 gives
                        ' "SUB12"; a position above 9 adds a separator, e.g. "SUB1_12" and "SUB11_2".
                        temp_IDName = "SUB" + (i + 1).ToString + If(i < 9 And j < 9, "", "_") + (j + 1).ToString

                        'add string to the ID of the table
                        For k = 0 To linkTable.Rows.Count - 1
                            If STRParameterToString(linkTable.Rows(k), "MissionSpacecraft") = tempName Then
                                If STRParameterToString(linkTable.Rows(k), "Player 2 Name") = temp_CarrierName Then
                                    ' Every row of the group has a frequency in the list just
                                    ' built, so this loop tags all of them. A row belongs to only
                                    ' one spacecraft and one Player 2 Name, so no later group
                                    ' overwrites its ID.
                                    For m = 0 To temp_CenterFrequencyList.Count - 1
                                        temp_CenterFrequency = temp_CenterFrequencyList(m)
                                        If DBLParameterToDBL(linkTable.Rows(k), "CenterFrequency") = temp_CenterFrequency Then
                                            linkTable.Rows(k)("Subset ID") = temp_IDName
                                        End If
                                    Next
                                End If
                            End If
                        Next
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds AntennaTable with one row per row of the source table, keeping the order so that
    ''' output row i matches source row i. The source is chosen from the first link's Path and
    ''' isVictim. Victim UPLINK and FORWARD, and interferer DOWNLINK and RETURN, use the spacecraft
    ''' table. Victim RETURN and interferer FORWARD use the space-network table. These are the pairs
    ''' whose link conversions read the antenna table. linkTable must hold at least one row.
    ''' </summary>
    Public Sub setSFCGSatelliteAntenna(ByRef AntennaTable As DataTable, ByVal SFCGds As DataSet, ByVal linkTable As DataTable, ByVal isVictim As Boolean)
        'define the output datatable and columns
        AntennaTable = New DataTable
        AntennaTable.Columns.Add("MissionSpacecraft")
        AntennaTable.Columns.Add("RFCarrierName")
        AntennaTable.Columns.Add("SpaceNetwork")
        AntennaTable.Columns.Add("AntennaPattern")
        AntennaTable.Columns.Add("GainMaxdB")
        AntennaTable.Columns.Add("Diameter")
        AntennaTable.Columns.Add("Efficiency")
        AntennaTable.Columns.Add("LN")
        AntennaTable.Columns.Add("LF")
        AntennaTable.Columns.Add("Z")
        AntennaTable.Columns.Add("Pointing")
        AntennaTable.Columns.Add("UserAngle")
        AntennaTable.Columns.Add("UserGain")
        AntennaTable.Columns.Add("UDAPointing")
        AntennaTable.Columns.Add("CUSTOM")

        Dim temp_Frequency As Double
        Dim temp_MissionSpacecraftName As String
        Dim temp_RFCarrierName As String
        Dim temp_row As DataRow
        Dim temp_table As DataTable
        Dim output_row As DataRow

        'check the "victim" or the "interferer" satellite depending on path 
        If isVictim And STRParameterToString(linkTable.Rows(0), "Path") = "UPLINK" Then temp_table = SFCGds.Tables(0)
        If Not isVictim And STRParameterToString(linkTable.Rows(0), "Path") = "DOWNLINK" Then temp_table = SFCGds.Tables(0)
        If isVictim And STRParameterToString(linkTable.Rows(0), "Path") = "RETURN" Then temp_table = SFCGds.Tables(1)
        If Not isVictim And STRParameterToString(linkTable.Rows(0), "Path") = "RETURN" Then temp_table = SFCGds.Tables(0)
        If isVictim And STRParameterToString(linkTable.Rows(0), "Path") = "FORWARD" Then temp_table = SFCGds.Tables(0)
        If Not isVictim And STRParameterToString(linkTable.Rows(0), "Path") = "FORWARD" Then temp_table = SFCGds.Tables(1)

        ' For any pair not listed above, temp_table stays Nothing, and the table is returned with
        ' its columns but no rows.
        If temp_table IsNot Nothing Then
            'for every row of the SFCG satellite table, fill the antenna table
            For i = 0 To temp_table.Rows.Count - 1
                'check frequency
                temp_row = temp_table.Rows(i)
                ' Only the first link row's Path is read, so linkTable is expected to hold links
                ' of a single path, as getLinksList produces.
                temp_MissionSpacecraftName = STRParameterToString(temp_row, "MissionSpacecraft")
                temp_RFCarrierName = STRParameterToString(temp_row, "RFCarrierName")
                ' Takes the carrier's frequency in Hz from the first link row with the same
                ' spacecraft and carrier. When no such row exists, the frequency is 0.
                temp_Frequency = getFrequencyFromLinkTable(temp_MissionSpacecraftName, temp_RFCarrierName, linkTable)


                ' Rows.Add followed by Rows(i) relies on the table being empty when the loop
                ' starts, which the New DataTable above provides.
                AntennaTable.Rows.Add()
                output_row = AntennaTable.Rows(i)
                output_row("MissionSpacecraft") = temp_MissionSpacecraftName
                output_row("RFCarrierName") = temp_RFCarrierName
                'set SpaceNetwork
                If temp_table.TableName = "SpaceNetwork" Then
                    output_row("SpaceNetwork") = STRParameterToString(temp_row, "SpaceNetwork")
                End If
                ' Antenna types given in the file are marked CUSTOM False, so the link conversions
                ' add no assumption warning for them. Any other type goes to
                ' setSatelliteCustomAntenna, which marks the row CUSTOM True.
                If STRParameterToString(temp_row, "AntennaType") = "Omni/Non-directional" Then

                    output_row("AntennaPattern") = "Omnidirectional"
                    output_row("GainMaxdB") = temp_row("AntennaGain")
                    output_row("CUSTOM") = "False"

                ElseIf STRParameterToString(temp_row, "AntennaType") = "Isoflux" Then

                    output_row("AntennaPattern") = "Isoflux"
                    output_row("GainMaxdB") = temp_row("AntennaGain")
                    output_row("CUSTOM") = "False"

                Else
                    'set satellite antenna for MissionSpacecraft
                    If temp_table.TableName = "MissionSpacecraft" Then
                        ' Spacecraft antennas of other types are assigned by frequency band, and a
                        ' dialog is used only at high frequencies.
                        setSatelliteCustomAntenna(output_row, temp_Frequency, temp_row, temp_MissionSpacecraftName, temp_RFCarrierName)
                    End If

                    'set satellite antenna for SpaceNetworks
                    If temp_table.TableName = "SpaceNetwork" Then
                        ' The True argument sends every non-omni, non-isoflux space-network
                        ' antenna straight to the dialog, whatever its frequency.
                        setSatelliteCustomAntenna(output_row, temp_Frequency, temp_row, temp_MissionSpacecraftName, temp_RFCarrierName, True)
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns the CenterFrequency in Hz of the first matching link row. Constellation rows repeat
    ''' the same value, so the first match is enough. When nothing matches it returns 0, which falls
    ''' in none of the bands used by setSatelliteCustomAntenna.
    ''' </summary>
    Private Function getFrequencyFromLinkTable(ByVal MissionSpacecraft As String, ByVal RFCarrierName As String, ByVal linkTable As DataTable) As Double
        For i = 0 To linkTable.Rows.Count - 1
            If STRParameterToString(linkTable.Rows(i), "MissionSpacecraft") = MissionSpacecraft And STRParameterToString(linkTable.Rows(i), "RFCarrierName") = RFCarrierName Then
                Return DBLParameterToDBL(linkTable.Rows(i), "CenterFrequency")
            End If
        Next

        Return 0
    End Function

    ''' <summary>
    ''' CUSTOM is set to True first, so the conversions later warn that the antenna was assumed,
    ''' even when no band matches and the pattern stays blank. The frequency is in Hz. A spacecraft
    ''' carrier strictly between 2 and 2.4 GHz gets Omnidirectional, and one strictly between 6.5
    ''' and 9 GHz gets Isoflux; both keep the file gain. At 10.7 GHz and above the user picks the
    ''' pattern in a dialog. Example: 8.45e9 gives Isoflux, while 5e9 sets no pattern.
    ''' </summary>
    Private Sub setSatelliteCustomAntenna(ByRef AntennaRow As DataRow, ByVal frequency As Double, ByVal SATrow As DataRow, ByVal MissionSpacecraft As String, ByVal RFCarrierName As String, Optional ByVal isSpaceNetwork As Boolean = False)
        Dim msg As String
        AntennaRow("CUSTOM") = "True"

        'consider the different frequency range
        'S BAND
        If Not isSpaceNetwork Then
            If frequency > 2 * 10 ^ 9 And frequency < 2.4 * 10 ^ 9 Then
                AntennaRow("AntennaPattern") = "Omnidirectional"
                AntennaRow("GainMaxdB") = SATrow("AntennaGain")
            End If

            'X BAND
            If frequency > 6.5 * 10 ^ 9 And frequency < 9 * 10 ^ 9 Then
                AntennaRow("AntennaPattern") = "Isoflux"
                AntennaRow("GainMaxdB") = SATrow("AntennaGain")
            End If
        End If

        'Ka/Ku BAND
        If frequency >= 10.7 * 10 ^ 9 Or isSpaceNetwork Then
            'open form
            If Not isSpaceNetwork Then
                ' The message names the spacecraft and carrier. For a space network it also names
                ' the network, read from the antenna row already filled by the caller.
                msg = "Select Satellite Antenna" + vbCrLf + MissionSpacecraft + "  -  " + RFCarrierName
            End If
            If isSpaceNetwork Then
                msg = "Select Space Network Antenna" + vbCrLf + MissionSpacecraft + "  -  " + RFCarrierName + "  -  " + STRParameterToString(AntennaRow, "SpaceNetwork")
            End If

            ' The dialog is seeded with the frequency and the file gain. Only a Yes result copies
            ' its inputs; otherwise the pattern stays blank for this branch.
            Dim temp_form As New SFCGAntennaSubForm(msg, frequency, DBLParameterToDBL(SATrow, "AntennaGain"))
            temp_form.ShowDialog()
            If temp_form.DialogResult = DialogResult.Yes Then
                AntennaRow("AntennaPattern") = CType(temp_form.AntennaType.SelectedItem, String)

                ' Each pattern copies only the fields it uses. These are the same columns that
                ' SFCGtoLink_SatelliteAntenna and SFCGtoLink_SpaceNetworkAntenna read back for
                ' that pattern.
                Select Case STRParameterToString(AntennaRow, "AntennaPattern")

                    Case "Parabolic-S.672"
                        AntennaRow("Diameter") = FormatAndConstantModule.TextBoxToString(temp_form.Diameter.Text)
                        AntennaRow("GainMaxdB") = FormatAndConstantModule.TextBoxToString(temp_form.MaxGain.Text)
                        AntennaRow("Efficiency") = FormatAndConstantModule.TextBoxToString(temp_form.Efficiency.Text)
                        AntennaRow("LN") = FormatAndConstantModule.TextBoxToString(temp_form.LN.Text)
                        AntennaRow("Z") = FormatAndConstantModule.TextBoxToString(temp_form.Z.Text)
                        ' The LN combo overrides the typed LN for its first two entries, giving
                        ' -20 or -25. Any other selection keeps the value from the text box.
                        If temp_form.LNCombo.SelectedIndex = 0 Then
                            AntennaRow("LN") = "-20"
                        End If
                        If temp_form.LNCombo.SelectedIndex = 1 Then
                            AntennaRow("LN") = "-25"
                        End If
                        AntennaRow("Pointing") = temp_form.GetPointing

                    Case "Parabolic-S.672 Modified"
                        AntennaRow("Diameter") = FormatAndConstantModule.TextBoxToString(temp_form.Diameter.Text)
                        AntennaRow("GainMaxdB") = FormatAndConstantModule.TextBoxToString(temp_form.MaxGain.Text)
                        AntennaRow("Efficiency") = FormatAndConstantModule.TextBoxToString(temp_form.Efficiency.Text)
                        AntennaRow("LN") = FormatAndConstantModule.TextBoxToString(temp_form.LN.Text)
                        AntennaRow("LF") = FormatAndConstantModule.TextBoxToString(temp_form.LF.Text)
                        AntennaRow("Pointing") = temp_form.GetPointing

                    Case "Parabolic-S.672 Annex 1.1"
                        AntennaRow("Diameter") = FormatAndConstantModule.TextBoxToString(temp_form.Diameter.Text)
                        AntennaRow("GainMaxdB") = FormatAndConstantModule.TextBoxToString(temp_form.MaxGain.Text)
                        AntennaRow("Efficiency") = FormatAndConstantModule.TextBoxToString(temp_form.Efficiency.Text)
                        ' Annex 1.1 takes LN only from the combo, with a third choice of -30. With
                        ' no selection, LN stays blank.
                        If temp_form.LNCombo.SelectedIndex = 0 Then
                            AntennaRow("LN") = "-20"
                        End If
                        If temp_form.LNCombo.SelectedIndex = 1 Then
                            AntennaRow("LN") = "-25"
                        End If
                        If temp_form.LNCombo.SelectedIndex = 2 Then
                            AntennaRow("LN") = "-30"
                        End If
                        AntennaRow("Pointing") = temp_form.GetPointing

                    Case "User-Design"
                        Dim UserAngle As String = ""
                        Dim UserGain As String = ""
                        ' User-Design reads the angle and gain strings from the nested user-design
                        ' form, plus that form's own pointing value, instead of the parabolic
                        ' fields.
                        temp_form.UDAformObj.GetAngleGain(UserAngle, UserGain)
                        AntennaRow("UserAngle") = UserAngle
                        AntennaRow("UserGain") = UserGain
                        AntennaRow("GainMaxdB") = FormatAndConstantModule.TextBoxToString(temp_form.MaxGain.Text)
                        AntennaRow("UDAPointing") = temp_form.UDAformObj.GetPointing
                End Select
            End If
            ' The form is disposed whatever the dialog result was, after all values have been read
            ' from it.
            temp_form.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns the zero-based indexes, in table order, of partner rows whose MissionSpacecraft and
    ''' RFCarrierName both equal the given values. The indexes become Player 2 Index and later
    ''' select the row in Tables(1).
    ''' </summary>
    Private Function getGSorSNRows(ByVal table As DataTable, ByVal MissionSpacecraft As String, ByVal RFCarrierName As String) As List(Of Integer)
        Dim output As New List(Of Integer)
        For i = 0 To table.Rows.Count - 1
            If STRParameterToString(table.Rows(i), "MissionSpacecraft") = MissionSpacecraft And STRParameterToString(table.Rows(i), "RFCarrierName") = RFCarrierName Then

                ' check that the space network is on Earth if now is loaded VTVR link
                If table.TableName = "SpaceNetwork" Then
                    ' A space-network row must also have ReferenceBody exactly "Earth".
                    ' Ground-station rows are not filtered any further.
                    If STRParameterToString(table.Rows(i), "ReferenceBody") = "Earth" Then
                        output.Add(i)
                    End If

                    'push the ground stations as they are
                Else
                    output.Add(i)
                End If
            End If
        Next

        Return output
    End Function

#End Region

#Region "Functions_to_CONVERT_SFCG_in_VTVR-ITIR_table_&_dataset"

    ''' <summary>
    ''' Copies epoch, duration, step and the interference criteria into the first GeneralInfo row of
    ''' the target DataSet, which must already exist. An exception, such as a missing column, ends
    ''' the copy with no message and leaves the fields written so far.
    ''' </summary>
    Public Sub addGeneralInfo_SFCG(ByRef DSnew As DataSet, ByVal TimeFrameRow As DataRow, ByVal InterferenceCriteriaRow As DataRow)

        Try

            'General information
            Dim newRow As DataRow = DSnew.Tables("GeneralInfo").Rows(0)
            newRow("EpochDate") = TimeFrameRow("EPOCH DATE")
            newRow("EpochTime") = TimeFrameRow("EPOCH TIME")
            newRow("SimulationDuration") = TimeFrameRow("DURATION")
            newRow("SimulationStep") = TimeFrameRow("STEP")
            newRow("Io") = InterferenceCriteriaRow("Io")
            newRow("IoReferenceBW") = InterferenceCriteriaRow("BW")
            newRow("NoverI") = InterferenceCriteriaRow("No/Io")
            newRow("IoCriterion1") = InterferenceCriteriaRow("Criterion 1")
            ' Criterion 2 is copied only when it is non-blank, so a blank cell leaves the existing
            ' IoCriterion2 value unchanged.
            If STRParameterToString(InterferenceCriteriaRow, "Criterion 2") <> "" Then
                newRow("IoCriterion2") = InterferenceCriteriaRow("Criterion 2")
            End If
            newRow("ProtectionCriterion") = InterferenceCriteriaRow("Protection")
            newRow("IFICIoNo") = InterferenceCriteriaRow("Io/No")
            ' REC363 is always written as "False" for data from SFCG.
            newRow("REC363") = "False"

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the single VTVRLink row (row 0, which must exist) for the chosen victim link. Each
    ''' path converts the dynamics of both players, then the communication data, then the receiving
    ''' side's antenna: the satellite for UPLINK and FORWARD, the earth station for DOWNLINK, the
    ''' space network for RETURN. The communication step must come before the antenna step, because
    ''' the antenna code reads the Frequency it writes.
    ''' </summary>
    Public Sub addVTVRLink_SFCG(ByRef DSnew As DataSet, ByVal SFCGds As DataSet, ByVal SFCGLinkRow As DataRow, ByVal SatelliteAntennaTable As DataTable, ByRef warningList As List(Of String()))
        'write the SFCG Satellite row in the ITIR Satellite table
        Dim rowOut As DataRow = DSnew.Tables("VTVRLink").Rows(0)
        ' getLinksList writes Player 1 Index and Player 2 Index as plain integer text, and here
        ' they select the spacecraft row and the partner row.
        Dim SFCGSatellite As DataRow = SFCGds.Tables(0).Rows(CType(STRParameterToString(SFCGLinkRow, "Player 1 Index"), Integer))

        'write the SFCG Earth Stations (the data row is passed ByRef, cos can be a link between 2 ES)
        Dim SFCGEarthStation As DataRow = SFCGds.Tables(1).Rows(CType(STRParameterToString(SFCGLinkRow, "Player 2 Index"), Integer))

        If STRParameterToString(SFCGLinkRow, "Path") = "UPLINK" Then
            SFCGtoLink_SatelliteDynamics(SFCGLinkRow, SFCGSatellite, DSnew.Tables("GeneralInfo").Rows(0), rowOut, warningList)
            SFCGtoLink_EarthStationDynamics(SFCGLinkRow, SFCGEarthStation, rowOut, warningList)

            'com and satellite antenna
            SFCGtoLink_SATESCom(SFCGLinkRow, SFCGSatellite, SFCGEarthStation, rowOut, warningList)
            SFCGtoLink_SatelliteAntenna(SFCGLinkRow, SatelliteAntennaTable, rowOut, warningList)

        ElseIf STRParameterToString(SFCGLinkRow, "Path") = "DOWNLINK" Then
            SFCGtoLink_SatelliteDynamics(SFCGLinkRow, SFCGSatellite, DSnew.Tables("GeneralInfo").Rows(0), rowOut, warningList)
            SFCGtoLink_EarthStationDynamics(SFCGLinkRow, SFCGEarthStation, rowOut, warningList)

            'com and earth stations antenna
            SFCGtoLink_SATESCom(SFCGLinkRow, SFCGSatellite, SFCGEarthStation, rowOut, warningList)
            ' The earth-station diameter is derived from the Frequency that SFCGtoLink_SATESCom
            ' wrote on the line above.
            SFCGtoLink_EarthStationAntenna(SFCGLinkRow, SFCGEarthStation, rowOut)

        ElseIf STRParameterToString(SFCGLinkRow, "Path") = "FORWARD" Then
            SFCGtoLink_SatelliteDynamics(SFCGLinkRow, SFCGSatellite, DSnew.Tables("GeneralInfo").Rows(0), rowOut, warningList)
            SFCGtoLink_SpaceNetworkDynamics(SFCGLinkRow, SFCGEarthStation, rowOut)

            'com and satellite (VICTIM) antenna
            SFCGtoLink_SpaceNetworkCom(SFCGLinkRow, SFCGSatellite, SFCGEarthStation, rowOut, warningList)
            SFCGtoLink_SatelliteAntenna(SFCGLinkRow, SatelliteAntennaTable, rowOut, warningList)

        ElseIf STRParameterToString(SFCGLinkRow, "Path") = "RETURN" Then
            SFCGtoLink_SatelliteDynamics(SFCGLinkRow, SFCGSatellite, DSnew.Tables("GeneralInfo").Rows(0), rowOut, warningList)
            SFCGtoLink_SpaceNetworkDynamics(SFCGLinkRow, SFCGEarthStation, rowOut)

            'com and space network antenna
            SFCGtoLink_SpaceNetworkCom(SFCGLinkRow, SFCGSatellite, SFCGEarthStation, rowOut, warningList)
            SFCGtoLink_SpaceNetworkAntenna(SFCGLinkRow, SatelliteAntennaTable, rowOut, warningList)
        End If

    End Sub

    ''' <summary>
    ''' Writes one ITIRLink row per interferer. Element 0 of each InterfererList entry is a row
    ''' index into SFCGLinkTable. For each path the transmitting side's antenna is converted: the
    ''' earth station for UPLINK, the satellite for DOWNLINK and RETURN, the space network for
    ''' FORWARD. Existing rows beyond the interferer count are left untouched, and
    ''' NumberOfInterferers records how many rows apply.
    ''' </summary>
    Public Sub addITIRLink_SFCG(ByRef DSnew As DataSet, ByVal SFCGds As DataSet, ByVal InterfererList As List(Of String()), ByVal SFCGLinkTable As DataTable, ByVal SatelliteAntennaTable As DataTable, ByVal Path As String, ByRef warningList As List(Of String()))

        'write the SFCG Satellite row in the ITIR Satellite table
        Dim SFCGSatellite As DataRow
        Dim SFCGEarthStation As DataRow
        Dim SFCGLinkRow As DataRow
        Dim AVGAnomaly As Double

        'for each interferer, write a row into the ITIRLink table
        For i = 0 To InterfererList.Count - 1

            ' A row is added only when the table has fewer than i+1 rows, so repeated calls
            ' overwrite earlier rows in place.
            If DSnew.Tables("ITIRLink").Rows.Count < i + 1 Then DSnew.Tables("ITIRLink").Rows.Add()
            Dim rowOut As DataRow = DSnew.Tables("ITIRLink").Rows(i)

            Dim GeneralInforRow As DataRow = DSnew.Tables("GeneralInfo").Rows(0)
            ' Player 1 Index and Player 2 Index of the selected link choose the spacecraft row and
            ' the station or network row, as in addVTVRLink_SFCG.
            SFCGLinkRow = SFCGLinkTable.Rows(CType(InterfererList(i)(0), Integer))
            SFCGSatellite = SFCGds.Tables(0).Rows(CType(STRParameterToString(SFCGLinkRow, "Player 1 Index"), Integer))
            SFCGEarthStation = SFCGds.Tables(1).Rows(CType(STRParameterToString(SFCGLinkRow, "Player 2 Index"), Integer))

            AVGAnomaly = DBLParameterToDBL(SFCGLinkTable.Rows(CType(InterfererList(i)(0), Integer)), "Anomaly")

            ' A Subset ID is written only when more than one interferer is converted. With a
            ' single interferer, the SubsetID column keeps whatever value it had.
            If STRParameterToString(SFCGLinkRow, "Subset ID") <> "" And InterfererList.Count > 1 Then
                rowOut("SubsetID") = STRParameterToString(SFCGLinkRow, "Subset ID")
            End If

            ' if the VTVR "victim" is the SFCG "player 1", the link has to be considered. insert row if victim isn't player 1
            If Path = "UPLINK" Then
                SFCGtoLink_SatelliteDynamics(SFCGLinkRow, SFCGSatellite, GeneralInforRow, rowOut, warningList)
                SFCGtoLink_EarthStationDynamics(SFCGLinkRow, SFCGEarthStation, rowOut, warningList)
                SFCGtoLink_SATESCom(SFCGLinkRow, SFCGSatellite, SFCGEarthStation, rowOut, warningList)

                'UPLINK (get ES antenna)
                SFCGtoLink_EarthStationAntenna(SFCGLinkRow, SFCGEarthStation, rowOut)

            ElseIf Path = "DOWNLINK" Then
                SFCGtoLink_SatelliteDynamics(SFCGLinkRow, SFCGSatellite, GeneralInforRow, rowOut, warningList)
                SFCGtoLink_EarthStationDynamics(SFCGLinkRow, SFCGEarthStation, rowOut, warningList)
                SFCGtoLink_SATESCom(SFCGLinkRow, SFCGSatellite, SFCGEarthStation, rowOut, warningList)

                'DOWNLINK (get Sat antenna)
                SFCGtoLink_SatelliteAntenna(SFCGLinkRow, SatelliteAntennaTable, rowOut, warningList)

            ElseIf Path = "FORWARD" Then
                SFCGtoLink_SatelliteDynamics(SFCGLinkRow, SFCGSatellite, GeneralInforRow, rowOut, warningList)
                SFCGtoLink_SpaceNetworkDynamics(SFCGLinkRow, SFCGEarthStation, rowOut)
                SFCGtoLink_SpaceNetworkCom(SFCGLinkRow, SFCGSatellite, SFCGEarthStation, rowOut, warningList)

                'FORWARD (get space network antenna)
                SFCGtoLink_SpaceNetworkAntenna(SFCGLinkRow, SatelliteAntennaTable, rowOut, warningList)

            ElseIf Path = "RETURN" Then
                SFCGtoLink_SatelliteDynamics(SFCGLinkRow, SFCGSatellite, GeneralInforRow, rowOut, warningList)
                SFCGtoLink_SpaceNetworkDynamics(SFCGLinkRow, SFCGEarthStation, rowOut)
                SFCGtoLink_SpaceNetworkCom(SFCGLinkRow, SFCGSatellite, SFCGEarthStation, rowOut, warningList)

                'RETURN (get Sat antenna)
                SFCGtoLink_SatelliteAntenna(SFCGLinkRow, SatelliteAntennaTable, rowOut, warningList)

            End If

        Next

        ' The count is stored as text, like every other field in the target rows.
        DSnew.Tables("GeneralInfo").Rows(0)("NumberOfInterferers") = InterfererList.Count.ToString
    End Sub

    ''' <summary>
    ''' Counts header cells across sheet row 1, from column A up to the first blank, e.g. A1 to L1
    ''' filled gives 12. readOneSheet ignores any columns after a blank header.
    ''' </summary>
    Private Function getNumberOfCol(ByVal WorkSheetObj As Microsoft.Office.Interop.Excel.Worksheet) As Integer

        Dim cond As Boolean = True
        Dim counter As Integer = 1
        While cond
            If WorkSheetObj.Cells(1, counter).text <> "" Then
                counter += 1
            Else
                cond = False
            End If
        End While
        Return counter - 1

    End Function

#End Region

#Region "Functions_for_ERROR_&_WARNING_CHECKS_in_SFCG_DataSet"

    ''' <summary>
    ''' Runs the spacecraft checks on every row of Tables(0). It then runs the earth-station checks
    ''' (UPLINK, DOWNLINK) or the space-network checks (FORWARD, RETURN) on every row of Tables(1),
    ''' appending [code, message] pairs to errorList. Returns True only when errorList is empty at
    ''' the end, so a list that already held entries gives False even if this data set adds none.
    ''' </summary>
    Public Function checkFatalErrorSFCG(ByVal SFCGds As DataSet, ByVal Path As String, ByVal Type As String, ByRef errorList As List(Of String())) As Boolean

        'Satellite check
        Dim i As Integer
        Dim j As Integer

        For i = 0 To SFCGds.Tables(0).Rows.Count - 1
            checkErrorSat(SFCGds.Tables(0).Rows(i), errorList, Path, Type)
        Next

        'used to check SN or GS table
        For j = 0 To SFCGds.Tables(1).Rows.Count - 1
            Dim SFCGEarthStationSpaceNetwork As DataRow = SFCGds.Tables(1).Rows(j)

            ' With any other Path, neither partner check runs and only the spacecraft rules apply.
            If Path = "UPLINK" Or Path = "DOWNLINK" Then
                checkErrorES(SFCGEarthStationSpaceNetwork, errorList, Path, Type)
            End If
            If Path = "FORWARD" Or Path = "RETURN" Then
                checkErrorSpaceNetwork(SFCGEarthStationSpaceNetwork, errorList, Path, Type)
            End If
        Next

        'generate outcome
        If errorList.Count = 0 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Adds one entry per failed rule, each with a code and a "spacecraft:carrier:field" message,
    ''' so one row can add several entries. The codes cover orbit type (201), NonGeo orbit values
    ''' and their consistency (202 to 204), inclination (205), Geo longitude (206), frequencies and
    ''' their consistency (207), and path-dependent gain and power (208). A number must pass both
    ''' checkNumberCell and checkDSValue with the operator and bounds given.
    ''' </summary>
    Private Sub checkErrorSat(ByVal SATrow As DataRow, ByRef errorList As List(Of String()), ByVal Path As String, ByVal Type As String)

        Dim ValueUnit As String = ""
        Dim temp_MissionSpacecraftName As String = STRParameterToString(SATrow, "MissionSpacecraft")
        Dim temp_RFCarrierName As String = STRParameterToString(SATrow, "RFCarrierName")

        ' general check
        If STRParameterToString(SATrow, "OrbitType") <> "NonGeo" And STRParameterToString(SATrow, "OrbitType") <> "Geo" Then
            errorList.Add(({"201", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Orbit Type=" + "N/A"}))
        End If

        ' Only the exact strings NonGeo and Geo are valid. Any other value, blank included, is
        ' reported above and then falls into the Else branch, where OrbitLongitude is also
        ' checked.
        If STRParameterToString(SATrow, "OrbitType") = "NonGeo" Then
            If Not checkNumberCell(SATrow, "Apogee") Or Not checkDSValue(SATrow, "Apogee", ">", 0, "00.0", ValueUnit) Then
                errorList.Add(({"202", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Apogee=" + "N/A"}))
            End If
            If Not checkNumberCell(SATrow, "Perigee") Or Not checkDSValue(SATrow, "Perigee", ">", 0, "00.0", ValueUnit) Then
                errorList.Add(({"203", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Perigee=" + "N/A"}))
            End If
            ' Eccentricity uses the two-bound operator "=<>=" with 0 and 1. MeanAltitude must be
            ' at least 0, while apogee and perigee must be above 0.
            If Not checkNumberCell(SATrow, "Eccentricity") Or Not checkDSValue(SATrow, "Eccentricity", "=<>=", 0, 1, "00.0", ValueUnit) Then
                errorList.Add(({"204", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Eccentricity=" + "N/A"}))
            End If
            If Not checkNumberCell(SATrow, "MeanAltitude") Or Not checkDSValue(SATrow, "MeanAltitude", ">=", 0, "00.0", ValueUnit) Then
                errorList.Add(({"204", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Mean Altitude=" + "N/A"}))
            End If

            ' find inconsistent eccentricity or mean altitude
            If checkNumberCell(SATrow, "Apogee") And checkDSValue(SATrow, "Apogee", ">", 0, "00.0", ValueUnit) And
                checkNumberCell(SATrow, "Perigee") And checkDSValue(SATrow, "Perigee", ">", 0, "00.0", ValueUnit) And
                checkNumberCell(SATrow, "Eccentricity") And checkDSValue(SATrow, "Eccentricity", "=<>=", 0, 1, "00.0", ValueUnit) And
                checkNumberCell(SATrow, "MeanAltitude") And checkDSValue(SATrow, "MeanAltitude", ">=", 0, "00.0", ValueUnit) Then

                ' get data
                Dim e As Double = DBLParameterToDBL(SATrow, "Eccentricity")
                ' These consistency tests run only when all four values passed the checks above,
                ' so a bad cell is not reported a second time as an inconsistency. The Apogee
                ' value is used as rp and the Perigee value as ra. The eccentricity from
                ' ComputeEccentricity must be within 0.0001 of the Eccentricity cell.
                Dim rp As Double = DBLParameterToDBL(SATrow, "Apogee")
                Dim ra As Double = DBLParameterToDBL(SATrow, "Perigee")
                Dim sma As Double = ComputeSemiMajorAxis(rp, ra)

                ' check eccentricity
                If Abs(ComputeEccentricity(rp, sma) - e) > 0.0001 Then
                    errorList.Add(({"204", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Eccentricity, Apogee and Perigee=" + "N/A"}))
                End If

                'check mean altitude
                Dim alt As Double = DBLParameterToDBL(SATrow, "MeanAltitude")
                ' Mean altitude must match the apogee and perigee average within 0.0001. For example,
                ' 800 and 600 require 700.
                If Abs((rp + ra) / 2 - alt) > 0.0001 Then
                    errorList.Add(({"204", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Apogee, Perigee and Mean Altitude=" + "N/A"}))
                End If
            End If

            'check inclination on the satellite
            If Not checkNumberCell(SATrow, "Inclination") Then
                ' Inclination only has to be numeric, and no range is enforced.
                errorList.Add(({"205", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Inclination (deg)=" + "UNKNOWN"}))
            End If
        Else
            ' Geo rows, and rows with an invalid orbit type, need only a numeric OrbitLongitude
            ' here. A missing inclination is handled in the dynamics conversion with an assumption
            ' of 0.
            If Not checkNumberCell(SATrow, "OrbitLongitude") Then
                errorList.Add(({"206", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Geo:Orbit Long=" + "UNKNOWN"}))
            End If
        End If

        ' check frequencies
        If Not checkNumberCell(SATrow, "CenterFrequency") Or Not checkDSValue(SATrow, "CenterFrequency", ">", 0, "#############0.0#####", ValueUnit) Then
            ' All four frequency values, in MHz, must be numeric and above 0.
            errorList.Add(({"207", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Center Freq (MHz)=" + "N/A"}))
        End If
        If Not checkNumberCell(SATrow, "Bandwidth") Or Not checkDSValue(SATrow, "Bandwidth", ">", 0, "#############0.0#####", ValueUnit) Then
            errorList.Add(({"207", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":BW (MHz)=" + "N/A"}))
        End If
        If Not checkNumberCell(SATrow, "FrequencyMin") Or Not checkDSValue(SATrow, "FrequencyMin", ">", 0, "#############0.0#####", ValueUnit) Then
            errorList.Add(({"207", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Freq Min (MHz)=" + "N/A"}))
        End If
        If Not checkNumberCell(SATrow, "FrequencyMax") Or Not checkDSValue(SATrow, "FrequencyMax", ">", 0, "#############0.0#####", ValueUnit) Then
            errorList.Add(({"207", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Freq Max (MHz)=" + "N/A"}))
        End If

        ' find inconsistent frequency
        If checkNumberCell(SATrow, "CenterFrequency") And checkDSValue(SATrow, "CenterFrequency", ">", 0, "#############0.0#####", ValueUnit) And
            checkNumberCell(SATrow, "Bandwidth") And checkDSValue(SATrow, "Bandwidth", ">", 0, "#############0.0#####", ValueUnit) And
            checkNumberCell(SATrow, "FrequencyMin") And checkDSValue(SATrow, "FrequencyMin", ">", 0, "#############0.0#####", ValueUnit) And
            checkNumberCell(SATrow, "FrequencyMax") And checkDSValue(SATrow, "FrequencyMax", ">", 0, "#############0.0#####", ValueUnit) Then

            ' get data
            Dim cf As Double = DBLParameterToDBL(SATrow, "CenterFrequency")
            Dim bw As Double = DBLParameterToDBL(SATrow, "Bandwidth")
            Dim freqMin As Double = DBLParameterToDBL(SATrow, "FrequencyMin")
            Dim freqMax As Double = DBLParameterToDBL(SATrow, "FrequencyMax")

            ' The band edges must equal the center plus or minus half the bandwidth, within
            ' 0.0001. Example: center 2200 and bandwidth 4 require a minimum of 2198 and a maximum
            ' of 2202.
            If Abs(cf + bw / 2 - freqMax) > 0.0001 Or Abs(cf - bw / 2 - freqMin) > 0.0001 Then
                errorList.Add(({"207", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":BW, Center Freq, Freq Min and Freq Max=" + "N/A"}))
            End If
        End If

        'check for param dependent of path and type
        If Path = "UPLINK" Then
            ' On UPLINK the spacecraft receives, so only a victim needs its gain. On DOWNLINK it
            ' transmits, and for either type it needs gain plus at least one of TXPower and SPD.
            If Type = "VICTIM" Then
                'MissionSpacecraft as RX
                If Not checkNumberCell(SATrow, "AntennaGain") Then
                    errorList.Add(({"208", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":RX Ant Gain (dBi)=" + "UNKNOWN"}))
                End If
            End If

        ElseIf Path = "DOWNLINK" Then
            'MissionSpacecraft as TX

            If Not checkNumberCell(SATrow, "AntennaGain") Then
                errorList.Add(({"208", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":TX Ant Gain (dBi)=" + "UNKNOWN"}))
            End If

            ' This is an error only when both values are missing. setPowerDensity derives
            ' whichever one is blank from the other.
            If Not checkNumberCell(SATrow, "TXPower") And Not checkNumberCell(SATrow, "SPD") Then
                errorList.Add(({"208", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Power and SPD are UNKNOWN"}))
            End If

        End If

    End Sub

    ''' <summary>
    ''' Earth stations follow the same rules as spacecraft. On DOWNLINK a victim station receives
    ''' and needs its gain. On UPLINK every station transmits and needs gain plus TXPower or SPD
    ''' (code 209). The messages add the abbreviation so stations of the same carrier can be told
    ''' apart.
    ''' </summary>
    Private Sub checkErrorES(ByVal GSrow As DataRow, ByRef errorList As List(Of String()), ByVal Path As String, ByVal Type As String)

        Dim temp_MissionSpacecraftName As String = STRParameterToString(GSrow, "MissionSpacecraft")
        Dim temp_RFCarrierName As String = STRParameterToString(GSrow, "RFCarrierName")
        Dim temp_Abbreviation As String = STRParameterToString(GSrow, "Abbreviation")

        'check for param dependent of path and type
        If Path = "DOWNLINK" Then
            If Type = "VICTIM" Then
                'Earth Station as RX
                If Not checkNumberCell(GSrow, "AntennaGain") Then
                    errorList.Add(({"208", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_Abbreviation + ":RX Ant Gain (dBi)=" + "UNKNOWN"}))
                End If
            End If
        ElseIf Path = "UPLINK" Then
            'Earth Station as TX
            If Not checkNumberCell(GSrow, "AntennaGain") Then
                errorList.Add(({"208", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_Abbreviation + ":TX Ant Gain (dBi)=" + "UNKNOWN"}))
            End If

            If Not checkNumberCell(GSrow, "TXPower") And Not checkNumberCell(GSrow, "SPD") Then
                errorList.Add(({"209", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_Abbreviation + ":Power and SPD are UNKNOWN"}))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Space-network rows always need a numeric longitude and inclination. After that, RETURN (the
    ''' network receives) and FORWARD (the network transmits) apply the same gain and power rules as
    ''' for earth stations.
    ''' </summary>
    Private Sub checkErrorSpaceNetwork(ByVal SNrow As DataRow, ByRef errorList As List(Of String()), ByVal Path As String, ByVal Type As String)

        Dim temp_MissionSpacecraftName As String = STRParameterToString(SNrow, "MissionSpacecraft")
        Dim temp_RFCarrierName As String = STRParameterToString(SNrow, "RFCarrierName")
        Dim temp_SpaceNetwork As String = STRParameterToString(SNrow, "SpaceNetwork")

        'check for error: Dynamic (Geo Long and Inclination) Com -> Frequency -> AntennaGain and TXPower/SPD
        If Not checkNumberCell(SNrow, "OrbitLongitude") Then
            errorList.Add(({"206", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_SpaceNetwork + ":Geo:Orbit Long=" + "UNKNOWN"}))
        End If
        If Not checkNumberCell(SNrow, "Inclination") Then
            errorList.Add(({"205", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_SpaceNetwork + ":Inclination (deg)=" + "UNKNOWN"}))
        End If

        'check for param dependent of path and type
        If Path = "RETURN" Then
            'Space Network as RX
            If Type = "VICTIM" Then
                If Not checkNumberCell(SNrow, "AntennaGain") Then
                    errorList.Add(({"208", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_SpaceNetwork + ":RX Ant Gain (dBi)=" + "UNKNOWN"}))
                End If
            End If
        ElseIf Path = "FORWARD" Then
            'Space Network as TX
            If Not checkNumberCell(SNrow, "AntennaGain") Then
                errorList.Add(({"208", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_SpaceNetwork + ":TX Ant Gain (dBi)=" + "UNKNOWN"}))
            End If

            ' The FORWARD schema from InitSFCG_SN_TX has no SPD column, so checkNumberCell on SPD
            ' fails through its caught exception, and only TXPower can satisfy this rule.
            If Not checkNumberCell(SNrow, "TXPower") And Not checkNumberCell(SNrow, "SPD") Then
                errorList.Add(({"209", "ERROR: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_SpaceNetwork + ":Power and SPD are UNKNOWN"}))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True when the cell holds a number. It accepts d, D, e or E as the exponent marker
    ''' and a comma as the decimal point. The text is split on E and each part is parsed with en-US
    ''' Float rules, e.g. "1,5e8" becomes "1.5E8", which splits into "1.5" and "8", both valid. A
    ''' blank cell, more than one exponent marker, or a missing column (caught as an exception)
    ''' returns False.
    ''' </summary>
    Private Function checkNumberCell(ByVal row As DataRow, ByVal fieldname As String) As Boolean
        Try
            If row(fieldname).ToString() <> "" Then
                Dim correctDouble As Double
                ' Replacing commas means a thousands separator is read as a decimal point, so
                ' "1,000" is accepted and read as 1.000.
                Dim temp() As String = row(fieldname).ToString().Replace("d", "E").Replace("e", "E").Replace("D", "E").Replace(",", ".").Split("E".ToCharArray())
                If temp.Count() = 2 Then
                    ' in the case of 1.0E+8
                    If Not Double.TryParse(temp(0), Globalization.NumberStyles.Float, FormatAndConstantModule.culture_enUS, correctDouble) Then Return False
                    If Not Double.TryParse(temp(1), Globalization.NumberStyles.Float, FormatAndConstantModule.culture_enUS, correctDouble) Then Return False
                ElseIf temp.Count() = 1 Then
                    ' in the case of 1.0e8
                    If Not Double.TryParse(temp(0), Globalization.NumberStyles.Float, FormatAndConstantModule.culture_enUS, correctDouble) Then Return False
                Else
                    ' Three or more parts means several exponent markers, e.g. "1E2E3", which is
                    ' not a number.
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Returns True when CType can convert the cell to Boolean. A blank string, DBNull, or text
    ''' such as "yes" raises an exception and gives False. The converted value is discarded; callers
    ''' read the value separately with STRParameterToBOOLEAN.
    ''' </summary>
    Private Function checkBooleanCell(ByVal row As DataRow, ByVal fieldname As String) As Boolean
        Try
            Dim temp As Boolean = CType(row(fieldname), Boolean)
        Catch ex As Exception
            'any error in cell conversion determine wrong conversion
            Return False
        End Try

        'if no error, the conversion is succeeded
        Return True

    End Function

    ''' <summary>
    ''' Writes the spacecraft orbit into the RX or TX block of newLinkRow. Column names are built by
    ''' prefixing Type, e.g. "RXSemiMajorAxis". NonGeo spacecraft and inclined Geo spacecraft become
    ''' SAT players with orbital elements. Geo spacecraft with zero or unreadable inclination become
    ''' GSO players at the file longitude. Assumptions go to warningList. Any exception is shown in
    ''' a popup, and the row keeps whatever was written before it.
    ''' </summary>
    Private Sub SFCGtoLink_SatelliteDynamics(ByVal SFCGLinkRow As DataRow, ByVal SATrow As DataRow, ByVal newGeneralInfoRow As DataRow, ByRef newLinkRow As DataRow, ByRef warningList As List(Of String()))
        Try
            Dim Type As String = ""
            Dim temp_MissionSpacecraftName As String
            Dim temp_RFCarrierName As String

            ' The spacecraft is RX on UPLINK and FORWARD and TX on DOWNLINK and RETURN, matching
            ' the way getLinksList picked the RXTemperature side.
            If STRParameterToString(SFCGLinkRow, "Path") = "UPLINK" Then
                Type = "RX"
            End If

            If STRParameterToString(SFCGLinkRow, "Path") = "DOWNLINK" Then
                Type = "TX"
            End If

            If STRParameterToString(SFCGLinkRow, "Path") = "FORWARD" Then
                Type = "RX"
            End If

            If STRParameterToString(SFCGLinkRow, "Path") = "RETURN" Then
                Type = "TX"
            End If

            temp_MissionSpacecraftName = STRParameterToString(SATrow, "MissionSpacecraft")
            temp_RFCarrierName = STRParameterToString(SATrow, "RFCarrierName")

            ' if total sat is blank, the total sat is set 1 and not considered an error 
            If STRParameterToBOOLEAN(SFCGLinkRow, "WarningTotalSat") Then
                ' Assumption warnings carry a blank code made of four spaces. Only the
                ' coordination-flag warning below has a numeric code.
                warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Total Sat= 1"})
            End If

            ' player IDs
            newLinkRow(Type + "PlayerID") = STRParameterToString(SFCGLinkRow, "Player 1 ID")

            ' the flag SufficientDataForCoordination is not considered
            If Not STRParameterToBOOLEAN(SATrow, "SufficientInfoForCoordination") Then
                ' This is information only: the data is converted either way.
                warningList.Add({"101", "WARNING - INFO: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Sufficient Info For Coordination=FALSE"})
            End If

            If STRParameterToString(SATrow, "OrbitType") = "NonGeo" Then
                newLinkRow(Type + "PlayerType") = "SAT"
                Dim apogee As Double = DBLParameterToDBL(SATrow, "Apogee")
                Dim perigee As Double = DBLParameterToDBL(SATrow, "Perigee")

                ' The semi-major axis is the constant 6378.1366 plus the mean of apogee and
                ' perigee. The eccentricity is the apogee radius divided by that, minus one.
                ' Example: apogee 800 and perigee 600 give "7078.137" and 100/7078.1366, written
                ' as "0.0141".
                Dim semimajoraxis As Double = 6378.1366 + (apogee + perigee) / 2
                Dim eccentricity As Double = (apogee + 6378.1366) / semimajoraxis - 1

                newLinkRow(Type + "SemiMajorAxis") = semimajoraxis.ToString("###########0.000", FormatAndConstantModule.culture_enUS)
                newLinkRow(Type + "Eccentricity") = eccentricity.ToString("0.0000", FormatAndConstantModule.culture_enUS)

                newLinkRow(Type + "Inclination") = SATrow("Inclination")
                ' An unreadable SunSync cell is treated as not sun-synchronous, with right
                ' ascension 0 at the simulation epoch and a warning. A readable False sets the
                ' same values without the warning.
                If checkBooleanCell(SATrow, "SunSync") Then

                    If Not STRParameterToBOOLEAN(SATrow, "SunSync") Then
                        newLinkRow(Type + "RightAscension") = "0.0"
                        newLinkRow(Type + "EpochDate") = newGeneralInfoRow("EpochDate")
                        newLinkRow(Type + "EpochTime") = newGeneralInfoRow("EpochTime")
                        newLinkRow(Type + "SSO") = "False"
                    Else
                        'set SSO param
                        newLinkRow(Type + "SSO") = "True"
                        'set epoch time and date (this value can be set using the SunAngle and SFCGLink)
                        If checkNumberCell(SATrow, "SunAngle") Then
                            ' The sun angle in degrees becomes a time of day at 15 degrees per
                            ' hour, written as hh:mm:ss. Example: 97.5 gives 23400 s, which is
                            ' 06:30:00.
                            Dim sunAngleSec As Double = DBLParameterToDBL(SATrow, "SunAngle") / 360 * 24 * 3600
                            Dim hh As Double = Floor(sunAngleSec / 3600)
                            Dim mm As Double = Floor((sunAngleSec - (hh * 3600)) / 60)
                            Dim ss As Double = sunAngleSec - (hh * 3600) - (mm * 60)
                            newLinkRow(Type + "MLTAN") = hh.ToString("00") + ":" + mm.ToString("00") + ":" + ss.ToString("00")
                        Else
                            ' if MLTAN reference is given, is inserted, otherwise set right ascension =0
                            If STRParameterToString(SFCGLinkRow, "MLTANreference") <> "N/A" Then
                                ' Without a usable SunAngle, any MLTANreference other than "N/A",
                                ' blank included, is copied as the MLTAN with a warning. Only
                                ' "N/A" falls back to right ascension 0 with SSO False.
                                warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Sun Sync:MLTAN=" + STRParameterToString(SFCGLinkRow, "MLTANreference")})
                                newLinkRow(Type + "MLTAN") = STRParameterToString(SFCGLinkRow, "MLTANreference")
                            Else
                                newLinkRow(Type + "RightAscension") = "0.0"
                                newLinkRow(Type + "EpochDate") = newGeneralInfoRow("EpochDate")
                                newLinkRow(Type + "EpochTime") = newGeneralInfoRow("EpochTime")
                                newLinkRow(Type + "SSO") = "False"
                                warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Sun Sync:Right Ascension=" + "0.0"})
                            End If
                        End If
                    End If
                Else
                    newLinkRow(Type + "RightAscension") = "0.0"
                    newLinkRow(Type + "EpochDate") = newGeneralInfoRow("EpochDate")
                    newLinkRow(Type + "EpochTime") = newGeneralInfoRow("EpochTime")
                    newLinkRow(Type + "SSO") = "False"
                    warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":NonGeo:Sun Sync=FALSE"})
                End If

                ' The argument of perigee is fixed at 0 and the mean anomaly comes from the link
                ' row, so the members of a constellation differ only in anomaly.
                newLinkRow(Type + "PerigeeArgument") = "0.0"

                ' ALWAYS add a warning for Constellation (create more than 1 row in the table)
                If STRParameterToBOOLEAN(SFCGLinkRow, "isConstellation") Then
                    warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Anomaly=" + STRParameterToString(SFCGLinkRow, "Anomaly")})
                End If
                newLinkRow(Type + "MeanAnomaly") = STRParameterToString(SFCGLinkRow, "Anomaly")
                ' MinimumRange is written only for the TX player.
                If Type = "TX" Then newLinkRow(Type + "MinimumRange") = "0.0"

            ElseIf STRParameterToString(SATrow, "OrbitType") = "Geo" Then
                'check if inclination = 0
                If checkNumberCell(SATrow, "Inclination") Then
                    ' An inclination of exactly zero keeps the spacecraft geostationary at its
                    ' file longitude. Any other value gives an inclined circular SAT orbit with
                    ' the fixed semi-major axis below, zero eccentricity, and the same right
                    ' ascension and epoch defaults as NonGeo.
                    If DBLParameterToDBL(SATrow, "Inclination") = 0 Then
                        newLinkRow(Type + "PlayerType") = "GSO"
                        newLinkRow(Type + "Longitude") = SATrow("OrbitLongitude")
                    Else
                        newLinkRow(Type + "PlayerType") = "SAT"
                        newLinkRow(Type + "SemiMajorAxis") = 42164.1366.ToString("##########0.0###", FormatAndConstantModule.culture_enUS)
                        newLinkRow(Type + "Eccentricity") = "0.0"
                        newLinkRow(Type + "Inclination") = SATrow("Inclination")
                        newLinkRow(Type + "RightAscension") = "0.0"
                        newLinkRow(Type + "EpochDate") = newGeneralInfoRow("EpochDate")
                        newLinkRow(Type + "EpochTime") = newGeneralInfoRow("EpochTime")
                        newLinkRow(Type + "SSO") = "False"
                        newLinkRow(Type + "PerigeeArgument") = "0.0"

                        ' ALWAYS add a warning for Constellation (create more than 1 row in the table)
                        If STRParameterToBOOLEAN(SFCGLinkRow, "isConstellation") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Anomaly=" + STRParameterToString(SFCGLinkRow, "Anomaly")})
                        End If
                        newLinkRow(Type + "MeanAnomaly") = STRParameterToString(SFCGLinkRow, "Anomaly")
                        If Type = "TX" Then newLinkRow(Type + "MinimumRange") = "0.0"
                    End If
                Else
                    ' A non-numeric inclination is assumed to be 0, so the spacecraft stays GSO
                    ' and a warning is added.
                    newLinkRow(Type + "PlayerType") = "GSO"
                    newLinkRow(Type + "Longitude") = SATrow("OrbitLongitude")
                    warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Geo:Inclination=" + "0.0"})
                End If


            End If
        Catch ex As Exception
            Dim a As New MsgPopUp("WARNING  |  SFCG SATELLITE DYNAMICS CONVERSION" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The space network is the TX player on FORWARD and the RX player on RETURN. It is always a
    ''' GSO at its OrbitLongitude, identified by the link's Player 2 ID, e.g. "SN2". Its Inclination
    ''' is required by checkErrorSpaceNetwork but is not written here. Any exception is shown in a
    ''' popup.
    ''' </summary>
    Private Sub SFCGtoLink_SpaceNetworkDynamics(ByVal SFCGLinkRow As DataRow, ByVal SNrow As DataRow, ByRef newLinkRow As DataRow)
        Try
            Dim Type As String = ""
            If STRParameterToString(SFCGLinkRow, "Path") = "FORWARD" Then
                Type = "TX"
            End If
            If STRParameterToString(SFCGLinkRow, "Path") = "RETURN" Then
                Type = "RX"
            End If

            'Player IDs
            newLinkRow(Type + "PlayerID") = STRParameterToString(SFCGLinkRow, "Player 2 ID")
            'define player type (as spacecraft)
            newLinkRow(Type + "PlayerType") = "GSO"

            'geo dynamics
            newLinkRow(Type + "Longitude") = SNrow("OrbitLongitude")
        Catch ex As Exception
            Dim a As New MsgPopUp("WARNING  |  SFCG SPACE NETWORK DYNAMICS CONVERSION" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The earth station is TX on UPLINK and RX on DOWNLINK, and is identified by the link's Player
    ''' 2 ID. Altitude and minimum elevation are written as 0. Any exception is shown in a popup,
    ''' and the fields written before it remain.
    ''' </summary>
    Private Sub SFCGtoLink_EarthStationDynamics(ByVal SFCGLinkRow As DataRow, ByVal ESrow As DataRow, ByRef newLinkRow As DataRow, ByRef warningList As List(Of String()))
        Try
            Dim temp_MissionSpacecraftName As String = STRParameterToString(ESrow, "MissionSpacecraft")
            Dim temp_RFCarrierName As String = STRParameterToString(ESrow, "RFCarrierName")
            Dim newID As String = STRParameterToString(SFCGLinkRow, "Player 2 ID")
            Dim Type As String = ""
            If STRParameterToString(SFCGLinkRow, "Path") = "UPLINK" Then
                Type = "TX"
            End If
            If STRParameterToString(SFCGLinkRow, "Path") = "DOWNLINK" Then
                Type = "RX"
            End If

            'Player Type and ID
            newLinkRow(Type + "PlayerType") = "ES"
            newLinkRow(Type + "PlayerID") = newID

            'check if Long - Lat of the ES are present
            ' if not present take from the SFCG from the lookup table
            If checkNumberCell(ESrow, "Longitude") And checkNumberCell(ESrow, "Latitude") Then
                ' Both coordinates must be numeric to be used from the station row. If either one
                ' is missing, both come from the link table instead.
                newLinkRow(Type + "Longitude") = ESrow("Longitude")
                newLinkRow(Type + "Latitude") = ESrow("Latitude")

            Else
                'ES is present only in the SFCG file, use the reference Lon-Lat in the SFCGLinkTable
                newLinkRow(Type + "Longitude") = STRParameterToString(SFCGLinkRow, "ESLongitudeReference")
                ' The fallback values come from the link row's reference columns, and one warning
                ' per coordinate records the assumption.
                newLinkRow(Type + "Latitude") = STRParameterToString(SFCGLinkRow, "ESLatitudeReference")
                warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + STRParameterToString(ESrow, "Abbreviation") + ":Longitude=" + STRParameterToString(SFCGLinkRow, "ESLongitudeReference")})
                warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + STRParameterToString(ESrow, "Abbreviation") + ":Latitude=" + STRParameterToString(SFCGLinkRow, "ESLatitudeReference")})
            End If

            'set Altitude to 0 (terrain is not considered in VTVR)
            newLinkRow(Type + "Altitude") = "0.0"
            newLinkRow(Type + "MinElevation") = "0.0"

        Catch ex As Exception
            Dim a As New MsgPopUp("WARNING  |  SFCG EARTH STATION DYNAMICS CONVERSION" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Gives the earth station a fixed parabolic pattern with the file gain and 60 percent
    ''' efficiency, then derives the diameter from gain and frequency. The frequency is read from
    ''' newLinkRow, so the communication step must already have written it. If the frequency is 0,
    ''' the diameter is left unset.
    ''' </summary>
    Private Sub SFCGtoLink_EarthStationAntenna(ByVal SFCGLinkRow As DataRow, ByVal ESrow As DataRow, ByRef newLinkRow As DataRow)
        Try

            Dim Type As String = ""
            If STRParameterToString(SFCGLinkRow, "Path") = "UPLINK" Then Type = "TX"
            If STRParameterToString(SFCGLinkRow, "Path") = "DOWNLINK" Then Type = "RX"

            'Add ES antenna data
            newLinkRow(Type + "AntennaPattern") = "Parabolic-APP 8 / Annex 3"
            newLinkRow(Type + "GainMaxdB") = ESrow("AntennaGain")
            newLinkRow(Type + "Efficiency") = "60.0"

            ' Compute the Antenna Diameter
            Dim Maxgain As Double
            Dim occupiedBW As Double

            ' This is the value SFCGtoLink_SATESCom stored: the MHz center frequency divided by
            ' 1000.
            Dim frequency As Double = DBLParameterToDBL(newLinkRow, "Frequency")
            occupiedBW = 0.6

            Maxgain = DBLParameterToDBL(newLinkRow, Type + "GainMaxdB")
            Dim areaGauss As Double = 109.81415890099115
            Dim Diameter As Double

            ' occupiedBW is fixed at 0.6, so this guard only tests for a positive frequency before
            ' Log10 is applied.
            If occupiedBW * frequency > 0 Then
                ' Worked example: gain 40 dBi at frequency 2 (a 2000 MHz carrier) gives (40 -
                ' 6.021 + 2.218 - 20.407)/10 = 1.579, then 10^1.579 = 37.94, so the diameter is
                ' the square root, about 6.16.
                Diameter = Sqrt((10 ^ ((Maxgain - 20 * Log10(frequency) - 10 * Log10(occupiedBW) - 10 * Log10(areaGauss)) / 10)))
                newLinkRow(Type + "Diameter") = Diameter.ToString("##0.0###", FormatAndConstantModule.culture_enUS)
            End If
        Catch ex As Exception
            Dim a As New MsgPopUp("WARNING  |  SFCG EARTH STATION ANTENNA CONVERSION" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the spacecraft antenna chosen in setSFCGSatelliteAntenna into the RX block (UPLINK,
    ''' FORWARD) or the TX block (DOWNLINK, RETURN). The antenna row is matched by spacecraft and
    ''' carrier, and the first match wins. Each pattern copies its own parameter set, and an assumed
    ''' (CUSTOM) antenna adds a warning naming the pattern. With no antenna row nothing is written.
    ''' A pattern outside the listed names, blank included, sets only the pattern column.
    ''' </summary>
    Private Sub SFCGtoLink_SatelliteAntenna(ByVal SFCGLinkRow As DataRow, ByVal AntennaTable As DataTable, ByRef newLinkRow As DataRow, ByRef warningList As List(Of String()))
        'update AntennaType (and angle info),if exist in the Antenna Table
        Dim antennaRow As DataRow
        Try
            Dim Type As String = ""
            If STRParameterToString(SFCGLinkRow, "Path") = "UPLINK" Then
                Type = "RX"
            End If
            If STRParameterToString(SFCGLinkRow, "Path") = "DOWNLINK" Then
                Type = "TX"
            End If
            If STRParameterToString(SFCGLinkRow, "Path") = "FORWARD" Then
                Type = "RX"
            End If
            If STRParameterToString(SFCGLinkRow, "Path") = "RETURN" Then
                Type = "TX"
            End If

            Dim temp_MissionSpacecraftName As String = STRParameterToString(SFCGLinkRow, "MissionSpacecraft")
            Dim temp_RFCarrierName As String = STRParameterToString(SFCGLinkRow, "RFCarrierName")

            'Assign frequency value to derermine the source of antenna parameters
            Dim fr As Double = DBLParameterToDBL(newLinkRow, "Frequency")

            ' antennaRow is assigned only when getAntennaRow returns True, so it is read only
            ' inside this branch.
            If getAntennaRow(antennaRow, AntennaTable, temp_MissionSpacecraftName, temp_RFCarrierName) Then

                ' fill antenna table with found data
                newLinkRow(Type + "AntennaPattern") = STRParameterToString(antennaRow, "AntennaPattern")

                'get sat antenna type
                Select Case STRParameterToString(newLinkRow, Type + "AntennaPattern")

                    Case "Omnidirectional"
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Omnidirectional"})
                        End If

                    Case "Isoflux"
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Isoflux"})
                        End If

                    Case "Parabolic-S.672"
                        newLinkRow(Type + "Diameter") = antennaRow("Diameter")
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        newLinkRow(Type + "Efficiency") = antennaRow("Efficiency")
                        newLinkRow(Type + "LN") = antennaRow("LN")
                        newLinkRow(Type + "Z") = antennaRow("Z")
                        newLinkRow(Type + "Pointing") = antennaRow("Pointing")

                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Parabolic-S.672"})
                        End If

                    Case "Parabolic-S.672 Modified"
                        newLinkRow(Type + "Diameter") = antennaRow("Diameter")
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        newLinkRow(Type + "Efficiency") = antennaRow("Efficiency")
                        newLinkRow(Type + "LN") = antennaRow("LN")
                        newLinkRow(Type + "LF") = antennaRow("LF")
                        newLinkRow(Type + "Pointing") = antennaRow("Pointing")

                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Parabolic-S.672 Modified"})
                        End If

                    Case "Parabolic-S.672 Annex 1.1"
                        newLinkRow(Type + "Diameter") = antennaRow("Diameter")
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        newLinkRow(Type + "Efficiency") = antennaRow("Efficiency")
                        newLinkRow(Type + "LN") = antennaRow("LN")
                        newLinkRow(Type + "Pointing") = antennaRow("Pointing")

                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Parabolic-S.672 Annex 1.1"})
                        End If

                    Case "User-Design"
                        newLinkRow(Type + "UserAngle") = antennaRow("UserAngle")
                        newLinkRow(Type + "UserGain") = antennaRow("UserGain")
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        newLinkRow(Type + "UDAPointing") = antennaRow("UDAPointing")
                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "User-Design"})
                        End If
                End Select

            End If
        Catch ex As Exception
            Dim a As New MsgPopUp("WARNING  |  SFCG SATELLITE ANTENNA CONVERSION" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Does the same copy as SFCGtoLink_SatelliteAntenna for the space-network side, which is TX on
    ''' FORWARD and RX on RETURN. The antenna lookup also requires the row's SpaceNetwork to match
    ''' the link's Player 2 Name, because one carrier can use several networks and each has its own
    ''' antenna row.
    ''' </summary>
    Private Sub SFCGtoLink_SpaceNetworkAntenna(ByVal SFCGLinkRow As DataRow, ByVal AntennaTable As DataTable, ByRef newLinkRow As DataRow, ByRef warningList As List(Of String()))
        'update AntennaType (and angle info),if exist in the Antenna Table
        Dim antennaRow As DataRow
        Try
            Dim Type As String = ""
            If STRParameterToString(SFCGLinkRow, "Path") = "RETURN" Then Type = "RX"
            If STRParameterToString(SFCGLinkRow, "Path") = "FORWARD" Then Type = "TX"

            Dim temp_MissionSpacecraftName As String = STRParameterToString(SFCGLinkRow, "MissionSpacecraft")
            Dim temp_RFCarrierName As String = STRParameterToString(SFCGLinkRow, "RFCarrierName")
            Dim temp_Player2ID As String = STRParameterToString(SFCGLinkRow, "Player 2 ID")

            'Assign frequency value to derermine the source of antenna parameters
            Dim fr As Double = DBLParameterToDBL(newLinkRow, "Frequency")

            ' Player 2 Name holds the SpaceNetwork cell unchanged, since getLinksList adds name
            ' suffixes only to earth stations, so it matches the antenna table's SpaceNetwork
            ' column.
            If getAntennaRow(antennaRow, AntennaTable, temp_MissionSpacecraftName, temp_RFCarrierName, STRParameterToString(SFCGLinkRow, "Player 2 Name")) Then
                ' fill antenna table with found data
                newLinkRow(Type + "AntennaPattern") = STRParameterToString(antennaRow, "AntennaPattern")

                'get sat antenna type
                Select Case STRParameterToString(newLinkRow, Type + "AntennaPattern")

                    Case "Omnidirectional"
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Omnidirectional"})
                        End If

                    Case "Isoflux"
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Isoflux"})
                        End If

                    Case "Parabolic-S.672"
                        newLinkRow(Type + "Diameter") = antennaRow("Diameter")
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        newLinkRow(Type + "Efficiency") = antennaRow("Efficiency")
                        newLinkRow(Type + "LN") = antennaRow("LN")
                        newLinkRow(Type + "Z") = antennaRow("Z")
                        newLinkRow(Type + "Pointing") = antennaRow("Pointing")

                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Parabolic-S.672"})
                        End If

                    Case "Parabolic-S.672 Modified"
                        newLinkRow(Type + "Diameter") = antennaRow("Diameter")
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        newLinkRow(Type + "Efficiency") = antennaRow("Efficiency")
                        newLinkRow(Type + "LN") = antennaRow("LN")
                        newLinkRow(Type + "LF") = antennaRow("LF")
                        newLinkRow(Type + "Pointing") = antennaRow("Pointing")

                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Parabolic-S.672 Modified"})
                        End If

                    Case "Parabolic-S.672 Annex 1.1"
                        newLinkRow(Type + "Diameter") = antennaRow("Diameter")
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        newLinkRow(Type + "Efficiency") = antennaRow("Efficiency")
                        newLinkRow(Type + "LN") = antennaRow("LN")
                        newLinkRow(Type + "Pointing") = antennaRow("Pointing")

                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "Parabolic-S.672 Annex 1.1"})
                        End If

                    Case "User-Design"
                        newLinkRow(Type + "UserAngle") = antennaRow("UserAngle")
                        newLinkRow(Type + "UserGain") = antennaRow("UserGain")
                        newLinkRow(Type + "GainMaxdB") = antennaRow("GainMaxdB")
                        newLinkRow(Type + "UDAPointing") = antennaRow("UDAPointing")
                        If STRParameterToBOOLEAN(antennaRow, "CUSTOM") Then
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":ANTENNA=" + "User-Design"})
                        End If
                End Select
            End If

        Catch ex As Exception
            Dim a As New MsgPopUp("WARNING  |  SFCG SPACE NETWORK ANTENNA CONVERSION" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Finds the first antenna row for the spacecraft and carrier. When none matches, it returns
    ''' False and leaves antennaRow as it was.
    ''' </summary>
    Private Function getAntennaRow(ByRef antennaRow As DataRow, ByVal AntennaTable As DataTable, MissionSpacecraft As String, RFCarrierName As String) As Boolean
        For i = 0 To AntennaTable.Rows.Count - 1
            If STRParameterToString(AntennaTable.Rows(i), "MissionSpacecraft") = MissionSpacecraft And STRParameterToString(AntennaTable.Rows(i), "RFCarrierName") = RFCarrierName Then
                antennaRow = AntennaTable.Rows(i)
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' This overload also matches the SpaceNetwork column. setSFCGSatelliteAntenna fills that
    ''' column only for rows built from the space-network table.
    ''' </summary>
    Private Function getAntennaRow(ByRef antennaRow As DataRow, ByVal AntennaTable As DataTable, MissionSpacecraft As String, RFCarrierName As String, spaceNetworkName As String) As Boolean
        For i = 0 To AntennaTable.Rows.Count - 1
            If STRParameterToString(AntennaTable.Rows(i), "MissionSpacecraft") = MissionSpacecraft And STRParameterToString(AntennaTable.Rows(i), "RFCarrierName") = RFCarrierName And STRParameterToString(AntennaTable.Rows(i), "SpaceNetwork") = spaceNetworkName Then
                antennaRow = AntennaTable.Rows(i)
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Fills IFICPowerDensity and TXPower from a transmitter row's SPD and TXPower, where BWdB is
    ''' 10·log10 of the bandwidth in Hz. When both values are present, the larger density wins. If
    ''' neither is present, nothing is written. warningList is passed ByVal, but it is a List, so
    ''' the warnings still reach the caller's list.
    ''' </summary>
    Public Sub setPowerDensity(ByVal row As DataRow, ByVal BWdB As Double, ByRef newLinkRow As DataRow, ByVal warningList As List(Of String()))

        'get data fron the row
        Dim temp_MissionSpacecraftName As String = STRParameterToString(row, "MissionSpacecraft")
        Dim temp_RFCarrierName As String = STRParameterToString(row, "RFCarrierName")

        'check SPD and Power
        If STRParameterToString(row, "SPD") <> "" And STRParameterToString(row, "TXPower") <> "" Then

            'must compute the Power density in V-TX Power
            Dim PowerDensity As Double = DBLParameterToDBL(row, "TXPower") - BWdB
            ' If the file SPD is at least the density derived from power, SPD is kept and TXPower
            ' is raised to match it, e.g. SPD -50 gives TXPower -50 + 66.99 = 16.99 dBW.
            If DBLParameterToDBL(row, "SPD") >= PowerDensity Then
                'copy firectly V-SPD in new link file
                newLinkRow("IFICPowerDensity") = row("SPD")
                newLinkRow("TXPower") = (DBLParameterToDBL(row, "SPD") + BWdB).ToString("#####0.0####", FormatAndConstantModule.culture_enUS)

                warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":TX Power=" + DBLParameterToDBL(newLinkRow, "TXPower").ToString("##0.000 dBW", FormatAndConstantModule.culture_enUS)})
                Exit Sub
            End If
            newLinkRow("IFICPowerDensity") = PowerDensity.ToString("#####0.0####", FormatAndConstantModule.culture_enUS)
            newLinkRow("TXPower") = row("TXPower")
            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Power density=" + DBLParameterToDBL(newLinkRow, "IFICPowerDensity").ToString("###0.000 dBW/Hz", FormatAndConstantModule.culture_enUS)})
            Exit Sub

        ElseIf STRParameterToString(row, "SPD") <> "" And STRParameterToString(row, "TXPower") = "" Then
            'must compute the TX Power from the Power density
            newLinkRow("IFICPowerDensity") = row("SPD")
            newLinkRow("TXPower") = (DBLParameterToDBL(row, "SPD") + BWdB).ToString("#####0.0####", FormatAndConstantModule.culture_enUS)
            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":TX Power=" + DBLParameterToDBL(newLinkRow, "TXPower").ToString("##0.000 dBW", FormatAndConstantModule.culture_enUS)})
            Exit Sub

        ElseIf STRParameterToString(row, "SPD") = "" And STRParameterToString(row, "TXPower") <> "" Then
            'must compute the Power density in V-TX Power
            Dim PowerDensity As Double = DBLParameterToDBL(row, "TXPower") - BWdB
            newLinkRow("IFICPowerDensity") = PowerDensity.ToString("#####0.0####", FormatAndConstantModule.culture_enUS)
            newLinkRow("TXPower") = row("TXPower")
            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Power density=" + DBLParameterToDBL(newLinkRow, "IFICPowerDensity").ToString("###0.000 dBW/Hz", FormatAndConstantModule.culture_enUS)})
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Writes the communication block for a spacecraft-to-earth-station link. A victim link gets
    ''' the receiver noise temperature from the receiving side. An interferer link gets power and
    ''' density from the transmitting side, plus fixed defaults: no polarisation or environment
    ''' loss, and duty cycle 100. The bandwidths are converted from MHz to Hz. Any exception is
    ''' shown in a popup.
    ''' </summary>
    Private Sub SFCGtoLink_SATESCom(ByVal SFCGLinkRow As DataRow, ByVal SATrow As DataRow, ByVal ESrow As DataRow, ByRef newLinkRow As DataRow, ByRef warningList As List(Of String()))
        'verification - communication

        Try
            Dim temp_MissionSpacecraftName As String = STRParameterToString(SFCGLinkRow, "MissionSpacecraft")
            Dim temp_RFCarrierName As String = STRParameterToString(SFCGLinkRow, "RFCarrierName")
            Dim temp_Player2ID As String = STRParameterToString(SFCGLinkRow, "Player 2 ID")

            ' The link row's Type decides between receiver and transmitter fields. Any value other
            ' than VICTIM or INTERFERER writes nothing.
            Select Case STRParameterToString(SFCGLinkRow, "Type")
                Case "VICTIM"  'if  Victim RX parameters,

                    newLinkRow("RXIFIC") = "True"
                    newLinkRow("RXFeederLoss") = "0.0"
                    newLinkRow("TXEnvAttenuation") = "0.0"
                    newLinkRow("Frequency") = (DBLParameterToDBL(SATrow, "CenterFrequency") / 1000).ToString(FormatAndConstantModule.culture_enUS)
                    newLinkRow("BWDataLoop") = (DBLParameterToDBL(SATrow, "Bandwidth") * 1000000).ToString("#############0.0###", FormatAndConstantModule.culture_enUS)

                    If STRParameterToString(SFCGLinkRow, "Path") = "UPLINK" Then
                        'ES as TX -->Satellite as RX
                        'RxAntennaTemp
                        If DBLParameterToDBL(SATrow, "NoiseTemperature") = 0 Then
                            ' When the receiver's NoiseTemperature reads 0, the link's
                            ' CustomTemperature is used instead, and a warning records the assumed
                            ' value.
                            newLinkRow("NoiseTemp") = SFCGLinkRow("CustomTemperature")

                            'add warning for noise temperature is undefined
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Temperature=" + DBLParameterToDBL(newLinkRow, "NoiseTemp").ToString("###0.00 K", FormatAndConstantModule.culture_enUS)})
                        Else
                            newLinkRow("NoiseTemp") = SATrow("NoiseTemperature")
                        End If
                    End If

                    If STRParameterToString(SFCGLinkRow, "Path") = "DOWNLINK" Then
                        'Satellite as TX -->ES as RX
                        'RxAntennaTemp
                        If DBLParameterToDBL(ESrow, "NoiseTemperature") = 0 Then
                            newLinkRow("NoiseTemp") = SFCGLinkRow("CustomTemperature")
                            ' add warning for noise temperature is undefined
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_Player2ID + ":Temperature=" + DBLParameterToDBL(newLinkRow, "NoiseTemp").ToString("###0.00 K", FormatAndConstantModule.culture_enUS)})
                        Else
                            newLinkRow("NoiseTemp") = ESrow("NoiseTemperature")
                        End If
                    End If

                Case "INTERFERER"
                    ' TX parameters
                    newLinkRow("TXIFIC") = "True"
                    ' Frequency is the MHz center frequency divided by 1000, e.g. 2200 gives
                    ' "2.2". The antenna conversions read this value back.
                    newLinkRow("Frequency") = (DBLParameterToDBL(SATrow, "CenterFrequency") / 1000).ToString(FormatAndConstantModule.culture_enUS)
                    ' BWdB for setPowerDensity also comes from the spacecraft bandwidth on both
                    ' paths, because the earth-station schemas have no bandwidth column.
                    newLinkRow("TXIFICBandwidth") = (DBLParameterToDBL(SATrow, "Bandwidth") * 1000000).ToString("################0.0###", FormatAndConstantModule.culture_enUS)

                    ' check power density
                    If STRParameterToString(SFCGLinkRow, "Path") = "UPLINK" Then
                        'ES as TX --> set power density from ES data
                        setPowerDensity(ESrow, 10 * Log10(DBLParameterToDBL(SATrow, "Bandwidth") * 1000000), newLinkRow, warningList)
                    End If

                    If STRParameterToString(SFCGLinkRow, "Path") = "DOWNLINK" Then
                        'Satellite as TX -->set power density from sat data
                        setPowerDensity(SATrow, 10 * Log10(DBLParameterToDBL(SATrow, "Bandwidth") * 1000000), newLinkRow, warningList)
                    End If
                    ' These defaults are written for every interferer, whichever side transmits.
                    newLinkRow("TXPolarisationLoss") = "0.0"
                    newLinkRow("TXEnvAttenuation") = "0.0"

                    'Set params in link default
                    newLinkRow("TransmContinuos") = "False"
                    newLinkRow("ButterWorth") = "False"
                    newLinkRow("VcmAcmMode") = "False"
                    newLinkRow("DutyCycle") = "100"
            End Select

        Catch ex As Exception
            Dim a As New MsgPopUp("WARNING  |  SFCG SAT-ES COMMUNICATION CONVERSION" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the same communication block as SFCGtoLink_SATESCom, for spacecraft-to-space-network
    ''' links. On FORWARD the network transmits and the spacecraft receives; on RETURN it is the
    ''' other way round. The bandwidth always comes from the spacecraft row, because the network
    ''' schemas have none. Any exception is shown in a popup.
    ''' </summary>
    Private Sub SFCGtoLink_SpaceNetworkCom(ByVal SFCGLinkRow As DataRow, ByVal SATrow As DataRow, ByVal SNrow As DataRow, ByRef newLinkRow As DataRow, ByRef warningList As List(Of String()))
        'verification - communication
        Try
            Dim temp_MissionSpacecraftName As String = STRParameterToString(SFCGLinkRow, "MissionSpacecraft")
            Dim temp_RFCarrierName As String = STRParameterToString(SFCGLinkRow, "RFCarrierName")
            Dim temp_Player2ID As String = STRParameterToString(SFCGLinkRow, "Player 2 ID")

            Select Case STRParameterToString(SFCGLinkRow, "Type")

                Case "VICTIM"  'if  Victim RX parameters,
                    newLinkRow("RXIFIC") = "True"
                    newLinkRow("RXFeederLoss") = "0.0"
                    newLinkRow("TXEnvAttenuation") = "0.0"
                    ' The receiver frequency is written with up to nine decimals, e.g. 2287.5 MHz
                    ' gives "2.2875".
                    newLinkRow("Frequency") = (DBLParameterToDBL(SATrow, "CenterFrequency") / 1000).ToString("########0.0########", FormatAndConstantModule.culture_enUS)
                    newLinkRow("BWDataLoop") = (DBLParameterToDBL(SATrow, "Bandwidth") * 1000000).ToString("#############0.0####", FormatAndConstantModule.culture_enUS)

                    If STRParameterToString(SFCGLinkRow, "Path") = "FORWARD" Then
                        'Space Network is the interferer --> Satellite is the victim
                        'RxAntennaTemp
                        If DBLParameterToDBL(SATrow, "NoiseTemperature") = 0 Then
                            newLinkRow("NoiseTemp") = SFCGLinkRow("CustomTemperature")
                            'add warning for noise temperature is undefined
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":Temperature=" + DBLParameterToDBL(newLinkRow, "NoiseTemp").ToString("###0.00 K", FormatAndConstantModule.culture_enUS)})
                        Else
                            newLinkRow("NoiseTemp") = SATrow("NoiseTemperature")
                        End If
                    End If

                    If STRParameterToString(SFCGLinkRow, "Path") = "RETURN" Then
                        'Satellite is the interferer --> Space Network is the victim
                        'RxAntennaTemp
                        If DBLParameterToDBL(SNrow, "NoiseTemperature") = 0 Then
                            newLinkRow("NoiseTemp") = SFCGLinkRow("CustomTemperature")
                            ' add warning for noise temperature is undefined
                            warningList.Add({"    ", "WARNING - ASSUMPTION: " & temp_MissionSpacecraftName + ":" + temp_RFCarrierName + ":" + temp_Player2ID + ":Temperature=" + DBLParameterToDBL(newLinkRow, "NoiseTemp").ToString("###0.00 K", FormatAndConstantModule.culture_enUS)})
                        Else
                            newLinkRow("NoiseTemp") = SNrow("NoiseTemperature")
                        End If
                    End If

                Case "INTERFERER"
                    ' TX parameters are filled
                    newLinkRow("TXIFIC") = "True"
                    newLinkRow("Frequency") = (DBLParameterToDBL(SATrow, "CenterFrequency") / 1000).ToString(FormatAndConstantModule.culture_enUS)
                    newLinkRow("TXIFICBandwidth") = (DBLParameterToDBL(SATrow, "Bandwidth") * 1000000).ToString("###############0.0####", FormatAndConstantModule.culture_enUS)

                    ' On FORWARD the space-network row supplies power, and on RETURN the
                    ' spacecraft row does. BWdB comes from the spacecraft bandwidth in both cases.
                    If STRParameterToString(SFCGLinkRow, "Path") = "FORWARD" Then
                        'Space Network as TX
                        setPowerDensity(SNrow, 10 * Log10(DBLParameterToDBL(SATrow, "Bandwidth") * 1000000), newLinkRow, warningList)
                    End If

                    If STRParameterToString(SFCGLinkRow, "Path") = "RETURN" Then
                        'Satellite as TX
                        setPowerDensity(SATrow, 10 * Log10(DBLParameterToDBL(SATrow, "Bandwidth") * 1000000), newLinkRow, warningList)
                    End If

                    newLinkRow("TXPolarisationLoss") = "0.0"
                    newLinkRow("TXEnvAttenuation") = "0.0"

                    'Set params in link default
                    newLinkRow("TransmContinuos") = "False"
                    newLinkRow("ButterWorth") = "False"
                    newLinkRow("VcmAcmMode") = "False"
                    newLinkRow("DutyCycle") = "100"

            End Select
        Catch ex As Exception
            Dim a As New MsgPopUp("WARNING  |  SFCG SAT-SN COMMUNICATION CONVERSION" & vbCrLf & ex.ToString)
            a.ShowDialog()
            a.Dispose()
        End Try
    End Sub

#End Region

#Region "Functions for init the SFCG table in the DataSet"

    ''' <summary>
    ''' The column order must match the transmitting spacecraft sheet column by column, because
    ''' readOneSheet fills columns by position. Inserting or moving a column here shifts every value
    ''' after it. The transmit block (AntennaGain, TXPower, SPD) comes right after the frequency
    ''' columns. Columns added without a type hold strings.
    ''' </summary>
    Private Sub InitSFCG_SC_TX(ByRef Table As DataTable)
        Table.Columns.Add("MissionSpacecraft")
        Table.Columns.Add("Name")
        Table.Columns.Add("RFCarrierName")
        Table.Columns.Add("Agency")
        Table.Columns.Add("SufficientInfoForCoordination")
        Table.Columns.Add("SFCGMembersNotified")
        Table.Columns.Add("AvailableForPublicRelease")
        Table.Columns.Add("FileWithITU")
        Table.Columns.Add("ITUName")
        Table.Columns.Add("APIIFICNumber")
        Table.Columns.Add("AgencyAdmin")
        Table.Columns.Add("ReferenceBody")
        Table.Columns.Add("OrbitType")
        Table.Columns.Add("Apogee")
        Table.Columns.Add("Perigee")
        Table.Columns.Add("MeanAltitude")
        Table.Columns.Add("Eccentricity")
        Table.Columns.Add("Inclination")
        Table.Columns.Add("SunAngle")
        Table.Columns.Add("SunSync")
        Table.Columns.Add("OrbitLongitude")
        Table.Columns.Add("CenterFrequency")
        Table.Columns.Add("Bandwidth")
        Table.Columns.Add("FrequencyMin")
        Table.Columns.Add("FrequencyMax")

        Table.Columns.Add("AntennaGain")
        Table.Columns.Add("TXPower")
        Table.Columns.Add("SPD")

        Table.Columns.Add("SatUnderDevelopment")
        Table.Columns.Add("SatInOrbit")
        Table.Columns.Add("TotalSats")
        Table.Columns.Add("LaunchDate")
        Table.Columns.Add("Lifetime")
        Table.Columns.Add("AntennaType")
        Table.Columns.Add("Polarisation")
        Table.Columns.Add("Broadcast")
        Table.Columns.Add("EmissionDesignator")
        Table.Columns.Add("ModulationType")
        Table.Columns.Add("Subcarrier")
        Table.Columns.Add("Coding")
        Table.Columns.Add("DataRate")
        Table.Columns.Add("SymbolRate")
        Table.Columns.Add("OtherRFCarrierInfo")
        Table.Columns.Add("InfoSource")
        Table.Columns.Add("Comments")
        Table.Columns.Add("RFCarrierLastModifiedDate")
        Table.Columns.Add("PointOfContact")
        Table.Columns.Add("Email")
        Table.Columns.Add("PhoneNumber")
        Table.Columns.Add("Address")
        Table.Columns.Add("POCComments")
    End Sub

    ''' <summary>
    ''' Same as the TX layout except that the receive block is AntennaGain and NoiseTemperature.
    ''' Every later column therefore sits one position earlier than in the TX layout.
    ''' </summary>
    Private Sub InitSFCG_SC_RX(ByRef Table As DataTable)
        Table.Columns.Add("MissionSpacecraft")
        Table.Columns.Add("Name")
        Table.Columns.Add("RFCarrierName")
        Table.Columns.Add("Agency")
        Table.Columns.Add("SufficientInfoForCoordination")
        Table.Columns.Add("SFCGMembersNotified")
        Table.Columns.Add("AvailableForPublicRelease")
        Table.Columns.Add("FileWithITU")
        Table.Columns.Add("ITUName")
        Table.Columns.Add("APIIFICNumber")
        Table.Columns.Add("AgencyAdmin")
        Table.Columns.Add("ReferenceBody")
        Table.Columns.Add("OrbitType")
        Table.Columns.Add("Apogee")
        Table.Columns.Add("Perigee")
        Table.Columns.Add("MeanAltitude")
        Table.Columns.Add("Eccentricity")
        Table.Columns.Add("Inclination")
        Table.Columns.Add("SunAngle")
        Table.Columns.Add("SunSync")
        Table.Columns.Add("OrbitLongitude")
        Table.Columns.Add("CenterFrequency")
        Table.Columns.Add("Bandwidth")
        Table.Columns.Add("FrequencyMin")
        Table.Columns.Add("FrequencyMax")

        Table.Columns.Add("AntennaGain")
        Table.Columns.Add("NoiseTemperature")

        Table.Columns.Add("SatUnderDevelopment")
        Table.Columns.Add("SatInOrbit")
        Table.Columns.Add("TotalSats")
        Table.Columns.Add("LaunchDate")
        Table.Columns.Add("Lifetime")
        Table.Columns.Add("AntennaType")
        Table.Columns.Add("Polarisation")
        Table.Columns.Add("Broadcast")
        Table.Columns.Add("EmissionDesignator")
        Table.Columns.Add("ModulationType")
        Table.Columns.Add("Subcarrier")
        Table.Columns.Add("Coding")
        Table.Columns.Add("DataRate")
        Table.Columns.Add("SymbolRate")
        Table.Columns.Add("OtherRFCarrierInfo")
        Table.Columns.Add("InfoSource")
        Table.Columns.Add("Comments")
        Table.Columns.Add("RFCarrierLastModifiedDate")
        Table.Columns.Add("PointOfContact")
        Table.Columns.Add("Email")
        Table.Columns.Add("PhoneNumber")
        Table.Columns.Add("Address")
        Table.Columns.Add("POCComments")
    End Sub

    ''' <summary>
    ''' Receiving ground-station layout, with gain and noise temperature. AgencyStationAdmin comes
    ''' after the designation, a different position from AgencyAdmin in the TX layout.
    ''' </summary>
    Private Sub InitSFCG_GS_RX(ByRef Table As DataTable)
        Table.Columns.Add("MissionSpacecraft")
        Table.Columns.Add("RFCarrierName")
        Table.Columns.Add("Abbreviation")
        Table.Columns.Add("Name")
        Table.Columns.Add("Latitude")
        Table.Columns.Add("Longitude")
        Table.Columns.Add("AntennaGain")
        Table.Columns.Add("NoiseTemperature")
        Table.Columns.Add("EarthStationDesig")
        Table.Columns.Add("AgencyStationAdmin")
        Table.Columns.Add("InfoSource")
        Table.Columns.Add("Comments")
    End Sub

    ''' <summary>
    ''' Transmitting ground-station layout. AgencyAdmin follows Name, and TXPower and SPD follow
    ''' AntennaGain, for use by setPowerDensity.
    ''' </summary>
    Private Sub InitSFCG_GS_TX(ByRef Table As DataTable)
        Table.Columns.Add("MissionSpacecraft")
        Table.Columns.Add("RFCarrierName")
        Table.Columns.Add("Abbreviation")
        Table.Columns.Add("Name")
        Table.Columns.Add("AgencyAdmin")
        Table.Columns.Add("Latitude")
        Table.Columns.Add("Longitude")
        Table.Columns.Add("AntennaGain")
        Table.Columns.Add("TXPower")
        Table.Columns.Add("SPD")
        Table.Columns.Add("EarthStationDesig")
        Table.Columns.Add("InfoSource")
        Table.Columns.Add("Comments")
    End Sub

    ''' <summary>
    ''' Transmitting space-network layout. It includes RelayAgency and TXPower but no SPD column, so
    ''' FORWARD power must come from TXPower.
    ''' </summary>
    Private Sub InitSFCG_SN_TX(ByRef Table As DataTable)
        Table.Columns.Add("MissionSpacecraft")
        Table.Columns.Add("RFCarrierName")
        Table.Columns.Add("SpaceNetwork")
        Table.Columns.Add("RelayAgency")
        Table.Columns.Add("ReferenceBody")
        Table.Columns.Add("OrbitLongitude")
        Table.Columns.Add("Inclination")
        Table.Columns.Add("NumSatellites")
        Table.Columns.Add("AntennaGain")
        Table.Columns.Add("TXPower")
        Table.Columns.Add("LaunchDate")
        Table.Columns.Add("Lifetime")
        Table.Columns.Add("InfoSource")
        Table.Columns.Add("Comments")
    End Sub

    ''' <summary>
    ''' Receiving space-network layout. NoiseTemperature sits between LaunchDate and Lifetime, and
    ''' there is an extra OtherOrbitParameter column. getGSorSNRows filters rows on ReferenceBody.
    ''' </summary>
    Private Sub InitSFCG_SN_RX(ByRef Table As DataTable)
        Table.Columns.Add("MissionSpacecraft")
        Table.Columns.Add("RFCarrierName")
        Table.Columns.Add("SpaceNetwork")
        Table.Columns.Add("ReferenceBody")
        Table.Columns.Add("OrbitLongitude")
        Table.Columns.Add("Inclination")
        Table.Columns.Add("NumSatellites")
        Table.Columns.Add("AntennaGain")
        Table.Columns.Add("LaunchDate")
        Table.Columns.Add("NoiseTemperature")
        Table.Columns.Add("Lifetime")
        Table.Columns.Add("OtherOrbitParameter")
        Table.Columns.Add("InfoSource")
        Table.Columns.Add("Comments")
    End Sub

#End Region

End Module
