' Keeps a simulation setup in a DataSet of three text tables (GeneralInfo, a one-row VTVRLink for
' the victim link, and ITIRLink with one row per interferer), loads and saves it as XML, and reads
' values and display text back out of it. initDS builds the tables and their first rows. The
' getters index row 0 of VTVRLink or a row of ITIRLink by position, so initDS or a load must have
' filled those tables first. Most field reads go through the *Parameter* helpers, which turn
' missing columns, nulls and bad text into defaults rather than exceptions. CheckDBvsFILE compares
' a working DataSet with a saved file field by field and builds a report, and the two subset
' functions group interferer rows that share a SubsetID.
Imports System.IO
Imports System.Globalization

Module DSMgmModule
    ''' <summary>
    ''' ReadXml adds to the tables already in the DataSet, so pass an empty DataSet (for example one
    ''' not yet given tables by initDS) unless merging rows is wanted.
    ''' </summary>
    Public Sub ReadXML(ByRef ds As DataSet, ByVal filepath As String)
        ds.ReadXml(filepath)
    End Sub

    ''' <summary>
    ''' Only data is written, no schema, so a later ReadXml infers every column again as text.
    ''' </summary>
    Public Sub WriteXML(ByRef ds As DataSet, ByVal filepath As String)
        ds.WriteXml(filepath)


    End Sub

    ''' <summary>
    ''' Returns True only when the working DataSet and the file at XMLFilePath agree on every
    ''' compared field; each difference is appended to msg as a PARAMETER / CURRENT / FILE block,
    ''' where CURRENT comes from DSnew and FILE from the file. Any exception replaces msg with the
    ''' error text and returns False.
    ''' </summary>
    Public Function CheckDBvsFILE(ByVal DSnew As DataSet, ByVal XMLFilePath As String, ByRef msg As String) As Boolean
        Dim DSCurrent As New DataSet
        ' Starts True; each failing table check or an exception sets it to False, and nothing sets
        ' it back.
        CheckDBvsFILE = True

        ' Declared outside the Try so the cleanup block can see it; if ReadXml fails first it
        ' stays "", File.Exists("") is False and no delete is tried.
        Dim tempfilepath As String = ""

        Try
            DSCurrent.ReadXml(XMLFilePath)

            ' One list is shared by all table checks: CheckTableDiscrepancies appends to it and
            ' each report block clears it, so entries from one table never show up under the next
            ' heading.
            Dim itemdiscr As New List(Of String())
            'SAVE DSnew in a temp file
            tempfilepath = FormatAndConstantModule.HomeFolder & "/temp_" & Date.Now.Date.ToString("ddMMyyyy") & "_" & Date.Now.TimeOfDay.ToString("hhmmss") & ".xml"
            ' The working DataSet goes through the same XML write and read as the saved file, so
            ' both sides are compared as inferred text columns with the same value formatting
            ' rather than in-memory values against file text.
            DSnew.WriteXml(tempfilepath)

            'Remove completely the DSWork
            DSnew = Nothing
            ' DSnew is ByVal, so replacing it here only changes this local reference; the caller's
            ' DataSet is not touched.
            DSnew = New DataSet
            'Read the 'dirty' temp file
            DSnew.ReadXml(tempfilepath)

            'CheckGeneralInfo
            If CheckTableDiscrepancies(DSnew.Tables("GeneralInfo"), DSCurrent.Tables("GeneralInfo"), 0, itemdiscr) = False Then CheckDBvsFILE = False
            ' msg is appended to, not reset, so anything the caller put in it stays ahead of the
            ' report.
            If itemdiscr.Count <> 0 Then
                msg &= vbCrLf & " DISCREPANCIES IN GENERAL INFO TABLE"
                msg &= vbCrLf & "-----------------------------------------------"
                For i As Integer = 0 To itemdiscr.Count - 1
                    msg &= vbCrLf & "PARAMETER:  " & itemdiscr(i)(0)
                    msg &= vbCrLf & "CURRENT:    " & itemdiscr(i)(1)
                    msg &= vbCrLf & "FILE:       " & itemdiscr(i)(2)
                    msg &= vbCrLf
                Next
                itemdiscr.Clear()
            End If

            'CheckVictimlinkTable - table rows are always = 1
            If CheckTableDiscrepancies(DSnew.Tables("VTVRLink"), DSCurrent.Tables("VTVRLink"), 0, itemdiscr) = False Then CheckDBvsFILE = False
            ' VTVRLink has one row, so only row 0 is compared.
            If itemdiscr.Count <> 0 Then
                msg &= vbCrLf & "DISCREPANCIES IN VICTIM LINK TABLE"
                msg &= vbCrLf & "-----------------------------------------------"
                For i As Integer = 0 To itemdiscr.Count - 1
                    msg &= vbCrLf & "PARAMETER:  " & itemdiscr(i)(0)
                    msg &= vbCrLf & "CURRENT:    " & itemdiscr(i)(1)
                    msg &= vbCrLf & "FILE:       " & itemdiscr(i)(2)
                    msg &= vbCrLf
                Next
                itemdiscr.Clear()
            End If

            'CheckInterfererLinkTable - table rows can change
            'get the current number of interferers
            For i As Integer = 0 To DSnew.Tables("ITIRLink").Rows.Count - 1
                ' Only indexes present in both tables are compared: with 3 working rows and 2 in
                ' the file, rows 0 and 1 are checked and row 2 produces no entry; rows only in the
                ' file are never visited.
                If i < DSCurrent.Tables("ITIRLink").Rows.Count Then
                    If CheckTableDiscrepancies(DSnew.Tables("ITIRLink"), DSCurrent.Tables("ITIRLink"), i, itemdiscr) = False Then CheckDBvsFILE = False
                    If itemdiscr.Count <> 0 Then
                        ' The heading number is 1-based, so row index 0 is reported as #1.
                        msg &= vbCrLf & "DISCREPANCIES IN INTERFERER LINK TABLE #" & (i + 1).ToString
                        msg &= vbCrLf & "-----------------------------------------------"
                        For j As Integer = 0 To itemdiscr.Count - 1
                            msg &= vbCrLf & "PARAMETER:  " & itemdiscr(j)(0)
                            msg &= vbCrLf & "CURRENT:    " & itemdiscr(j)(1)
                            msg &= vbCrLf & "FILE:       " & itemdiscr(j)(2)
                            msg &= vbCrLf
                        Next
                        itemdiscr.Clear()
                    End If
                End If
            Next

            '----------------------------------------------------------
        Catch ex As Exception
            ' Also reached when a table named here is absent from either DataSet or a row index is
            ' out of range inside CheckTableDiscrepancies.
            CheckDBvsFILE = False
            ' Overwrites any partial report built so far with the exception text.
            msg = "CRITICAL ERROR" & vbCrLf & vbCrLf & ex.ToString
        End Try

        'Clean the temporary folder and remove the XML temp used
        Try
            'we do not need this temp file -> delete it
            If File.Exists(tempfilepath) Then
                ' Runs whether or not the comparison succeeded, since it sits after the first Try.
                File.Delete(tempfilepath)
            End If
        Catch ex As Exception
            ' A failed delete only shows a warning; the function's result and msg are not changed.
            Dim EndWork As New MsgPopUp("WARNING  | TEMP FILE HAS NOT BEEN DELETED")
            EndWork.ShowDialog()
            EndWork.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Compares one row of two tables by column name. The union of names is built from the first
    ''' table's columns in order, then any names found only in the second; a name missing on one
    ''' side yields "NOT FOUND" for that side. Example: columns A,B against B,C with the same B
    ''' value gives two entries, {A, value, NOT FOUND} and {C, NOT FOUND, value}, and returns False.
    ''' Values are compared as ToString text, so DBNull compares as "". Both tables must have a row
    ''' at rowIndex or Rows(rowIndex) throws.
    ''' </summary>
    Private Function CheckTableDiscrepancies(ByVal TableCurrent As DataTable, ByVal TableFile As DataTable, ByVal rowIndex As Integer, ByRef ItemDiscrepancies As List(Of String())) As Boolean
        CheckTableDiscrepancies = True
        Dim colCurrIndex As Integer = 0
        Dim colFileIndex As Integer = 0
        Dim listcurrcolname As New List(Of String)
        Dim listfilecolname As New List(Of String)
        Dim listallcolname As New List(Of String)
        ' The lists are filled in column order, so an IndexOf result in listcurrcolname or
        ' listfilecolname is also that column's position in the row's ItemArray.
        For ic As Integer = 0 To TableCurrent.Columns.Count - 1
            listcurrcolname.Add(TableCurrent.Columns(ic).ColumnName)
            listallcolname.Add(TableCurrent.Columns(ic).ColumnName)
        Next

        ' Column types and order are not compared; only names and the text of the values matter.
        For ic As Integer = 0 To TableFile.Columns.Count - 1
            listfilecolname.Add(TableFile.Columns(ic).ColumnName)
            'we omitt the check on the ItemArray and list of strings because
            'in the present release we do not apply:
            '1) any change to current table structure
            '2) removing any tables or renaming any element
            'In the case of different input version (if in future 
            'the current structure changes) we will add to the general info table
            'a item in the list containing the version of the template
            'This content will be checked for BC issues
            If listallcolname.Contains(TableFile.Columns(ic).ColumnName) = False Then
                listallcolname.Add(TableFile.Columns(ic).ColumnName)
            End If
        Next

        ' Throws when either table has no row at rowIndex; the caller's Try turns that into a
        ' critical error.
        Dim CurrRow As DataRow = TableCurrent.Rows(rowIndex)
        Dim FileRow As DataRow = TableFile.Rows(rowIndex)
        Dim currparamname As String = ""
        Dim currparamvalue As String = ""
        Dim fileparamvalue As String = ""
        For ic As Integer = 0 To listallcolname.Count - 1
            currparamname = listallcolname(ic)
            'get the Data
            'Current
            colCurrIndex = listcurrcolname.IndexOf(currparamname)
            If colCurrIndex > -1 And colCurrIndex < CurrRow.ItemArray.Count Then
                currparamvalue = CurrRow.ItemArray(colCurrIndex).ToString
            Else
                ' A column that exists but holds DBNull gives "", not "NOT FOUND", so a null on
                ' one side against a missing column on the other still counts as a difference.
                currparamvalue = "NOT FOUND"
            End If

            'File
            colFileIndex = listfilecolname.IndexOf(currparamname)
            If colFileIndex > -1 And colFileIndex < FileRow.ItemArray.Count Then
                fileparamvalue = FileRow.ItemArray(colFileIndex).ToString
            Else
                fileparamvalue = "NOT FOUND"
            End If

            ' Ordinal string comparison: "1.0" and "1" differ even though they are the same
            ' number.
            If fileparamvalue <> currparamvalue Then
                ItemDiscrepancies.Add({currparamname, currparamvalue, fileparamvalue})
                CheckTableDiscrepancies = False
            End If
        Next
        'The check is based on the current table structure
    End Function

    ''' <summary>
    ''' Builds the empty setup: three tables, each with a single row. Call on a DataSet that has no
    ''' tables with these names, otherwise Tables.Add throws on the duplicate name.
    ''' </summary>
    Public Sub initDS(ByRef ds As DataSet)
        'Create the base of the dataset
        ds.DataSetName = "Setup"

        'The dataset contains three tables, general info, victim/interfered link and
        'Interferer link 1-n because the use of the software allows to have more
        'than one interferer

        'TABLE 1
        ds.Tables.Add("GeneralInfo")
        ' Each Init* call adds the columns and then one row whose first column is "" and the rest
        ' DBNull.
        InitInfoTable(ds.Tables("GeneralInfo"))
        'TABLE 2
        ds.Tables.Add("VTVRLink")
        InitVictimLinkTable(ds.Tables("VTVRLink"))
        'TABLE 3, 4 ... 
        ds.Tables.Add("ITIRLink")
        ' Starts with one interferer row; DSAddInterferer and DSRemoveInterferer change the count
        ' afterwards.
        InitInterfererLinkTable(ds.Tables("ITIRLink"))


    End Sub

    ''' <summary>
    ''' Fills display strings for the victim transmitter from row 0 of VTVRLink. The ByRef outputs
    ''' are only written where a branch sets them, so Type keeps the caller's value for a
    ''' TXPlayerType not listed below.
    ''' </summary>
    Public Sub GetVTSummary(ByRef ds As DataSet, ByRef Type As String, ByRef ID As String, ByRef AntennaType As String, ByRef MaxGain As String, ByRef RFPowerLevel As String, ByRef Frequency As String, ByRef ModulationType As String)
        Dim dr As DataRow = ds.Tables("VTVRLink").Rows(0)

        ID = STRParameterToString(dr, "TXPlayerID")
        ' When the victim receiver is flagged IFIC, the transmitter antenna, gain, power and
        ' modulation fields are shown as " - " placeholders.
        If STRParameterToBOOLEAN(dr, "RXIFIC") Then
            AntennaType = " - "
            MaxGain = " - "
            RFPowerLevel = " - "
            ModulationType = " - "
        Else
            AntennaType = STRParameterToString(dr, "TXAntennaPattern")
            ' Numbers are formatted with the current culture; for example 45.678 becomes "45.68
            ' dBi" and an empty field becomes "0.00 dBi" because DBLParameterToDBL returns 0.
            MaxGain = DBLParameterToDBL(dr, "TXGainMaxdB").ToString("#0.00 dBi")
            RFPowerLevel = DBLParameterToDBL(dr, "TXPower").ToString("##0.000 dBW")
            ModulationType = STRParameterToString(dr, "ModulationScheme")
        End If
        ' The stored value is printed as is with a GHz label, with no scaling: 2.2 becomes
        ' "2.200000 GHz".
        Frequency = DBLParameterToDBL(dr, "Frequency").ToString("##0.000000 GHz")


        ' Maps the short player codes to display names; any other code leaves Type unchanged.
        Select Case STRParameterToString(dr, "TXPlayerType")
            Case "SAT"
                Type = "Satellite"
            Case "GSO"
                Type = "GSO Satellite"
            Case "ES"
                Type = "Earth-Station"
            Case "EXT"
                Type = "Spacecraft"
        End Select

    End Sub

    ''' <summary>
    ''' Fills display strings for the victim receiver. For satellite-like types the last two outputs
    ''' are loop bandwidths; for RADAR, PS, FSS and AIRBORNE CarrierLoop holds the frequency
    ''' instead, and PS replaces NoiseTemperature with the sensor mode text.
    ''' </summary>
    Public Sub GetVRSummary(ByRef ds As DataSet, ByRef Type As String, ByRef ID As String, ByRef AntennaType As String, ByRef MaxGain As String, ByRef NoiseTemperature As String, ByRef CarrierLoop As String, ByRef DataLoop As String)
        Dim dr As DataRow = ds.Tables("VTVRLink").Rows(0)

        ID = STRParameterToString(dr, "RXPlayerID")
        AntennaType = STRParameterToString(dr, "RXAntennaPattern")
        ' Gain and noise temperature are always set, before the type-specific branches may
        ' overwrite NoiseTemperature.
        MaxGain = DBLParameterToDBL(dr, "RXGainMaxdB").ToString("#0.00 dBi")
        NoiseTemperature = DBLParameterToDBL(dr, "NoiseTemp").ToString("###0.00 K")


        Select Case STRParameterToString(dr, "RXPlayerType")
            ' The four codes share the loop-bandwidth logic; the If lines pick the display name,
            ' so exactly one of them matches.
            Case "SAT", "EXT", "ES", "GSO"
                If STRParameterToString(dr, "RXPlayerType") = "SAT" Then Type = "Satellite"
                If STRParameterToString(dr, "RXPlayerType") = "ES" Then Type = "Earth-Station"
                If STRParameterToString(dr, "RXPlayerType") = "GSO" Then Type = "GSO Satellite"
                If STRParameterToString(dr, "RXPlayerType") = "EXT" Then Type = "Spacecraft"

                ' IFIC prefixes the name, e.g. "SAT" gives "IFIC Satellite".
                If STRParameterToBOOLEAN(dr, "RXIFIC") Then
                    Type = "IFIC " & Type
                    CarrierLoop = (DBLParameterToDBL(dr, "BWDataLoop") / 1000).ToString("#######0.00 kHz")
                    DataLoop = DBLParameterToDBL(dr, "").ToString("###########0.00 Hz")
                Else
                    ' Bandwidths are divided by 1000 for display, so a stored 2500 becomes "2.50
                    ' kHz".
                    CarrierLoop = (DBLParameterToDBL(dr, "BWCarrierLoop") / 1000).ToString("#######0.00 kHz")
                    DataLoop = (DBLParameterToDBL(dr, "BWDataLoop") / 1000).ToString("#######0.00 kHz")
                End If
            ' For a code not listed in any Case, Type, CarrierLoop and DataLoop all keep the
            ' caller's values.
            Case "RADAR"
                Type = "Radar Station"
                CarrierLoop = DBLParameterToDBL(dr, "Frequency").ToString("##0.000000 GHz")
                DataLoop = (DBLParameterToDBL(dr, "BWDataLoop") / 1000).ToString("#######0.00 kHz")
            Case "PS"
                Type = "Passive Sensor"
                NoiseTemperature = STRParameterToString(dr, "SensorMode")
                CarrierLoop = DBLParameterToDBL(dr, "Frequency").ToString("##0.000000 GHz")
                DataLoop = (DBLParameterToDBL(dr, "BWDataLoop") / 1000).ToString("#######0.00 kHz")
            Case "FSS"
                Type = "Fixed Service Station"
                CarrierLoop = DBLParameterToDBL(dr, "Frequency").ToString("##0.000000 GHz")
                DataLoop = (DBLParameterToDBL(dr, "BWDataLoop") / 1000).ToString("#######0.00 kHz")
            Case "AIRBORNE"
                Type = "Airborne Radar"
                ' The AIRBORNE branch always writes the fixed text "Rotating Radar" into
                ' NoiseTemperature.
                NoiseTemperature = "Rotating Radar"
                CarrierLoop = DBLParameterToDBL(dr, "Frequency").ToString("##0.000000 GHz")
                DataLoop = (DBLParameterToDBL(dr, "BWDataLoop") / 1000).ToString("#######0.00 kHz")
            Case "AIRPLANE"
                ' Same IFIC split as the satellite branch, with the "IFIC Airplane" or "Airplane"
                ' name.
                If STRParameterToBOOLEAN(dr, "RXIFIC") Then
                    Type = "IFIC Airplane"
                    CarrierLoop = (DBLParameterToDBL(dr, "BWDataLoop") / 1000).ToString("#######0.00 kHz")
                    DataLoop = DBLParameterToDBL(dr, "").ToString("###########0.00 Hz")

                Else
                    CarrierLoop = (DBLParameterToDBL(dr, "BWCarrierLoop") / 1000).ToString("#######0.00 kHz")
                    DataLoop = (DBLParameterToDBL(dr, "BWDataLoop") / 1000).ToString("#######0.00 kHz")

                    Type = "Airplane"
                End If


        End Select

    End Sub

    ''' <summary>
    ''' Finds an epoch to use, taking the first match in this order: victim receiver, victim
    ''' transmitter, then interferer rows from index 0 upward. Outputs are only written on a match,
    ''' and found is not reset here, so the caller must pass found = False; passing True skips the
    ''' interferer search.
    ''' </summary>
    Public Sub GetDateAndTime(ds As DataSet, ByRef EpochDate As Date, ByRef EpochTime As String, ByRef found As Boolean, ByRef FromWho As String)
        Dim dr As DataRow = ds.Tables("VTVRLink").Rows(0)
        'Check the VTVR table
        '------------------------------------------------------------
        Dim VRType As String = STRParameterToString(dr, "RXPlayerType")
        Dim VTType As String = STRParameterToString(dr, "TXPlayerType")
        Dim ITType As String = ""
        Dim IRType As String = ""
        ' Once the receiver type matches, the transmitter branch below is not tried, even when
        ' RXMLTAN is filled and no epoch is taken here.
        If VRType = "SAT" Or VRType = "EXT" Or VRType = "PS" Then
            ' STRParameterToString returns "" for a null or missing field, so an unset RXMLTAN
            ' counts as empty.
            If STRParameterToString(dr, "RXMLTAN") = "" Then
                EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
                EpochTime = STRParameterToString(dr, "RXEpochTime")
                FromWho = STRParameterToString(dr, "RXPlayerID")
                found = True
            End If
        ElseIf VTType = "SAT" Or VTType = "EXT" Then
            If STRParameterToBOOLEAN(dr, "TXSSO") = False Then
                EpochDate = STRParameterToEpochDate(dr, "TXEpochDate")
                EpochTime = STRParameterToString(dr, "TXEpochTime")
                FromWho = STRParameterToString(dr, "TXPlayerID")
                found = True
            End If
        End If


        'Check the ITIR table
        '------------------------------------------------------------
        If found = False Then
            For i As Integer = 0 To ds.Tables("ITIRLink").Rows.Count - 1
                ' The found test inside the loop keeps the first matching row's epoch; later rows
                ' are still visited but change nothing.
                If found = False Then
                    dr = ds.Tables("ITIRLink").Rows(i)
                    ITType = STRParameterToString(dr, "RXPlayerType")
                    IRType = STRParameterToString(dr, "TXPlayerType")
                    ' IRType holds the row's TXPlayerType and ITType its RXPlayerType; a SAT or
                    ' EXT transmitter takes priority over the receiver of the same row.
                    If IRType = "SAT" Or IRType = "EXT" Then
                        If STRParameterToBOOLEAN(dr, "TXSSO") = False Then
                            EpochDate = STRParameterToEpochDate(dr, "TXEpochDate")
                            EpochTime = STRParameterToString(dr, "TXEpochTime")
                            FromWho = STRParameterToString(dr, "TXPlayerID")
                            found = True
                        End If
                    Else
                        ' Reached only when the transmitter is not SAT or EXT; the receiver epoch
                        ' is used when RXSSO reads False and the receiver is SAT or EXT.
                        If STRParameterToBOOLEAN(dr, "RXSSO") = False Then
                            If ITType = "SAT" Or ITType = "EXT" Then
                                EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
                                EpochTime = STRParameterToString(dr, "RXEpochTime")
                                FromWho = STRParameterToString(dr, "RXPlayerID")
                                found = True
                            End If
                        End If
                    End If

                End If
            Next
        End If

        '----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Looks only at the victim link: returns True and sets the outputs when a receiver or
    ''' transmitter epoch applies, otherwise False with the outputs unchanged.
    ''' </summary>
    Public Function GetVictimDateAndTime(ds As DataSet, ByRef EpochDate As Date, ByRef EpochTime As String) As Boolean

        Dim dr As DataRow = ds.Tables("VTVRLink").Rows(0)
        'Check the VTVR table
        '------------------------------------------------------------
        Dim VRType As String = STRParameterToString(dr, "RXPlayerType")
        Dim VTType As String = ""
        ' A SAT receiver needs RXSSO False, but EXT and PS receivers are used regardless of their
        ' SSO flag; a SAT receiver with RXSSO True falls through to the transmitter checks.
        If VRType = "SAT" AndAlso Not STRParameterToBOOLEAN(dr, "RXSSO") Then
            EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
            EpochTime = STRParameterToString(dr, "RXEpochTime")
            GetVictimDateAndTime = True
        ElseIf VRType = "EXT" Then
            EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
            EpochTime = STRParameterToString(dr, "RXEpochTime")
            GetVictimDateAndTime = True
        ElseIf VRType = "PS" Then
            EpochDate = STRParameterToEpochDate(dr, "RXEpochDate")
            EpochTime = STRParameterToString(dr, "RXEpochTime")
            GetVictimDateAndTime = True
        Else
            ' The transmitter is checked only when the receiver branch did not match; SAT needs
            ' TXSSO False, EXT is always used.
            VTType = STRParameterToString(dr, "TXPlayerType")
            If VTType = "SAT" Then
                If STRParameterToBOOLEAN(dr, "TXSSO") = False Then
                    EpochDate = STRParameterToEpochDate(dr, "TXEpochDate")
                    EpochTime = STRParameterToString(dr, "TXEpochTime")
                    GetVictimDateAndTime = True
                Else
                    GetVictimDateAndTime = False
                End If
            ElseIf VTType = "EXT" Then
                EpochDate = STRParameterToEpochDate(dr, "TXEpochDate")
                EpochTime = STRParameterToString(dr, "TXEpochTime")
                GetVictimDateAndTime = True
            Else
                GetVictimDateAndTime = False
            End If
        End If

    End Function

    Public Sub DSAddInterferer(ByRef ds As DataSet)
        ' The new row has SubsetID "" and every other field DBNull, the same shape as the row made
        ' by InitInterfererLinkTable.
        ds.Tables("ITIRLink").Rows.Add({""})
    End Sub

    ''' <summary>
    ''' Returns False without change when index is not below the row count; index must not be
    ''' negative, since a negative value passes the check and Rows(index) then throws.
    ''' </summary>
    Public Function DSRemoveInterferer(ByRef ds As DataSet, ByVal index As Integer) As Boolean
        DSRemoveInterferer = False
        If index < ds.Tables("ITIRLink").Rows.Count Then
            ' Delete removes a row added since the last AcceptChanges at once, but a row in
            ' Unchanged or Modified state is only marked Deleted and stays in Rows.Count until
            ' AcceptChanges.
            ds.Tables("ITIRLink").Rows(index).Delete()
            DSRemoveInterferer = True
        End If
    End Function

    Public Function DSgetNumberOfInterferer(ByRef ds As DataSet) As Integer
        ' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        DSgetNumberOfInterferer = ds.Tables("ITIRLink").Rows.Count
    End Function

    ''' <summary>
    ''' Reads one interferer row for display; LinkType keeps the caller's value for a TXPlayerType
    ''' not listed below. Throws when index has no row.
    ''' </summary>
    Public Sub DSGetInterfererInfo(ds As DataSet, index As Integer, ByRef LinkType As String, ByRef TXID As String, ByRef RXID As String, ByRef Frequency As Double, ByRef SubsetID As String)
        Dim dr As DataRow = ds.Tables("ITIRLink").Rows(index)

        Select Case STRParameterToString(dr, "TXPlayerType")
            Case "SAT", "EXT", "GSO"
                ' Built from the stored codes, e.g. "SAT - ES".
                LinkType = STRParameterToString(dr, "TXPlayerType") & " - " & STRParameterToString(dr, "RXPlayerType")
                If STRParameterToBOOLEAN(dr, "TXIFIC") Then
                    ' The IFIC label always says "SAT", also when the code is EXT or GSO.
                    LinkType = "IFIC SAT - " & STRParameterToString(dr, "RXPlayerType")
                End If
            Case "ES"
                LinkType = STRParameterToString(dr, "TXPlayerType") & " - " & STRParameterToString(dr, "RXPlayerType")
                If STRParameterToBOOLEAN(dr, "TXIFIC") Then
                    LinkType = "IFIC ES - " & STRParameterToString(dr, "RXPlayerType")
                End If
            Case "EESS"
                LinkType = "EESS Active SAT"
            Case "FS"
                LinkType = "Fixed Service Station"
            Case "MOBILE"
                LinkType = "Mobile Stations"
        End Select
        TXID = STRParameterToString(dr, "TXPlayerID")
        RXID = STRParameterToString(dr, "RXPlayerID")
        SubsetID = STRParameterToString(dr, "SubsetID")
        ' Raw number with no unit formatting; 0 when the field is empty or unparsable.
        Frequency = DBLParameterToDBL(dr, "Frequency")

    End Sub

    ''' <summary>
    ''' Returns "NONE" only when the row lookup throws, for example on an out-of-range index; a
    ''' missing or null column gives "" through STRParameterToString.
    ''' </summary>
    Public Function DSGetITPlayerType(ByRef ds As DataSet, index As Integer) As String
        Try
            Dim dr As DataRow = ds.Tables("ITIRLink").Rows(index)
            DSGetITPlayerType = STRParameterToString(dr, "TXPlayerType")
        Catch ex As Exception
            DSGetITPlayerType = "NONE"
        End Try
    End Function

    ''' <summary>
    ''' Same as DSGetITPlayerType but for the row's RXPlayerType column.
    ''' </summary>
    Public Function DSGetIRPlayerType(ByRef ds As DataSet, index As Integer) As String
        Try
            Dim dr As DataRow = ds.Tables("ITIRLink").Rows(index)
            DSGetIRPlayerType = STRParameterToString(dr, "RXPlayerType")
        Catch ex As Exception
            DSGetIRPlayerType = "NONE"
        End Try
    End Function

    ''' <summary>
    ''' Columns are added without a type, so each is a String column; the comparison and the readers
    ''' use these exact names.
    ''' </summary>
    Public Sub InitInfoTable(ByRef Table As DataTable)
        Table.Columns.Add("EpochDate")
        Table.Columns.Add("EpochTime")
        Table.Columns.Add("SimulationDuration")
        Table.Columns.Add("SimulationStep")
        Table.Columns.Add("IoReferenceBW")
        Table.Columns.Add("Io")
        Table.Columns.Add("NoverI")
        Table.Columns.Add("CoverI")
        Table.Columns.Add("EsoverNoIo")
        Table.Columns.Add("CoverNI")
        Table.Columns.Add("ProtectionCriterion")
        Table.Columns.Add("IFICIoNo")
        Table.Columns.Add("IFICLinkDeg")
        Table.Columns.Add("IoCriterion1")
        Table.Columns.Add("IoCriterion2")
        Table.Columns.Add("NumberOfInterferers")
        Table.Columns.Add("REC363")
        ' Seeds the single GeneralInfo row: EpochDate gets "" and the other columns stay DBNull.
        Table.Rows.Add({""})
    End Sub

    ''' <summary>
    ''' Victim link columns; row 0 of this table is the only row the getters read.
    ''' </summary>
    Public Sub InitVictimLinkTable(ByRef Table As DataTable)
        Table.Columns.Add("TXPlayerType")
        Table.Columns.Add("RXPlayerType")
        Table.Columns.Add("TXPlayerID")
        Table.Columns.Add("RXPlayerID")
        Table.Columns.Add("TXSSO")
        Table.Columns.Add("TXMLTAN")
        Table.Columns.Add("TXSemiMajorAxis")
        Table.Columns.Add("TXEccentricity")
        Table.Columns.Add("TXInclination")
        Table.Columns.Add("TXEpochDate")
        Table.Columns.Add("TXEpochTime")
        Table.Columns.Add("TXRightAscension")
        Table.Columns.Add("TXPerigeeArgument")
        Table.Columns.Add("TXMeanAnomaly")
        Table.Columns.Add("TXExternalFilename")
        Table.Columns.Add("TXMinimumRange")
        Table.Columns.Add("RXSSO")
        Table.Columns.Add("RXMLTAN")
        Table.Columns.Add("RXSemiMajorAxis")
        Table.Columns.Add("RXEccentricity")
        Table.Columns.Add("RXInclination")
        Table.Columns.Add("RXEpochDate")
        Table.Columns.Add("RXEpochTime")
        Table.Columns.Add("RXRightAscension")
        Table.Columns.Add("RXPerigeeArgument")
        Table.Columns.Add("RXMeanAnomaly")
        Table.Columns.Add("RXExternalFilename")
        Table.Columns.Add("TXLongitude")
        Table.Columns.Add("TXLatitude")
        Table.Columns.Add("TXAltitude")
        Table.Columns.Add("TXMinElevation")
        Table.Columns.Add("RXLongitude")
        Table.Columns.Add("RXLatitude")
        Table.Columns.Add("RXAltitude")
        Table.Columns.Add("RXMinElevation")
        Table.Columns.Add("FSSElevation")
        Table.Columns.Add("FSSAzimuth")
        Table.Columns.Add("FDPStep")
        Table.Columns.Add("FDPmode")
        Table.Columns.Add("FDPAzimuthStart")
        Table.Columns.Add("FDPAzimuthEnd")
        Table.Columns.Add("LongitudeStart")
        Table.Columns.Add("LongitudeEnd")
        Table.Columns.Add("LatitudeStart")
        Table.Columns.Add("LatitudeEnd")
        Table.Columns.Add("AltitudeStart")
        Table.Columns.Add("AltitudeEnd")
        Table.Columns.Add("PlaneLongitudeStep")
        Table.Columns.Add("PlaneLatitudeStep")
        Table.Columns.Add("PlaneAltitudeStep")
        Table.Columns.Add("TXPower")
        Table.Columns.Add("Frequency")
        Table.Columns.Add("SymbolRate")
        Table.Columns.Add("TXFeederLoss")
        Table.Columns.Add("TXEnvAttenuation")
        Table.Columns.Add("TiltAngle")
        Table.Columns.Add("RotationSpeed")
        Table.Columns.Add("ScanStartAngle")
        Table.Columns.Add("ScanStopAngle")
        Table.Columns.Add("OpeningAngle")
        Table.Columns.Add("SensorMode")
        Table.Columns.Add("RS2017")
        Table.Columns.Add("LongitudeLeft")
        Table.Columns.Add("LongitudeRight")
        Table.Columns.Add("LatitudeUpper")
        Table.Columns.Add("LatitudeLower")
        Table.Columns.Add("NoiseTemp")
        Table.Columns.Add("RXFeederLoss")
        Table.Columns.Add("BWCarrierLoop")
        Table.Columns.Add("TechDegCarrierLoop")
        Table.Columns.Add("SquaringLoss")
        Table.Columns.Add("BWDataLoop")
        Table.Columns.Add("TechDegDataLoop")
        Table.Columns.Add("RXIFIC")
        Table.Columns.Add("RXMatchedFilter")
        Table.Columns.Add("MatchedFilterType")
        Table.Columns.Add("RadarElevation")
        Table.Columns.Add("RadarRotationSpeed")
        Table.Columns.Add("RadarTiltAngle")
        Table.Columns.Add("TXAntennaPattern")
        Table.Columns.Add("TXGainMaxdB")
        Table.Columns.Add("TXDiameter")
        Table.Columns.Add("TXEfficiency")
        Table.Columns.Add("TXCoefA")
        Table.Columns.Add("TXUDAPointing")
        Table.Columns.Add("TXLN")
        Table.Columns.Add("TXLF")
        Table.Columns.Add("TXZ")
        Table.Columns.Add("TXPointing")
        Table.Columns.Add("TXSurfaceAccuracy")
        Table.Columns.Add("TXUserAngle")
        Table.Columns.Add("TXUserGain")
        Table.Columns.Add("TXRollOffStart")
        Table.Columns.Add("TXRollOffEnd")
        Table.Columns.Add("TXGainConstant")
        Table.Columns.Add("TXLogConstant")
        Table.Columns.Add("RXAntennaPattern")
        Table.Columns.Add("RXGainMaxdB")
        Table.Columns.Add("RXDiameter")
        Table.Columns.Add("RXEfficiency")
        Table.Columns.Add("RXCoefA")
        Table.Columns.Add("RXUDAPointing")
        Table.Columns.Add("RXLN")
        Table.Columns.Add("RXLF")
        Table.Columns.Add("RXZ")
        Table.Columns.Add("RXPointing")
        Table.Columns.Add("RXSurfaceAccuracy")
        Table.Columns.Add("RXUserAngle")
        Table.Columns.Add("RXUserGain")
        Table.Columns.Add("RXRollOffStart")
        Table.Columns.Add("RXRollOffEnd")
        Table.Columns.Add("RXGainConstant")
        Table.Columns.Add("RXLogConstant")
        Table.Columns.Add("ModulationScheme")
        Table.Columns.Add("ModulationIndex")
        Table.Columns.Add("SubcarrierFrequency")
        Table.Columns.Add("SpreadSpectrumChipRate")
        Table.Columns.Add("DespreadingLoss")

        ' The one victim row is created here; the getters read Rows(0) and throw if it is missing.
        Table.Rows.Add({""})
    End Sub

    ''' <summary>
    ''' Interferer columns; each row of this table is one interferer, and SubsetID comes first so
    ''' the seeded row has SubsetID "".
    ''' </summary>
    Public Sub InitInterfererLinkTable(ByRef Table As DataTable)
        Table.Columns.Add("SubsetID")
        Table.Columns.Add("TXPlayerType")
        Table.Columns.Add("RXPlayerType")
        Table.Columns.Add("TXPlayerID")
        Table.Columns.Add("RXPlayerID")
        Table.Columns.Add("TXSSO")
        Table.Columns.Add("TXMLTAN")
        Table.Columns.Add("TXSemiMajorAxis")
        Table.Columns.Add("TXEccentricity")
        Table.Columns.Add("TXInclination")
        Table.Columns.Add("TXEpochDate")
        Table.Columns.Add("TXEpochTime")
        Table.Columns.Add("TXRightAscension")
        Table.Columns.Add("TXPerigeeArgument")
        Table.Columns.Add("TXMeanAnomaly")
        Table.Columns.Add("TXExternalFilename")
        Table.Columns.Add("TXMinimumRange")
        Table.Columns.Add("RXSSO")
        Table.Columns.Add("RXMLTAN")
        Table.Columns.Add("RXSemiMajorAxis")
        Table.Columns.Add("RXEccentricity")
        Table.Columns.Add("RXInclination")
        Table.Columns.Add("RXEpochDate")
        Table.Columns.Add("RXEpochTime")
        Table.Columns.Add("RXRightAscension")
        Table.Columns.Add("RXPerigeeArgument")
        Table.Columns.Add("RXMeanAnomaly")
        Table.Columns.Add("RXExternalFilename")
        Table.Columns.Add("TXLongitude")
        Table.Columns.Add("TXLatitude")
        Table.Columns.Add("TXAltitude")
        Table.Columns.Add("TXMinElevation")
        Table.Columns.Add("RXLongitude")
        Table.Columns.Add("RXLatitude")
        Table.Columns.Add("RXAltitude")
        Table.Columns.Add("RXMinElevation")
        Table.Columns.Add("NumberOfStations")
        Table.Columns.Add("TerrestrialStations")
        Table.Columns.Add("MaritimeStations")
        Table.Columns.Add("DeploymentStrategy")
        Table.Columns.Add("DistanceStations")
        Table.Columns.Add("AltitudeStations")
        Table.Columns.Add("LongitudeLeft")
        Table.Columns.Add("LongitudeRight")
        Table.Columns.Add("LatitudeLower")
        Table.Columns.Add("LatitudeUpper")
        Table.Columns.Add("ElevationLower")
        Table.Columns.Add("ElevationUpper")
        Table.Columns.Add("AzimuthStart")
        Table.Columns.Add("AzimuthEnd")
        Table.Columns.Add("ElevationDistribution")
        Table.Columns.Add("Kmanual")
        Table.Columns.Add("TXPower")
        Table.Columns.Add("IFICPowerDensity")
        Table.Columns.Add("Frequency")
        Table.Columns.Add("SymbolRate")
        Table.Columns.Add("TXFeederLoss")
        Table.Columns.Add("TXPolarisationLoss")
        Table.Columns.Add("TXEnvAttenuation")
        Table.Columns.Add("TXIFICBandwidth")
        Table.Columns.Add("TransmContinuos")
        Table.Columns.Add("ButterWorth")
        Table.Columns.Add("ButterWorthOrder")
        Table.Columns.Add("ButterWorthFrequency")
        Table.Columns.Add("TXIFIC")
        Table.Columns.Add("VcmAcmMode")    'VALID ONLY WITH ACM (RS2017)
        Table.Columns.Add("VcmAcmAngle")  'VALID ONLY WITH ACM  (RS2017)
        Table.Columns.Add("VcmAcmGain")    'VALID ONLY WITH ACM  (RS2017)
        Table.Columns.Add("ExclusionAngle")    'VALID ONLY WITH ACM  (RS2017)
        Table.Columns.Add("DutyCycle")
        Table.Columns.Add("TiltAngle")
        Table.Columns.Add("RotationSpeed")
        Table.Columns.Add("ScanStartAngle")
        Table.Columns.Add("ScanStopAngle")
        Table.Columns.Add("OpeningAngle")
        Table.Columns.Add("SensorMode")         'ONLY FOR STD_NG
        Table.Columns.Add("TXAntennaPattern")
        Table.Columns.Add("TXGainMaxdB")
        Table.Columns.Add("TXDiameter")
        Table.Columns.Add("TXEfficiency")
        Table.Columns.Add("TXCoefA")
        Table.Columns.Add("TXUDAPointing")
        Table.Columns.Add("TXLN")
        Table.Columns.Add("TXLF")
        Table.Columns.Add("TXZ")
        Table.Columns.Add("TXPointing")
        Table.Columns.Add("TXSurfaceAccuracy")
        Table.Columns.Add("TXUserAngle")
        Table.Columns.Add("TXUserGain")
        Table.Columns.Add("TXRollOffStart")
        Table.Columns.Add("TXRollOffEnd")
        Table.Columns.Add("TXGainConstant")
        Table.Columns.Add("TXLogConstant")
        Table.Columns.Add("ModulationScheme")
        Table.Columns.Add("ModulationIndex")
        Table.Columns.Add("SubcarrierFrequency")
        Table.Columns.Add("Leakage")
        Table.Columns.Add("ToneFrequency")
        Table.Columns.Add("ToneModulationIndex")
        ' The first interferer row starts with SubsetID "" and all other fields DBNull.
        Table.Rows.Add({""})
    End Sub

    ''' <summary>
    ''' Returns the field as text for display: "0" when the field is empty, null, missing or throws,
    ''' exponent notation rewritten as fixed notation, and any other text returned unchanged.
    ''' </summary>
    Public Function DBLParameterToString(ByRef row As DataRow, ByRef Name As String) As String
        DBLParameterToString = "0"
        Dim s As String = "0"
        Dim rp As Double = 0.0
        Try
            s = row(Name).ToString
            ' Any of E, e, d or D in the text sends it through getDBLfromTEXT instead of being
            ' returned as is.
            If s.Contains("E") Or s.Contains("e") Or s.Contains("d") Or s.Contains("D") Then
                rp = getDBLfromTEXT(s)
                ' The format prints at least one integer digit and up to ten decimals with no
                ' trailing zeros, using the current culture's separator.
                DBLParameterToString = rp.ToString("###################0.##########")
            Else
                DBLParameterToString = s
            End If
            ' Covers the "" that ToString gives for DBNull.
            If DBLParameterToString = "" Then DBLParameterToString = "0"
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Returns the field as a number, 0 for an empty, null or missing field or for text that fails
    ''' to parse, since the Catch swallows the error and the initial 0 stays.
    ''' </summary>
    <Extension()> Public Function DBLParameterToDBL(ByRef row As DataRow, ByRef Name As String) As Double
        DBLParameterToDBL = 0.0
        Try
            If row(Name).ToString <> "" Then
                Dim s As String = ""
                s = row(Name).ToString
                ' Text with E, e, d or D goes through getDBLfromTEXT; the rest is parsed with
                ' culture_enUS, so "2200.5" gives 2200.5.
                If s.Contains("E") Or s.Contains("e") Or s.Contains("d") Or s.Contains("D") Then
                    DBLParameterToDBL = getDBLfromTEXT(s)
                Else
                    DBLParameterToDBL = Double.Parse(row(Name).ToString, culture_enUS)
                End If
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Returns "" when the column is missing (the indexer throws) or the value is DBNull (the
    ''' conversion to String throws).
    ''' </summary>
    Public Function STRParameterToString(ByRef row As DataRow, ByRef Name As String) As String
        STRParameterToString = ""
        Try
            STRParameterToString = row(Name)
        Catch ex As Exception

        End Try
    End Function

    Public Function STRParameterToBOOLEAN(ByRef row As DataRow, ByRef Name As String) As Boolean
        STRParameterToBOOLEAN = False
        Try
            ' The stored text is converted to Boolean; a null, missing or unconvertible value
            ' leaves False.
            STRParameterToBOOLEAN = row(Name)
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Reads a day/month/year text field with two-digit day and month and four-digit year; on
    ''' failure it shows a message box and returns the default set on the first line, so callers
    ''' always get a date.
    ''' </summary>
    <Extension()> Public Function STRParameterToEpochDate(ByRef row As DataRow, ByRef Name As String) As Date
        STRParameterToEpochDate = "01/01/2000"
        Try
            ' ParseExact with the invariant culture rejects any other layout, such as one-digit
            ' days or a different separator.
            STRParameterToEpochDate = Date.ParseExact(row(Name).ToString, "dd/MM/yyyy", CultureInfo.InvariantCulture)
        Catch ex As Exception
            MsgBox("Error on reading EpochDate - Check IT")
        End Try
    End Function

    ''' <summary>
    ''' Returns the time field as a Date; on failure it shows a message box and returns the default,
    ''' whose time of day is midnight.
    ''' </summary>
    <Extension()> Public Function STRParameterToEpochTime(ByRef row As DataRow, ByRef Name As String) As Date
        STRParameterToEpochTime = "00:00:00"
        Try
            ' CStr throws on DBNull, which lands in the Catch, shows the message and keeps the
            ' default.
            STRParameterToEpochTime = CStr(row(Name))
        Catch ex As Exception
            MsgBox("Error on reading EpochTime - Check IT")
        End Try
    End Function

    ''' <summary>
    ''' Clears every field of the row in place; the row stays in its table with the same columns.
    ''' </summary>
    Public Sub CleanRow(ByRef row As DataRow)
        For i As Integer = 0 To row.ItemArray.Count - 1
            row(i) = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Reports errors gathered in ErrorDSMgm: asks the user, writes one line per entry to a debug
    ''' file when the answer is Yes, confirms the file name, then empties the list. Does nothing
    ''' when the list is empty.
    ''' </summary>
    Public Sub CheckErrorOnDSMgm()
        If ErrorDSMgm.Count > 0 Then
            Dim flagwrite As Boolean = False
            Dim DebugFile As New MsgPopUp2btn("A critical error occurred in updating DS" & vbCrLf & "Do you want to write the debug file?")
            Dim filewritten As String = ""
            DebugFile.ShowDialog()
            If DebugFile.DialogResult = DialogResult.Yes Then
                Dim swErr As IO.StreamWriter
                'SAVE DEBUG STRING
                'Day + Month + Year + "_" + hour + min + sec

                filewritten = "debug_" & Date.Now.Date.ToString("ddMMyyyy") & "_" & Date.Now.TimeOfDay.ToString("hhmmss") & ".txt"
                ' The name has no folder, so the file is created in the process's current working
                ' directory; an existing file of the same name is overwritten.
                swErr = New IO.StreamWriter(filewritten)

                For i As Integer = 0 To ErrorDSMgm.Count - 1
                    swErr.WriteLine(ErrorDSMgm(i))
                Next
                ' Closing flushes the lines; an exception while writing leaves the prompt form
                ' undisposed and the list not cleared.
                swErr.Close()
                flagwrite = True
                DebugFile.Dispose()
            End If
            ' The form is disposed in the Yes branch or here on Cancel.
            If DebugFile.DialogResult = DialogResult.Cancel Then
                DebugFile.Dispose()
            End If
            If flagwrite Then
                Dim fileready As New MsgPopUp(filewritten & " written")
                fileready.ShowDialog()
                fileready.Dispose()
            End If
            ' Reported once: the next update shows only its own errors.
            ErrorDSMgm.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Counts SubsetIDs used by at least two interferer rows, looked at only when there are more
    ''' than two interferers. Example: four rows with SubsetID A, A, B, "" give the candidates A and
    ''' B; A occurs twice and is kept, B once and is dropped, so the result is 1. With only two
    ''' rows, A and A, the result is 0.
    ''' </summary>
    Public Function DSgetNumberOfSubset(ByVal ds As DataSet) As Integer
        Dim NumOfIter As Integer = DSgetNumberOfInterferer(ds)
        Dim itemflag As Boolean = True
        Dim listofsubsetID As New List(Of String)
        Dim listofsubsetID_temp As New List(Of String)
        Dim SubsetIDcounter As Integer = 0
        ' With two or fewer interferers the candidate list stays empty and the result is 0.
        If NumOfIter > 2 Then
            For i As Integer = 0 To NumOfIter - 1
                itemflag = True
                'CONTROL ON THE SUBSETID THAT IS NOT UPDATED
                For j As Integer = 0 To listofsubsetID_temp.Count - 1
                    If STRParameterToString(ds.Tables("ITIRLink").Rows(i), "SubsetID") = listofsubsetID_temp(j) Then
                        itemflag = False
                    End If
                Next
                If itemflag = True And STRParameterToString(ds.Tables("ITIRLink").Rows(i), "SubsetID") <> "" Then listofsubsetID_temp.Add(STRParameterToString(ds.Tables("ITIRLink").Rows(i), "SubsetID"))
            Next
        End If

        'If the list of subsetID > 0 its elements are counted and added to the listofsubsetId
        'only if the number of interferer > 2
        If listofsubsetID_temp.Count > 0 Then
            For i As Integer = 0 To listofsubsetID_temp.Count - 1
                SubsetIDcounter = 0
                ' Counts occurrences over all rows, including the row that introduced the
                ' candidate.
                For j As Integer = 0 To NumOfIter - 1
                    If listofsubsetID_temp(i) = STRParameterToString(ds.Tables("ITIRLink").Rows(j), "SubsetID") Then
                        SubsetIDcounter += 1
                    End If
                Next
                'Only if SubsetIDcounter>=2 i.e. at least there are two VRs linked to the same VT
                'the subsetID is chosen for the analysis
                If SubsetIDcounter >= 2 Then
                    ' The IDs kept here are the ones DSgetSubsetIDList returns, so that function's
                    ' count equals this result.
                    listofsubsetID.Add(listofsubsetID_temp(i))
                End If
            Next
        End If
        ' The list is discarded; only its size is returned.
        DSgetNumberOfSubset = listofsubsetID.Count
    End Function

    ''' <summary>
    ''' Same selection as DSgetNumberOfSubset but returns the IDs themselves, in order of first
    ''' appearance; the two must stay in step, since callers can rely on the list length matching
    ''' the count.
    ''' </summary>
    Public Function DSgetSubsetIDList(ByVal ds As DataSet) As List(Of String)
        Dim NumOfIter As Integer = DSgetNumberOfInterferer(ds)
        Dim itemflag As Boolean = True
        Dim listofsubsetID As New List(Of String)
        Dim listofsubsetID_temp As New List(Of String)
        Dim SubsetIDcounter As Integer = 0
        ' As in DSgetNumberOfSubset, two or fewer interferers give an empty list.
        If NumOfIter > 2 Then
            For i As Integer = 0 To NumOfIter - 1
                itemflag = True
                'CONTROL ON THE SUBSETID THAT IS NOT UPDATED
                For j As Integer = 0 To listofsubsetID_temp.Count - 1
                    If STRParameterToString(ds.Tables("ITIRLink").Rows(i), "SubsetID") = listofsubsetID_temp(j) Then
                        itemflag = False
                    End If
                Next
                If itemflag = True And STRParameterToString(ds.Tables("ITIRLink").Rows(i), "SubsetID") <> "" Then listofsubsetID_temp.Add(STRParameterToString(ds.Tables("ITIRLink").Rows(i), "SubsetID"))
            Next
        End If

        'If the list of subsetID > 0 its elements are counted and added to the listofsubsetId
        'only if the number of interferer > 2
        If listofsubsetID_temp.Count > 0 Then
            For i As Integer = 0 To listofsubsetID_temp.Count - 1
                SubsetIDcounter = 0
                For j As Integer = 0 To NumOfIter - 1
                    If listofsubsetID_temp(i) = STRParameterToString(ds.Tables("ITIRLink").Rows(j), "SubsetID") Then
                        SubsetIDcounter += 1
                    End If
                Next
                'Only if SubsetIDcounter>=2 i.e. at least there are two VRs linked to the same VT
                'the subsetID is chosen for the analysis
                If SubsetIDcounter >= 2 Then
                    listofsubsetID.Add(listofsubsetID_temp(i))
                End If
            Next
        End If
        ' A new list on each call, so the caller may change it without touching the DataSet.
        DSgetSubsetIDList = listofsubsetID

    End Function

End Module
