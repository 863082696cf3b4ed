' Moves link parameters between setfile XML and the link setup form, and builds a new setfile
' dataset from existing victim and interferer setfiles. On the loading path, a file is read with
' ReadXML and one link row is picked. The player types are set, then each group of form controls
' is filled through the DStoUILink helpers, which return failure text instead of throwing. On the
' building path, the old files are read and their general info, victim link and every interferer
' link row are copied into rows of the new dataset through the NewDS helpers. Any unexpected
' exception on either path ends in the modal setfile loading warning.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Map.Dashboard.Model
Imports DXApplication5.RXPlayer
Imports DXApplication5.TXPlayer

Partial Module LinkSetupMgmModule

    ''' <summary>
    ''' Fills the TX, modulation and RX controls of the form from a victim link row. Returns the
    ''' joined error text of the sections that failed, or an empty string when all succeeded. Each
    ''' section has its own Try, so a failure in one still lets the later sections load.
    ''' </summary>
    Private Function DStoUILink_VictimPars(ByRef LinkSetupObj As LinkSetupMgmForm, ByVal row As DataRow) As String

        DStoUILink_VictimPars = ""

        'UPDATE TX PARAMATERS UI
        Try
            ' The TXRXIFIC flag set below later decides the RX branch. If one of these two lines
            ' throws before the flag is set, the RX section runs with the flag's previous value.
            LinkSetupObj.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
            LinkSetupObj.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
            ' This is a text comparison: only the exact string "True" selects IFIC mode, and any
            ' other value, including an empty one, takes the normal branch. In IFIC mode, TX
            ' power, symbol rate and feeder loss are not loaded and keep their earlier text.
            If STRParameterToString(row, "RXIFIC").ToString() = "True" Then
                LinkSetupObj.TXRXIFIC = True
            Else
                LinkSetupObj.TXRXIFIC = False
                LinkSetupObj.TXPars.TXPower.Text = DBLParameterToString(row, "TXPower")
                ' The stored value is divided by 1000 for display, so a stored 2048000 shows as
                ' "2048".
                LinkSetupObj.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "SymbolRate") / 1000).ToString()
                LinkSetupObj.TXPars.FeederLoss.Text = DBLParameterToString(row, "TXFeederLoss")
            End If
        Catch
            DStoUILink_VictimPars &= "Error on UI updating:  TX PARAMETERS"
        End Try

        'UPDATE MODULATION PARAMETERS UI
        ' The modulation goes before the receiver: choosing a scheme resets the loop values that
        ' the receiver section then loads.
        Try
            ' Skipped entirely for IFIC links, which leaves the modulation controls as they were.
            If STRParameterToBOOLEAN(row, "RXIFIC") = False Then
                LinkSetupObj.ModulationPars.ModulationType.SelectedItem = STRParameterToString(row, "ModulationScheme")
                ' The four PSK schemes get a fixed leakage of -30 rather than a stored value. The
                ' two subcarrier schemes load the index and the subcarrier frequency divided by
                ' 1000. BI-PHASE and Ranging Signal load only the index, and Carrier Only loads
                ' nothing.
                Select Case CStr(LinkSetupObj.ModulationPars.ModulationType.SelectedItem)
                    Case "Carrier Only"
                    Case "BPSK"
                        LinkSetupObj.ModulationPars.Leakage.Text = "-30"
                    Case "8PSK"
                        LinkSetupObj.ModulationPars.Leakage.Text = "-30"
                    Case "QPSK"
                        LinkSetupObj.ModulationPars.Leakage.Text = "-30"
                    Case "16PSK"
                        LinkSetupObj.ModulationPars.Leakage.Text = "-30"
                    Case "Squarewave Subcarrier"
                        LinkSetupObj.ModulationPars.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                        LinkSetupObj.ModulationPars.Subcarrier.Text = (DBLParameterToDBL(row, "SubcarrierFrequency") / 1000).ToString()
                    Case "Sinewave Subcarrier"
                        LinkSetupObj.ModulationPars.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                        LinkSetupObj.ModulationPars.Subcarrier.Text = (DBLParameterToDBL(row, "SubcarrierFrequency") / 1000).ToString()
                    Case "BI-PHASE"
                        LinkSetupObj.ModulationPars.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                    Case "Ranging Signal"
                        LinkSetupObj.ModulationPars.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                    Case Else
                End Select
                LinkSetupObj.ModulationPars.RefreshView()
            End If
        Catch
            DStoUILink_VictimPars &= "Error on UI updating:  MODULATION"
        End Try

        'UPDATE RX PARAMETERS
        Try
            LinkSetupObj.HWPars.NoiseTemp.Text = DBLParameterToString(row, "NoiseTemp")
            LinkSetupObj.HWPars.FeederLoss.Text = DBLParameterToString(row, "RXFeederLoss")
            ' Branches on the flag set in the TX section rather than rereading the row.
            If LinkSetupObj.TXRXIFIC = False Then
                LinkSetupObj.LoopPars.CarrierLoopBW.Text = (DBLParameterToDBL(row, "BWCarrierLoop") / 1000).ToString()
                LinkSetupObj.LoopPars.DataLoopBW.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString()
                LinkSetupObj.LoopPars.CarrierLoopDeg.Text = DBLParameterToString(row, "TechDegCarrierLoop")
                LinkSetupObj.LoopPars.DataLoopDeg.Text = DBLParameterToString(row, "TechDegDataLoop")
                ' Squaring loss is loaded only for the four PSK schemes; for any other scheme the
                ' field keeps its earlier text.
                If STRParameterToString(row, "ModulationScheme") = "BPSK" Or STRParameterToString(row, "ModulationScheme") = "QPSK" _
                    Or STRParameterToString(row, "ModulationScheme") = "8PSK" Or STRParameterToString(row, "ModulationScheme") = "16PSK" Then
                    LinkSetupObj.LoopPars.SquaringLoss.Text = DBLParameterToString(row, "SquaringLoss")
                End If
            ElseIf LinkSetupObj.TXRXIFIC = True Then
                ' In IFIC mode, the BWDataLoop value is divided by 1000 and the same text is
                ' copied into the TX symbol rate, so a stored 500000 gives "500" in both fields.
                LinkSetupObj.RXIficPars.IFICBandwidth.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString()
                LinkSetupObj.TXPars.SymbolRate.Text = LinkSetupObj.RXIficPars.IFICBandwidth.Text
            End If

            If STRParameterToBOOLEAN(row, "RXMatchedFilter") = True Then
                LinkSetupObj.HWPars.RXMatchedFilter.Checked = True
                ' The two filter-type checks are independent. A type that matches neither string
                ' leaves both boxes unchecked while the matched filter stays on.
                If STRParameterToString(row, "MatchedFilterType") = "sinxoverxsquared" Then
                    LinkSetupObj.HWPars.sinxx2.Checked = True
                Else
                    LinkSetupObj.HWPars.sinxx2.Checked = False
                End If
                If STRParameterToString(row, "MatchedFilterType") = "sinxoverx" Then
                    LinkSetupObj.HWPars.sinxx.Checked = True
                Else
                    LinkSetupObj.HWPars.sinxx.Checked = False
                End If
            Else
                ' With no matched filter, the sinxx box is still checked as the default choice and
                ' sinxx2 is cleared.
                LinkSetupObj.HWPars.RXMatchedFilter.Checked = False
                LinkSetupObj.HWPars.sinxx2.Checked = False
                LinkSetupObj.HWPars.sinxx.Checked = True
            End If
        Catch
            DStoUILink_VictimPars &= "Error on UI updating:  RX PARAMETERS"
        End Try

    End Function
    ''' <summary>
    ''' Loads one interferer, taken as the zero-based row NumberInterferer of the ITIRLink table,
    ''' into the form. An index beyond the row count throws into the Catch, which shows the warning
    ''' and skips every remaining step.
    ''' </summary>
    Public Sub LoadInterferer(ByVal FilePath As String, ByRef LinkSetupObj As LinkSetupMgmForm, ByVal NumberInterferer As Integer)
        Try
            Dim DS As New DataSet
            ReadXML(DS, FilePath)

            'SET TX RX PLAYERS
            Dim row As DataRow = DS.Tables("ITIRLink").Rows(NumberInterferer)
            ' Players are set before any field is filled. The first argument is the RX player type
            ' and the second the TX player type.
            LinkSetupObj.setPlayers(STRParameterToString(row, "RXPlayerType"), STRParameterToString(row, "TXPlayerType"))

            'UI
            Dim LoadErrors As String = ""
            ' Section errors are only collected here, and a single warning is shown at the end
            ' however many sections failed. The antenna load adds nothing to this text.
            LoadErrors &= DStoUILink_RXDynamic(LinkSetupObj, row)
            LoadErrors &= DStoUILink_TXDynamic(LinkSetupObj, row)
            LoadErrors &= DStoUILink_InterfererPars(LinkSetupObj, row)
            DStoUILink_Antenna(LinkSetupObj.AntennaPars_TX, "TX", row)

            'PLAYER SET
            LinkSetupObj.UpdatePlayerType()
            LinkSetupObj.UpdateStructureMode()
            If LoadErrors <> "" Then ShowSetfileLoadWarning()
        Catch ex As Exception
            ShowSetfileLoadWarning()

        End Try
    End Sub
    ''' <summary>
    ''' Fills the interferer TX and modulation controls from a link row and returns error text for
    ''' the failed sections, or an empty string when all succeeded. Unlike the victim loader, it
    ''' also handles polarisation loss, transmission visibility, Butterworth, VcmAcm, exclusion cone
    ''' and duty cycle.
    ''' </summary>
    Private Function DStoUILink_InterfererPars(ByRef LinkSetupObj As LinkSetupMgmForm, ByVal row As DataRow) As String

        DStoUILink_InterfererPars = ""
        'UPDATE TX PARAMATERS UI
        Try
            If STRParameterToString(row, "TXIFIC").ToString() = "True" Then
                LinkSetupObj.TXRXIFIC = True
                LinkSetupObj.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                LinkSetupObj.TXIficPars.TXIFICPowerDensity.Text = DBLParameterToString(row, "IFICPowerDensity")
                ' The bandwidth is divided by 1000 and formatted with the en-US culture, so a
                ' stored 250000 shows as "250" with a period as decimal separator. The non-IFIC
                ' symbol rate below is formatted with the current culture instead.
                LinkSetupObj.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "TXIFICBandwidth") / 1000).ToString(FormatAndConstantModule.culture_enUS)
                LinkSetupObj.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                LinkSetupObj.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")
                ' TransmVisible is the inverse of TransmContinuos: a continuous transmitter leaves
                ' the box unchecked, and any value other than exact "True" checks it.
                If STRParameterToString(row, "TransmContinuos") = "True" Then
                    LinkSetupObj.TXPars.TransmVisible.Checked = False
                Else
                    LinkSetupObj.TXPars.TransmVisible.Checked = True
                End If
            Else
                LinkSetupObj.TXRXIFIC = False
                LinkSetupObj.TXPars.TXPower.Text = DBLParameterToString(row, "TXPower")
                LinkSetupObj.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                LinkSetupObj.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "SymbolRate") / 1000).ToString()
                LinkSetupObj.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                LinkSetupObj.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")
                ' Called only once power, frequency and symbol rate have been written to the
                ' fields.
                LinkSetupObj.UpdateIFICPowerDensity()
                If STRParameterToString(row, "TransmContinuos") = "True" Then
                    LinkSetupObj.TXPars.TransmVisible.Checked = False
                Else
                    LinkSetupObj.TXPars.TransmVisible.Checked = True
                End If
                If STRParameterToString(row, "ButterWorth") = "True" Then
                    LinkSetupObj.TXPars.ButterworthFilter = True
                    LinkSetupObj.TXPars.ButterWorthObj.Order.Text = DBLParameterToString(row, "ButterWorthOrder")
                    LinkSetupObj.TXPars.ButterWorthObj.Frequency.Text = DBLParameterToString(row, "ButterWorthFrequency")
                Else
                    LinkSetupObj.TXPars.ButterworthFilter = False
                End If
                ' When the mode is not "True", the VcmAcm object is left untouched and keeps any
                ' angle and gain it already held.
                If STRParameterToString(row, "VcmAcmMode").ToString() = "True" Then
                    LinkSetupObj.TXPars.VcmAcmObj.SetAngleGain(STRParameterToString(row, "VcmAcmAngle"), STRParameterToString(row, "VcmAcmGain"))
                End If
            End If
            ' An angle of zero or below switches the exclusion cone off and leaves its angle text
            ' unchanged.
            If DBLParameterToDBL(row, "ExclusionAngle") > 0 Then
                LinkSetupObj.TXPars.ExclusionCone = True
                LinkSetupObj.TXPars.ExclusionConeObj.ExclusionAngle.Text = DBLParameterToString(row, "ExclusionAngle")
            Else
                LinkSetupObj.TXPars.ExclusionCone = False
            End If
            ' A duty cycle of zero or below is shown as 100, so a stored 0 gives "100".
            If DBLParameterToDBL(row, "DutyCycle") > 0 Then
                LinkSetupObj.TXPars.DutyCycleValue.Text = DBLParameterToString(row, "DutyCycle")
            Else
                LinkSetupObj.TXPars.DutyCycleValue.Text = 100.ToString()
            End If
            ' Reached only if no step above threw.
            LinkSetupObj.TXPars.RefreshButton()
        Catch
            DStoUILink_InterfererPars &= "Error on UI updating:  TX PARAMETERS"
        End Try


        'UPDATE MODULATION PARAMETERS UI
        Try
            ' Leakage is reset to -30 first, and only the four PSK schemes replace it with the
            ' stored Leakage. IFIC links and every other scheme therefore end with -30.
            LinkSetupObj.ModulationPars.Leakage.Text = "-30".ToString()
            If STRParameterToBOOLEAN(row, "TXIFIC") = False Then
                LinkSetupObj.ModulationPars.ModulationType.SelectedItem = STRParameterToString(row, "ModulationScheme")
                Select Case CStr(LinkSetupObj.ModulationPars.ModulationType.SelectedItem)
                    Case "Carrier Only"
                    Case "BPSK"
                        LinkSetupObj.ModulationPars.Leakage.Text = DBLParameterToString(row, "Leakage")
                    Case "8PSK"
                        LinkSetupObj.ModulationPars.Leakage.Text = DBLParameterToString(row, "Leakage")
                    Case "QPSK"
                        LinkSetupObj.ModulationPars.Leakage.Text = DBLParameterToString(row, "Leakage")
                    Case "16PSK"
                        LinkSetupObj.ModulationPars.Leakage.Text = DBLParameterToString(row, "Leakage")
                    Case "Squarewave Subcarrier"
                        LinkSetupObj.ModulationPars.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                        LinkSetupObj.ModulationPars.Subcarrier.Text = (DBLParameterToDBL(row, "SubcarrierFrequency") / 1000).ToString()
                    Case "Sinewave Subcarrier"
                        LinkSetupObj.ModulationPars.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                        LinkSetupObj.ModulationPars.Subcarrier.Text = (DBLParameterToDBL(row, "SubcarrierFrequency") / 1000).ToString()
                    Case "BI-PHASE"
                        LinkSetupObj.ModulationPars.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                    Case "Ranging Signal"
                        LinkSetupObj.ModulationPars.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                    Case Else
                End Select
                LinkSetupObj.ModulationPars.RefreshView()
            End If
        Catch
            DStoUILink_InterfererPars &= "Error on UI updating:  MODULATION"
        End Try

    End Function

    '=======================================================================================================================================================================================================
    'CREATE VTVR LINK SECTION STARTS HERE
    '=======================================================================================================================================================================================================
    Public Sub addGeneralInfo(ByRef DSnew As DataSet, ByVal VictimFilepath As String, ByVal TimeFrameOverride As DataTable)
        ' DSnew must already hold a GeneralInfo row 0. A failure shows the setfile loading
        ' warning and can leave that row partly filled.
        Try
            ' Requires DSnew to already hold a GeneralInfo row 0 and TimeFrameOverride to hold a
            ' row 0. Only row 0 of the old file is read.
            Dim DSold_General As New DataSet
            ReadXML(DSold_General, VictimFilepath)
            Dim row_oldGen As DataRow = DSold_General.Tables("GeneralInfo").Rows(0)
            Dim row_newGen As DataRow = DSnew.Tables("GeneralInfo").Rows(0)
            Dim row_link As DataRow
            ' The victim link row comes from the Link table when present, otherwise from VTVRLink.
            ' In both cases only row 0 is used.
            If DSold_General.Tables.Contains("Link") Then
                row_link = DSold_General.Tables("Link").Rows(0)
            Else
                row_link = DSold_General.Tables("VTVRLink").Rows(0)
            End If

            Dim row_override As DataRow = TimeFrameOverride.Rows(0)
            ' An empty DURATION means no new time frame, and all four timing fields come from the
            ' old file. Otherwise all four come from the override, even if only DURATION was
            ' filled.
            If STRParameterToString(row_override, "DURATION") = "" Then 'NO NEW TIMEFRAME
                row_newGen.Item("EpochDate") = row_oldGen.Item("EpochDate")
                row_newGen.Item("EpochTime") = row_oldGen.Item("EpochTime")
                row_newGen.Item("SimulationDuration") = row_oldGen.Item("SimulationDuration")
                row_newGen.Item("SimulationStep") = row_oldGen.Item("SimulationStep")
            Else 'TIMEFRAME FROM TREE
                row_newGen.Item("EpochDate") = TimeFrameOverride.Rows(0).Item("EPOCH DATE")
                row_newGen.Item("EpochTime") = TimeFrameOverride.Rows(0).Item("EPOCH TIME")
                row_newGen.Item("SimulationDuration") = TimeFrameOverride.Rows(0).Item("DURATION")
                row_newGen.Item("SimulationStep") = TimeFrameOverride.Rows(0).Item("STEP")
            End If

            row_newGen("Io") = STRParameterToString(row_oldGen, "Io")
            row_newGen("IoReferenceBW") = STRParameterToString(row_oldGen, "IoReferenceBW")
            row_newGen("NoverI") = STRParameterToString(row_oldGen, "NoverI")
            ' The two Io criteria are copied only when non-empty, so an empty old value leaves
            ' whatever the new row already held.
            If STRParameterToString(row_oldGen, "IoCriterion1") <> "" Then row_newGen("IoCriterion1") = STRParameterToString(row_oldGen, "IoCriterion1")
            If STRParameterToString(row_oldGen, "IoCriterion2") <> "" Then row_newGen("IoCriterion2") = STRParameterToString(row_oldGen, "IoCriterion2")
            ' IFIC victims carry the protection criterion plus only the threshold that matches it,
            ' "Io over No" or "Link degradation". Non-IFIC victims carry EsoverNoIo, CoverNI and
            ' CoverI instead.
            If STRParameterToBOOLEAN(row_link, "RXIFIC") = True Then
                row_newGen("ProtectionCriterion") = STRParameterToString(row_oldGen, "ProtectionCriterion")
                If STRParameterToString(row_oldGen, "ProtectionCriterion") = "Io over No" Then
                    row_newGen("IFICIoNo") = STRParameterToString(row_oldGen, "IFICIoNo")
                End If
                If STRParameterToString(row_oldGen, "ProtectionCriterion") = "Link degradation" Then
                    row_newGen("IFICLinkDeg") = STRParameterToString(row_oldGen, "IFICLinkDeg")
                End If
            Else
                row_newGen("EsoverNoIo") = STRParameterToString(row_oldGen, "EsoverNoIo")
                row_newGen("CoverNI") = STRParameterToString(row_oldGen, "CoverNI")
                row_newGen("CoverI") = STRParameterToString(row_oldGen, "CoverI")
            End If

            ' REC363 is always written as "False", whatever the old file held.
            row_newGen("REC363") = "False"
        Catch ex As Exception
            ShowSetfileLoadWarning()
        End Try
    End Sub
    ''' <summary>
    ''' Copies row 0 of the victim link into row 0 of the new VTVRLink table, which must already
    ''' exist. A failure shows the warning and can leave the row partly copied.
    ''' </summary>
    Public Sub addVTVRLink(ByRef DSnew As DataSet, ByVal VictimFilepath As String)
        Try
            'READ OLD SETFILE
            Dim DSold As New DataSet
            ReadXML(DSold, VictimFilepath)

            Dim row_old As DataRow
            If DSold.Tables.Contains("Link") Then
                row_old = DSold.Tables("Link").Rows(0)
            Else
                row_old = DSold.Tables("VTVRLink").Rows(0)
            End If
            Dim row_new As DataRow = DSnew.Tables("VTVRLink").Rows(0)

            '-------------------------------------------------------------DYNAMIC
            NewDS_Dynamic(row_old, row_new)

            '-------------------------------------------------------------PARS
            NewDS_Pars(row_old, row_new, True)

            '-----------------------------------------------------------------------------ANTENNAS
            NewDS_Antenna("RX", row_old, row_new)
            ' RXIFIC is read from the new row, so it sees the value left by the copy steps above.
            ' The RX antenna is always copied, but the TX antenna only for non-IFIC victims.
            If STRParameterToBOOLEAN(row_new, "RXIFIC") = False Then
                NewDS_Antenna("TX", row_old, row_new)
            End If


        Catch ex As Exception
            ShowSetfileLoadWarning()
        End Try
    End Sub
    '=======================================================================================================================================================================================================
    'CREATE ITIR LINK SECTION STARTS HERE
    '=======================================================================================================================================================================================================
    Public Sub addITIRLink(ByRef DSnew As DataSet, ByVal InterfererList As List(Of String()))
        ' Copies every link row of every interferer setfile into the ITIRLink table. In each list
        ' entry, element 0 is the file path and element 2 the subset ID used for single-row files.
        Try
            Dim DSold As New DataSet
            Dim row_new As DataRow = DSnew.Tables("ITIRLink").Rows(0)
            Dim DTlink As DataTable
            ' nrow counts the rows written across all files. The first row reuses the existing row
            ' 0, and each later one appends a new row. For example, files with 1 and 3 rows give
            ' rows 0 to 3 and NumberOfInterferers "4".
            Dim nrow As Integer = 0
            For i = 0 To InterfererList.Count - 1 'FOR EACH INTERFERER
                DSold = New DataSet
                DTlink = New DataTable

                ' Each file is read into a fresh dataset, so tables from earlier files do not
                ' carry over.
                ReadXML(DSold, InterfererList(i)(0))

                If DSold.Tables.Contains("Link") Then
                    DTlink = DSold.Tables("Link")
                Else
                    DTlink = DSold.Tables("ITIRLink")
                End If


                ' A file whose link table has no rows adds nothing and does not advance nrow.
                For r = 0 To DTlink.Rows.Count - 1

                    If nrow <> 0 Then
                        DSnew.Tables("ITIRLink").Rows.Add()
                        row_new = DSnew.Tables("ITIRLink").Rows(DSnew.Tables("ITIRLink").Rows.Count - 1)
                    End If
                    ' Files with several rows keep each row's own SubsetID; a single-row file
                    ' takes the subset ID from the list entry instead.
                    If DTlink.Rows.Count > 1 Then
                        row_new("SubsetID") = STRParameterToString(DTlink.Rows(r), "SubsetID")
                    Else
                        row_new("SubsetID") = InterfererList(i)(2)
                    End If

                    '-------------------------------------------------------------DYNAMIC
                    NewDS_Dynamic(DTlink.Rows(r), row_new)

                    '-------------------------------------------------------------PARS
                    NewDS_Pars(DTlink.Rows(r), row_new, False)

                    '-----------------------------------------------------------------------------ANTENNAS
                    NewDS_Antenna("TX", DTlink.Rows(r), row_new)

                    nrow += 1
                Next r
            Next
            ' Written only after every file has loaded. An exception in any file skips this line
            ' and leaves the rows already added in place. With an empty list, this writes "0" and
            ' row 0 stays untouched.
            DSnew.Tables("GeneralInfo").Rows(0).Item("NumberOfInterferers") = nrow.ToString

        Catch ex As Exception
            ShowSetfileLoadWarning()
        End Try
    End Sub

    ''' <summary>
    ''' Shows a modal warning whose message is split over two lines by CR LF. ShowDialog blocks
    ''' until the popup is closed, and the popup is disposed afterwards.
    ''' </summary>
    Private Sub ShowSetfileLoadWarning()
        Dim MSG As New MsgPopUp("WARNING!" + Chr(13) + Chr(10) + "AN ERROR OCCURRED DURING SETFILE LOADING")
        MSG.ShowDialog()
        MSG.Dispose()
    End Sub

End Module
