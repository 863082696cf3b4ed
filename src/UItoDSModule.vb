''' <summary>
''' Copies what the user entered on the setup, victim and interferer forms into DataSet rows: row 0
''' of GeneralInfo, row 0 of VTVRLink, and one ITIRLink row per interferer. Each public update
''' writes the same form values twice. The working row is filled as it is, and the clean row is
''' passed through CleanRow first. StoreSetup then saves only the clean set as XML. Private UItoDS_*
''' helpers handle one section each and pick columns from player-type strings and option states, so
''' columns they skip keep their earlier contents. Section helpers catch exceptions into ErrorDSMgm,
''' and callers run CheckErrorOnDSMgm afterwards.
''' </summary>
Module UItoDSModule

    ''' <summary>
    ''' Refreshes only GeneralInfo in both datasets, then saves DSclean and records the path.
    ''' VTVRLink and ITIRLink go to the file as they currently stand in DSclean. Victim and
    ''' interferer updates must therefore have run already for their values to be saved.
    ''' </summary>
    Public Sub StoreSetup(ByRef DSworking As DataSet, ByRef DSclean As DataSet, ByRef MainFormObj As MainForm, ByVal XMLFilePath As String)

        Dim VictimFormObj As VictimForm = MainFormObj.VictimFormObject
        Dim InterfererFormObj As InterfererForm = MainFormObj.InterfererFormObject
        Dim HomeFormObj As SetupForm = MainFormObj.HomeFormObject
        ' The interferer count stored in GeneralInfo comes from the interferer form's property,
        ' not from the number of rows in ITIRLink.
        Dim NumberOfInterferer As Integer = InterfererFormObj.NumberOfInterferer

        ' The working row is filled without any cleaning. A GeneralInfo column this pass does not
        ' assign keeps what it held before, for example the IFIC criterion fields when the victim
        ' is not IFIC.
        UItoDS_GeneralInfo(DSworking.Tables("GeneralInfo").Rows(0), HomeFormObj, NumberOfInterferer)

        ' The clean row goes through CleanRow before receiving the same fill. The two copies can
        ' therefore differ only in columns that CleanRow changes and this fill leaves unassigned.
        CleanRow(DSclean.Tables("GeneralInfo").Rows(0))
        UItoDS_GeneralInfo(DSclean.Tables("GeneralInfo").Rows(0), HomeFormObj, NumberOfInterferer)

        ' DSclean is serialised here, not DSworking. Nothing here catches an exception from
        ' WriteXml. If the write throws, SetupFilePath below keeps its old value and the exception
        ' reaches the caller.
        DSclean.WriteXml(XMLFilePath)
        MainFormObj.SetupFilePath = XMLFilePath

    End Sub

    ''' <summary>
    ''' Victim settings live in row 0 of VTVRLink. The working row is filled first, then the clean
    ''' row after CleanRow. Some assignments sit outside every Try, such as the player types and the
    ''' antenna pattern name. An exception there leaves this method before the clean row is
    ''' refreshed and before CheckErrorOnDSMgm runs.
    ''' </summary>
    Public Sub UpdateDS_Victim(ByRef DSworking As DataSet, ByRef DSclean As DataSet, ByVal Vform As VictimForm)

        UItoDS_Victim(DSworking.Tables("VTVRLink").Rows(0), Vform)

        CleanRow(DSclean.Tables("VTVRLink").Rows(0))
        UItoDS_Victim(DSclean.Tables("VTVRLink").Rows(0), Vform)

        ' The check runs once, after both rows are filled. Messages collected during both passes
        ' are handled together. A failure caused by the form's contents is therefore recorded once
        ' per pass.
        CheckErrorOnDSMgm()

    End Sub

    ''' <summary>
    ''' SelectedInterferer is used as a zero-based row index into ITIRLink in both datasets. It must
    ''' be below each table's row count, or the row indexer throws. Only that interferer's row
    ''' changes; the other interferer rows are untouched.
    ''' </summary>
    Public Sub UpdateDS_Interferer(ByRef DSworking As DataSet, ByRef DSclean As DataSet, ByVal IForm As InterfererForm)

        UItoDS_Interferer(DSworking.Tables("ITIRLink").Rows(IForm.SelectedInterferer), IForm)

        CleanRow(DSclean.Tables("ITIRLink").Rows(IForm.SelectedInterferer))
        UItoDS_Interferer(DSclean.Tables("ITIRLink").Rows(IForm.SelectedInterferer), IForm)

        CheckErrorOnDSMgm()

    End Sub

    ''' <summary>
    ''' Unlike StoreSetup, this updates only the one dataset passed in. There is no CleanRow step
    ''' and no file write, only the error check afterwards.
    ''' </summary>
    Public Sub UpdateDS_GeneralInfo(ByRef ds As DataSet, ByVal Hform As SetupForm, ByVal NumberOfInterferers As Integer)

        UItoDS_GeneralInfo(ds.Tables("GeneralInfo").Rows(0), Hform, NumberOfInterferers)
        CheckErrorOnDSMgm()

    End Sub

    ''' <summary>
    ''' The whole fill sits in a single Try, so the first failing field stops the rest. Columns
    ''' assigned before it keep their new values and later columns keep their old ones. A single
    ''' "General INFO" message is added to ErrorDSMgm.
    ''' </summary>
    Private Sub UItoDS_GeneralInfo(row As DataRow, HForm As SetupForm, NumberofInterferers As Integer)

        Try
            ' The date is formatted with a fixed pattern and the invariant culture: two-digit day,
            ' two-digit month and four-digit year, separated by slashes, whatever the user's
            ' regional settings. The time is stored as the raw control text.
            row.Item("EpochDate") = HForm.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
            row.Item("EpochTime") = HForm.EpochTime.Text
            row.Item("SimulationDuration") = TextBoxToString(HForm.SimDuration.Text)
            row.Item("SimulationStep") = TextBoxToString(HForm.TimeStep.Text)
            row.Item("NoverI") = TextBoxToString(HForm.HomeNoIo.Text)
            row.Item("Io") = TextBoxToString(HForm.HomeIo.Text)
            ' The reference-bandwidth column gets whatever getIoRefBW_xml returns for the combo's
            ' selected index. The position in the list, not the displayed text, is what gets
            ' mapped.
            row.Item("IoReferenceBW") = ReferenceBWmodule.getIoRefBW_xml(HForm.RefBW.SelectedIndex)
            row.Item("NumberOfInterferers") = NumberofInterferers

            ' IFIC victims store a protection criterion instead of the three ratio fields. The
            ' three checks are independent, so if several buttons were checked the last assignment
            ' would win. If none is checked, ProtectionCriterion keeps its previous value.
            ' IFICIoNo and IFICLinkDeg are written only under their own criterion.
            If HForm.VictimIFIC Then
                If HForm.IFICProtectionObj.DTTBtn.Checked Then row.Item("ProtectionCriterion") = "Delta T over T = 6%"
                If HForm.IFICProtectionObj.IoNoBtn.Checked Then
                    row.Item("ProtectionCriterion") = "Io over No"
                    row.Item("IFICIoNo") = TextBoxToString(HForm.IFICProtectionObj.IoNo.Text)
                End If
                If HForm.IFICProtectionObj.LinkDegradationBtn.Checked Then
                    row.Item("ProtectionCriterion") = "Link degradation"
                    row.Item("IFICLinkDeg") = TextBoxToString(HForm.IFICProtectionObj.LinkDeg.Text)
                End If
            Else
                ' Nothing in this non-IFIC branch touches ProtectionCriterion. In the working row,
                ' a criterion left over from an earlier IFIC setup therefore stays in place beside
                ' these ratios.
                row.Item("EsoverNoIo") = TextBoxToString(HForm.HomeEsNoIo.Text)

                row.Item("CoverNI") = TextBoxToString(HForm.HomeCaNI.Text)
                row.Item("CoverI") = TextBoxToString(HForm.HomeCI.Text)

            End If

            ' The checkbox is stored as the string "True" or "False", the same string form used
            ' for every flag in this module.
            If HForm.REC363.Checked Then
                row.Item("REC363") = "True"
            Else
                row.Item("REC363") = "False"
            End If

            ' Each criterion is written only when its getter returns text. An empty value leaves
            ' the column as it was, so clearing a criterion on the form does not clear it in the
            ' working row.
            If HForm.getCrit1 <> "" Then row.Item("IoCriterion1") = HForm.getCrit1

            If HForm.IoCriterionFormObj.getCrit2 <> "" Then row.Item("IoCriterion2") = HForm.IoCriterionFormObj.getCrit2

        Catch ex As Exception
            ErrorDSMgm.Add("Error on DS updating:  General INFO")
        End Try

    End Sub

    ''' <summary>
    ''' The player types are written first because the dynamics helper reads them back from the row
    ''' to decide on TXMinimumRange. This method has no Try of its own. An exception in these two
    ''' assignments, or in the antenna helper's pattern assignment, goes straight up to
    ''' UpdateDS_Victim's caller.
    ''' </summary>
    Private Sub UItoDS_Victim(row As DataRow, ByRef VForm As VictimForm)

        row("TXPlayerType") = VForm.VTPlayerType
        row("RXPlayerType") = VForm.VRPlayerType
        UItoDS_Dynamic(VForm, row)
        UItoDS_VictimPars(VForm, row)

        ' The RX antenna is stored for every victim receiver type; no player-type test guards this
        ' call.
        UItoDS_Antenna(VForm.VRMainFormObject.AntennaPars, "RX", row)

        ' In VB, AndAlso binds tighter than Or, so the IficFlag test applies only to the "GSO"
        ' comparison. SAT, ES and EXT transmitters get TX antenna and modulation written whatever
        ' the flag says. GSO gets them only when the flag is False. The flag read here belongs to
        ' the receiver form (VRMainFormObject), not the transmitter form.
        If VForm.VTPlayerType = "SAT" Or VForm.VTPlayerType = "ES" Or VForm.VTPlayerType = "EXT" Or VForm.VTPlayerType = "GSO" AndAlso
            VForm.VRMainFormObject.IficFlag = False Then
            UItoDS_Antenna(VForm.VTMainFormObject.AntennaPars, "TX", row)
            UItoDS_Modulation(VForm.VTMainFormObject.ModulationPars, row)
        End If

    End Sub

    ''' <summary>
    ''' Both types are written from the form, then read back as strings. If either side is empty, an
    ''' error is recorded and the method returns, leaving every other column of the row untouched.
    ''' After that the order matters: InterfererPars sets TXIFIC. The ModulationSubForm2 modulation
    ''' helper reads TXIFIC back from the row to decide whether to write anything.
    ''' </summary>
    Private Sub UItoDS_Interferer(row As DataRow, ByRef IForm As InterfererForm)

        row("TXPlayerType") = IForm.ITPlayerType
        row("RXPlayerType") = IForm.IRPlayerType

        If CStr(row("TXPlayerType")) = "" Or CStr(row("RXPlayerType")) = "" Then
            ErrorDSMgm.Add("Error on DS updating:  Interferer Player Type")
            Exit Sub
        End If

        UItoDS_Dynamic(IForm, row)
        UItoDS_InterfererPars(IForm, row)
        UItoDS_Modulation(IForm.ITMainFormObject.ModulationPars, row)
        ' Only a TX antenna is stored for an interferer; nothing here writes RX antenna columns.
        UItoDS_Antenna(IForm.ITMainFormObject.AntennaPars, "TX", row)

    End Sub

    ''' <summary>
    ''' Copies each grid row's SUBSET value into SubsetID of both datasets, matched by position:
    ''' grid row i goes to ITIRLink row i in ds1 and in ds2. ds1's row count drives the loop, so ds2
    ''' and the grid must have at least that many rows. An empty ITIRLink table in ds1 makes the
    ''' loop run zero times.
    ''' </summary>
    Public Sub UpdateDS_subsetID(ByRef ds1 As DataSet, ByRef ds2 As DataSet, ByVal HomeFormObj As SetupForm)
        ' Closing the active editor ends any cell edit still in progress before the rows are read
        ' through GetDataRow.
        HomeFormObj.GridView1.CloseEditor() ' BugFix for Grid editor and row data confusion

        For currentIndex As Integer = 0 To ds1.Tables("ITIRLink").Rows.Count - 1
            ' ToString turns a DBNull SUBSET cell into an empty string, so SubsetID receives ""
            ' rather than DBNull. The same grid value goes to both datasets.
            ds1.Tables("ITIRLink").Rows(currentIndex)("SubsetID") = HomeFormObj.GridView1.GetDataRow(currentIndex)("SUBSET").ToString()
            ds2.Tables("ITIRLink").Rows(currentIndex)("SubsetID") = HomeFormObj.GridView1.GetDataRow(currentIndex)("SUBSET").ToString()
        Next
    End Sub

    ''' <summary>
    ''' Does the same as the loop above for a single interferer, read from the card view.
    ''' SelectedInterferer indexes both the view and ITIRLink, so the view's row order must match
    ''' the table's.
    ''' </summary>
    Public Sub UpdateDS_SingleSubsetID(ByRef ds1 As DataSet, ByRef ds2 As DataSet, ByRef Iform As InterfererForm)
        Iform.CardView1.CloseEditor() ' BugFix for Grid editor and row data confusion

        ds1.Tables("ITIRLink").Rows(Iform.SelectedInterferer)("SubsetID") = Iform.CardView1.GetDataRow(Iform.SelectedInterferer)("SUBSET").ToString()
        ds2.Tables("ITIRLink").Rows(Iform.SelectedInterferer)("SubsetID") = Iform.CardView1.GetDataRow(Iform.SelectedInterferer)("SUBSET").ToString()
    End Sub

    ''' <summary>
    ''' Chooses TX columns from the form's VTPlayerType and RX columns from VRPlayerType, each from
    ''' the matching Dyn* sub-form. Each case has its own Try, so a failure in the TX part does not
    ''' stop the RX part. Within a case, columns assigned before the failure keep their new values.
    ''' A type not listed, including a blank one, writes nothing for that side.
    ''' </summary>
    Private Sub UItoDS_Dynamic(Vform As VictimForm, ByRef row As DataRow)

        'TX DYNAMIC INFO
        Select Case Vform.VTPlayerType

            Case "SAT"
                Try
                    row("TXSemiMajorAxis") = TextBoxToString(Vform.VTMainFormObject.DynSat.SemiMajorAxis.Text)
                    row("TXEccentricity") = TextBoxToString(Vform.VTMainFormObject.DynSat.Eccentricity.Text)
                    row("TXInclination") = TextBoxToString(Vform.VTMainFormObject.DynSat.Inclination.Text)
                    ' Non-SSO orbits store right ascension and an epoch; SSO orbits store MLTAN
                    ' instead. Neither branch clears the other's columns, so the working row can
                    ' hold both sets. TXSSO records which set was written last.
                    If Vform.VTMainFormObject.DynSat.SSObutton.Checked = False Then
                        row("TXRightAscension") = TextBoxToString(Vform.VTMainFormObject.DynSat.RightAscension.Text)
                        row("TXEpochDate") = Vform.VTMainFormObject.DynSat.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                        row("TXEpochTime") = Vform.VTMainFormObject.DynSat.EpochTime.Text
                        row("TXSSO") = "False"
                    Else
                        ' MLTAN is stored as raw text. The orbital elements around it go through
                        ' TextBoxToString.
                        row("TXMLTAN") = Vform.VTMainFormObject.DynSat.MLTAN.Text
                        row("TXSSO") = "True"
                    End If
                    row("TXPerigeeArgument") = TextBoxToString(Vform.VTMainFormObject.DynSat.PerigeeArgument.Text)
                    row("TXMeanAnomaly") = TextBoxToString(Vform.VTMainFormObject.DynSat.MeanAnomaly.Text)
                    row("TXPlayerID") = Vform.VTMainFormObject.DynSat.ID.Text

                    ' In this case TXPlayerType is already "SAT", so the test really asks whether
                    ' the receiver is "ES". It works only because UItoDS_Victim wrote both types
                    ' to the row before this call. Minimum range is stored only for that pairing.
                    If CStr(row("TXPlayerType")) = "SAT" And CStr(row("RXPlayerType")) = "ES" Then
                        row("TXMinimumRange") = TextBoxToString(Vform.VTMainFormObject.DynSat.MinimumRange.Text)
                    End If
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Victim TX SAT Dynamic ")
                End Try

            Case "GSO"
                Try
                    row("TXLongitude") = TextBoxToString(Vform.VTMainFormObject.DynGSO.GSOLongitude.Text)
                    row("TXPlayerID") = Vform.VTMainFormObject.DynGSO.ID.Text
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Victim TX GSO SAT Dynamics ")
                End Try

            Case "ES"
                Try

                    row("TXPlayerID") = Vform.VTMainFormObject.DynES.ID.Text
                    row("TXLongitude") = TextBoxToString(Vform.VTMainFormObject.DynES.Longitude.Text)
                    row("TXLatitude") = TextBoxToString(Vform.VTMainFormObject.DynES.Latitude.Text)
                    row("TXAltitude") = TextBoxToString(Vform.VTMainFormObject.DynES.Altitude.Text)
                    row("TXMinElevation") = TextBoxToString(Vform.VTMainFormObject.DynES.MinimumElevation.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Victim RX ES Dynamic")
                End Try

            Case "EXT"
                Try
                    ' The external-file player stores the file name held by the sub-form, plus an
                    ' ID and an epoch. Its epoch date uses the same fixed day/month/year format as
                    ' the satellite case.
                    row("TXExternalFileName") = Vform.VTMainFormObject.DynExt.StrFileName
                    row("TXPlayerID") = Vform.VTMainFormObject.DynExt.ID.Text
                    row("TXEpochDate") = Vform.VTMainFormObject.DynExt.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                    row("TXEpochTime") = Vform.VTMainFormObject.DynExt.EpochTime.Text

                    ' This test works the same way as the SAT one above: minimum range is stored
                    ' only when the receiver type in the row is "ES".
                    If CStr(row("TXPlayerType")) = "EXT" And CStr(row("RXPlayerType")) = "ES" Then
                        row("TXMinimumRange") = TextBoxToString(Vform.VTMainFormObject.DynExt.MinimumRange.Text)
                    End If
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Victim TX EXT Dynamic")
                End Try

        End Select

        'RX DYNAMIC INFO
        Select Case Vform.VRPlayerType

            ' SAT and PS receivers share the DynSat sub-form and the same RX orbital columns,
            ' including the SSO switch below.
            Case "SAT", "PS"
                Try
                    row("RXSemiMajorAxis") = TextBoxToString(Vform.VRMainFormObject.DynSat.SemiMajorAxis.Text)
                    row("RXEccentricity") = TextBoxToString(Vform.VRMainFormObject.DynSat.Eccentricity.Text)
                    row("RXInclination") = TextBoxToString(Vform.VRMainFormObject.DynSat.Inclination.Text)
                    row("RXPerigeeArgument") = TextBoxToString(Vform.VRMainFormObject.DynSat.PerigeeArgument.Text)
                    row("RXMeanAnomaly") = TextBoxToString(Vform.VRMainFormObject.DynSat.MeanAnomaly.Text)
                    row("RXPlayerID") = Vform.VRMainFormObject.DynSat.ID.Text
                    If Vform.VRMainFormObject.DynSat.SSObutton.Checked = False Then
                        row("RXRightAscension") = TextBoxToString(Vform.VRMainFormObject.DynSat.RightAscension.Text)
                        row("RXEpochDate") = Vform.VRMainFormObject.DynSat.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                        row("RXEpochTime") = Vform.VRMainFormObject.DynSat.EpochTime.Text
                        row("RXSSO") = "False"
                    Else
                        row("RXMLTAN") = Vform.VRMainFormObject.DynSat.MLTAN.Text
                        row("RXSSO") = "True"
                    End If
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Victim RX SAT Dynamic ")
                End Try
            Case "GSO"
                Try
                    row("RXLongitude") = TextBoxToString(Vform.VRMainFormObject.DynGSO.GSOLongitude.Text)
                    row("RXPlayerID") = Vform.VRMainFormObject.DynGSO.ID.Text
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Victim RX GSO SAT Dynamics ")
                End Try
            Case "ES"
                Try
                    row("RXPlayerID") = Vform.VRMainFormObject.DynES.ID.Text
                    row("RXLongitude") = TextBoxToString(Vform.VRMainFormObject.DynES.Longitude.Text)
                    row("RXLatitude") = TextBoxToString(Vform.VRMainFormObject.DynES.Latitude.Text)
                    row("RXAltitude") = TextBoxToString(Vform.VRMainFormObject.DynES.Altitude.Text)
                    row("RXMinElevation") = TextBoxToString(Vform.VRMainFormObject.DynES.MinimumElevation.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Victim RX ES Dynamic")
                End Try

            Case "EXT"
                Try
                    row("RXExternalFileName") = Vform.VRMainFormObject.DynExt.StrFileName
                    row("RXPlayerID") = Vform.VRMainFormObject.DynExt.ID.Text
                    row("RXEpochDate") = Vform.VRMainFormObject.DynExt.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                    row("RXEpochTime") = Vform.VRMainFormObject.DynExt.EpochTime.Text
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Victim RX EXT Dynamic")
                End Try
            ' RADAR and FSS receivers store an ID and one fixed longitude, latitude and altitude,
            ' each from its own sub-form. Unlike ES, they store no minimum elevation.
            Case "RADAR"
                Try
                    row("RXPlayerID") = Vform.VRMainFormObject.DynRadar.ID.Text
                    row("RXLongitude") = TextBoxToString(Vform.VRMainFormObject.DynRadar.Longitude.Text)
                    row("RXLatitude") = TextBoxToString(Vform.VRMainFormObject.DynRadar.Latitude.Text)
                    row("RXAltitude") = TextBoxToString(Vform.VRMainFormObject.DynRadar.Altitude.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Radar Dynamic")
                End Try
            Case "FSS"
                Try
                    row("RXPlayerID") = Vform.VRMainFormObject.DynVRFSS.ID.Text
                    row("RXLongitude") = TextBoxToString(Vform.VRMainFormObject.DynVRFSS.Longitude.Text)
                    row("RXLatitude") = TextBoxToString(Vform.VRMainFormObject.DynVRFSS.Latitude.Text)
                    row("RXAltitude") = TextBoxToString(Vform.VRMainFormObject.DynVRFSS.Altitude.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  FSS Dynamic ")
                End Try
            ' AIRPLANE and AIRBORNE receivers store a start and an end position. These column
            ' names carry no RX prefix.
            Case "AIRPLANE", "AIRBORNE"
                Try
                    row("RXPlayerID") = Vform.VRMainFormObject.DynAirplane.ID.Text
                    row("LongitudeStart") = TextBoxToString(Vform.VRMainFormObject.DynAirplane.LongitudeStart.Text)
                    row("LatitudeStart") = TextBoxToString(Vform.VRMainFormObject.DynAirplane.LatitudeStart.Text)
                    row("AltitudeStart") = TextBoxToString(Vform.VRMainFormObject.DynAirplane.AltitudeStart.Text)
                    row("LongitudeEnd") = TextBoxToString(Vform.VRMainFormObject.DynAirplane.LongitudeEnd.Text)
                    row("LatitudeEnd") = TextBoxToString(Vform.VRMainFormObject.DynAirplane.LatitudeEnd.Text)
                    row("AltitudeEnd") = TextBoxToString(Vform.VRMainFormObject.DynAirplane.AltitudeEnd.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Airplane Dynamic")
                End Try
        End Select

    End Sub

    ''' <summary>
    ''' Unlike the victim overload, this one selects on the types already in the row, so it relies
    ''' on UItoDS_Interferer having written and checked them. The TX part also handles EESS
    ''' (alongside SAT) and the area-deployed FS, MOBILE and HAPS transmitters. The RX part handles
    ''' SAT, GSO, ES, EXT and "HAPS AIRSHIP".
    ''' </summary>
    Private Sub UItoDS_Dynamic(IForm As InterfererForm, ByRef row As DataRow)

        'TX DYNAMIC INFO
        Select Case CStr(row("TXPlayerType"))
            Case "SAT", "EESS"
                Try
                    row("TXSemiMajorAxis") = TextBoxToString(IForm.ITMainFormObject.DynSat.SemiMajorAxis.Text)
                    row("TXEccentricity") = TextBoxToString(IForm.ITMainFormObject.DynSat.Eccentricity.Text)
                    row("TXInclination") = TextBoxToString(IForm.ITMainFormObject.DynSat.Inclination.Text)
                    row("TXPerigeeArgument") = TextBoxToString(IForm.ITMainFormObject.DynSat.PerigeeArgument.Text)
                    row("TXMeanAnomaly") = TextBoxToString(IForm.ITMainFormObject.DynSat.MeanAnomaly.Text)
                    row("TXPlayerID") = IForm.ITMainFormObject.DynSat.ID.Text

                    If CStr(row("TXPlayerType")) = "SAT" And CStr(row("RXPlayerType")) = "ES" Then
                        row("TXMinimumRange") = TextBoxToString(IForm.ITMainFormObject.DynSat.MinimumRange.Text)
                    End If

                    ' When the epoch controls are empty, defaults are written first and replaced
                    ' only by real values. An empty time box keeps "00:00:00", and a date control
                    ' left at Date.MinValue keeps "01/01/2000". The victim overload has no such
                    ' defaults.
                    If IForm.ITMainFormObject.DynSat.SSObutton.Checked = False Then
                        row("TXRightAscension") = TextBoxToString(IForm.ITMainFormObject.DynSat.RightAscension.Text)

                        row("TXEpochTime") = "00:00:00"
                        If IForm.ITMainFormObject.DynSat.EpochTime.Text <> "" Then
                            row("TXEpochTime") = IForm.ITMainFormObject.DynSat.EpochTime.Text
                        End If

                        row("TXEpochdate") = "01/01/2000" 'MJD zero like default
                        If IForm.ITMainFormObject.DynSat.EpochDate.DateTime <> Date.MinValue Then
                            row("TXEpochDate") = IForm.ITMainFormObject.DynSat.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                        End If

                        row("TXSSO") = "False"
                    Else
                        row("TXMLTAN") = IForm.ITMainFormObject.DynSat.MLTAN.Text
                        row("TXSSO") = "True"
                    End If
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Interferer TX SAT Dynamic ")
                End Try
            Case "GSO"
                Try
                    row("TXLongitude") = TextBoxToString(IForm.ITMainFormObject.DynGSO.GSOLongitude.Text)
                    row("TXPlayerID") = IForm.ITMainFormObject.DynGSO.ID.Text
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Interferer TX GSO SAT Dynamics ")
                End Try

            Case "ES"
                Try
                    row("TXPlayerID") = IForm.ITMainFormObject.DynES.ID.Text
                    row("TXLongitude") = TextBoxToString(IForm.ITMainFormObject.DynES.Longitude.Text)
                    row("TXLatitude") = TextBoxToString(IForm.ITMainFormObject.DynES.Latitude.Text)
                    row("TXAltitude") = TextBoxToString(IForm.ITMainFormObject.DynES.Altitude.Text)
                    row("TXMinElevation") = TextBoxToString(IForm.ITMainFormObject.DynES.MinimumElevation.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Interferer ES TX Dynamic")
                End Try

            Case "EXT"
                Try
                    row("TXExternalFileName") = IForm.ITMainFormObject.DynExt.StrFileName
                    row("TXPlayerID") = IForm.ITMainFormObject.DynExt.ID.Text
                    row("TXEpochDate") = IForm.ITMainFormObject.DynExt.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                    row("TXEpochTime") = IForm.ITMainFormObject.DynExt.EpochTime.Text
                    If CStr(row("TXPlayerType")) = "EXT" And CStr(row("RXPlayerType")) = "ES" Then
                        row("TXMinimumRange") = TextBoxToString(IForm.ITMainFormObject.DynExt.MinimumRange.Text)
                    End If
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Interferer TX EXT Dynamic")
                End Try

            ' The outer case groups the three area-deployed types. The inner Select picks the
            ' sub-form, and each type there has its own Try and error message.
            Case "FS", "MOBILE", "HAPS"
                Select Case CStr(row("TXPlayerType"))

                    ' FS stores a rectangular area, elevation and azimuth ranges, a mean altitude
                    ' and a station count. Start fields map to Left/Lower and end fields to
                    ' Right/Upper.
                    Case "FS"
                        Try
                            row("TXPlayerID") = IForm.ITMainFormObject.DynFS.ID.Text
                            row("LongitudeLeft") = TextBoxToString(IForm.ITMainFormObject.DynFS.LongitudeStart.Text)
                            row("LongitudeRight") = TextBoxToString(IForm.ITMainFormObject.DynFS.LongitudeEnd.Text)
                            row("LatitudeLower") = TextBoxToString(IForm.ITMainFormObject.DynFS.LatitudeStart.Text)
                            row("LatitudeUpper") = TextBoxToString(IForm.ITMainFormObject.DynFS.LatitudeEnd.Text)
                            row("ElevationLower") = TextBoxToString(IForm.ITMainFormObject.DynFS.ElevationStart.Text)
                            row("ElevationUpper") = TextBoxToString(IForm.ITMainFormObject.DynFS.ElevationEnd.Text)
                            row("AzimuthStart") = TextBoxToString(IForm.ITMainFormObject.DynFS.AzimuthStart.Text)
                            row("AzimuthEnd") = TextBoxToString(IForm.ITMainFormObject.DynFS.AzimuthEnd.Text)
                            row("AltitudeStations") = TextBoxToString(IForm.ITMainFormObject.DynFS.MeanAltitude.Text)

                            ' Here the station count is stored as the TextBoxToString result.
                            ' MOBILE and HAPS-area pass it through CInt first.
                            row("NumberOfStations") = TextBoxToString(IForm.ITMainFormObject.DynFS.NumberStations.Text)

                            ' The station-type flags, elevation distribution and Kmanual below are
                            ' read from the DynFS sub-form of IRMainFormObject.
                            If IForm.IRMainFormObject.DynFS.Terrestrial.Checked Then
                                row("TerrestrialStations") = "True"
                            Else
                                row("TerrestrialStations") = "False"
                            End If

                            If IForm.IRMainFormObject.DynFS.Maritime.Checked Then
                                row("MaritimeStations") = "True"
                            Else
                                row("MaritimeStations") = "False"
                            End If

                            ' The distribution checks are independent, so the last checked option
                            ' wins. If none is checked, ElevationDistribution keeps its previous
                            ' value. Kmanual is stored only with the Manual option.
                            If IForm.IRMainFormObject.DynFS.Uniform.Checked Then
                                row("ElevationDistribution") = "Uniform"
                            End If
                            If IForm.IRMainFormObject.DynFS.Gaussian.Checked Then
                                row("ElevationDistribution") = "Gaussian"
                            End If
                            If IForm.IRMainFormObject.DynFS.Linear.Checked Then
                                row("ElevationDistribution") = "Linear"
                            End If
                            If IForm.IRMainFormObject.DynFS.Squared.Checked Then
                                row("ElevationDistribution") = "Squared"
                            End If
                            If IForm.IRMainFormObject.DynFS.ManualDist.Checked Then
                                row("ElevationDistribution") = "Manual"
                            End If
                            If IForm.IRMainFormObject.DynFS.ManualDist.Checked Then
                                row("Kmanual") = TextBoxToString(IForm.IRMainFormObject.DynFS.Kdist.Text)
                            End If
                        Catch ex As Exception
                            ErrorDSMgm.Add("Error on DS updating:  Interferer FS Dynamics")
                        End Try

                    Case "MOBILE"
                        Try
                            row("TXPlayerID") = IForm.ITMainFormObject.DynMobile.ID.Text
                            row("LongitudeLeft") = TextBoxToString(IForm.ITMainFormObject.DynMobile.LongitudeStart.Text)
                            row("LongitudeRight") = TextBoxToString(IForm.ITMainFormObject.DynMobile.LongitudeEnd.Text)
                            row("LatitudeLower") = TextBoxToString(IForm.ITMainFormObject.DynMobile.LatitudeStart.Text)
                            row("LatitudeUpper") = TextBoxToString(IForm.ITMainFormObject.DynMobile.LatitudeEnd.Text)
                            row("AltitudeStations") = TextBoxToString(IForm.ITMainFormObject.DynMobile.MeanAltitude.Text)
                            ' If the converted count text is not a valid integer, CInt throws. The
                            ' Catch then records a Mobile Dynamic error, and the station flags and
                            ' ElevationDistribution below are not written.
                            row("NumberOfStations") = CInt(TextBoxToString(IForm.ITMainFormObject.DynMobile.NumberStations.Text))
                            If IForm.ITMainFormObject.DynMobile.Terrestrial.Checked Then
                                row("TerrestrialStations") = "True"
                            Else
                                row("TerrestrialStations") = "False"
                            End If
                            If IForm.ITMainFormObject.DynMobile.Maritime.Checked Then
                                row("MaritimeStations") = "True"
                            Else
                                row("MaritimeStations") = "False"
                            End If

                            ' MOBILE has no elevation distribution, and "NONE" records that
                            ' explicitly rather than leaving an earlier value in place.
                            row("ElevationDistribution") = "NONE"
                        Catch ex As Exception
                            ErrorDSMgm.Add("Error on DS updating:  Mobile Dynamic")
                        End Try
                    Case "HAPS"
                        Try
                            row("TXPlayerID") = IForm.ITMainFormObject.DynHAPS.ID.Text
                            row("NumberOfStations") = TextBoxToString(IForm.ITMainFormObject.DynHAPS.NumberStations.Text)
                            row("AltitudeStations") = TextBoxToString(IForm.ITMainFormObject.DynHAPS.AltitudeStation.Text)

                            ' AREA mode writes the area bounds and station flags and rewrites
                            ' NumberOfStations as an Integer. DISTANCE mode writes only a station
                            ' spacing. The two checks are independent: with neither checked
                            ' DeploymentStrategy keeps its old value, and with both checked
                            ' "DISTANCE" is written last.
                            If IForm.ITMainFormObject.DynHAPS.DeplArea.Checked Then
                                row("DeploymentStrategy") = "AREA"
                                row("LongitudeLeft") = TextBoxToString(IForm.ITMainFormObject.DynHAPS.LongitudeStart.Text)
                                row("LongitudeRight") = TextBoxToString(IForm.ITMainFormObject.DynHAPS.LongitudeEnd.Text)
                                row("LatitudeLower") = TextBoxToString(IForm.ITMainFormObject.DynHAPS.LatitudeStart.Text)
                                row("LatitudeUpper") = TextBoxToString(IForm.ITMainFormObject.DynHAPS.LatitudeEnd.Text)
                                row("NumberOfStations") = CInt(TextBoxToString(IForm.ITMainFormObject.DynHAPS.NumberStations.Text))
                                If IForm.ITMainFormObject.DynHAPS.Terrestrial.Checked Then
                                    row("TerrestrialStations") = "True"
                                Else
                                    row("TerrestrialStations") = "False"
                                End If
                                If IForm.ITMainFormObject.DynHAPS.Maritime.Checked Then
                                    row("MaritimeStations") = "True"
                                Else
                                    row("MaritimeStations") = "False"
                                End If
                            End If

                            If IForm.ITMainFormObject.DynHAPS.DeplDistance.Checked Then
                                row("DeploymentStrategy") = "DISTANCE"
                                row("DistanceStations") = TextBoxToString(IForm.ITMainFormObject.DynHAPS.DistanceStation.Text)

                            End If
                        Catch ex As Exception
                            ErrorDSMgm.Add("Error on DS updating:  HAPS Dynamic ")
                        End Try

                End Select
        End Select

        'RX DYNAMIC INFO
        Select Case CStr(row("RXPlayerType"))
            ' The interferer's satellite receiver follows the TX SAT case, including the
            ' "00:00:00" and "01/01/2000" defaults when the epoch controls are empty. Right
            ' ascension is assigned once unconditionally and again in the non-SSO branch.
            Case "SAT"
                Try
                    row("RXSemiMajorAxis") = TextBoxToString(IForm.IRMainFormObject.DynSat.SemiMajorAxis.Text)
                    row("RXEccentricity") = TextBoxToString(IForm.IRMainFormObject.DynSat.Eccentricity.Text)
                    row("RXInclination") = TextBoxToString(IForm.IRMainFormObject.DynSat.Inclination.Text)
                    row("RXRightAscension") = TextBoxToString(IForm.IRMainFormObject.DynSat.RightAscension.Text)
                    row("RXPerigeeArgument") = TextBoxToString(IForm.IRMainFormObject.DynSat.PerigeeArgument.Text)
                    row("RXMeanAnomaly") = TextBoxToString(IForm.IRMainFormObject.DynSat.MeanAnomaly.Text)
                    row("RXPlayerID") = IForm.IRMainFormObject.DynSat.ID.Text

                    If IForm.IRMainFormObject.DynSat.SSObutton.Checked = False Then
                        row("RXRightAscension") = TextBoxToString(IForm.IRMainFormObject.DynSat.RightAscension.Text)

                        row("RXEpochTime") = "00:00:00"
                        If IForm.IRMainFormObject.DynSat.EpochTime.Text <> "" Then
                            row("RXEpochTime") = IForm.IRMainFormObject.DynSat.EpochTime.Text
                        End If

                        row("RXEpochdate") = "01/01/2000" 'MJD zero like default
                        If IForm.IRMainFormObject.DynSat.EpochDate.DateTime <> Date.MinValue Then
                            row("RXEpochDate") = IForm.IRMainFormObject.DynSat.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                        End If

                        row("RXSSO") = "False"
                    Else
                        row("RXMLTAN") = IForm.IRMainFormObject.DynSat.MLTAN.Text
                        row("RXSSO") = "True"
                    End If
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Interferer RX SAT Dynamic ")
                End Try

            Case "GSO"
                Try
                    row("RXLongitude") = TextBoxToString(IForm.IRMainFormObject.DynGSO.GSOLongitude.Text)
                    row("RXPlayerID") = IForm.IRMainFormObject.DynGSO.ID.Text
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  Interferer RX GSO SAT Dynamics ")
                End Try
            Case "ES"
                Try
                    row("RXPlayerID") = IForm.IRMainFormObject.DynES.ID.Text
                    row("RXLongitude") = TextBoxToString(IForm.IRMainFormObject.DynES.Longitude.Text)
                    row("RXLatitude") = TextBoxToString(IForm.IRMainFormObject.DynES.Latitude.Text)
                    row("RXAltitude") = TextBoxToString(IForm.IRMainFormObject.DynES.Altitude.Text)
                    row("RXMinElevation") = TextBoxToString(IForm.IRMainFormObject.DynES.MinimumElevation.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Interferer ES RX Dynamic")
                End Try
            Case "EXT"
                Try
                    row("RXExternalFileName") = IForm.IRMainFormObject.DynExt.StrFileName
                    row("RXPlayerID") = IForm.IRMainFormObject.DynExt.ID.Text
                    row("RXEpochDate") = IForm.IRMainFormObject.DynExt.EpochDate.DateTime.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                    row("RXEpochTime") = IForm.IRMainFormObject.DynExt.EpochTime.Text
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Interferer RX EXT Dynamic")
                End Try
            ' "HAPS AIRSHIP" receivers take one fixed position and an ID from the DynHAPS sub-form
            ' of the IR main form.
            Case "HAPS AIRSHIP"
                Try
                    row("RXPlayerID") = IForm.IRMainFormObject.DynHAPS.ID.Text
                    row("RXLongitude") = TextBoxToString(IForm.IRMainFormObject.DynHAPS.Longitude.Text)
                    row("RXLatitude") = TextBoxToString(IForm.IRMainFormObject.DynHAPS.Latitude.Text)
                    row("RXAltitude") = TextBoxToString(IForm.IRMainFormObject.DynHAPS.Altitude.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating: Interferer RX HAPS Dynamic")
                End Try
        End Select

    End Sub

    ''' <summary>
    ''' TX parameters are written only for SAT, EXT, ES and GSO transmitters; any other TX type
    ''' writes nothing in the first part. The RX part picks sub-forms by receiver type. The
    ''' matched-filter block at the end runs for every receiver type.
    ''' </summary>
    Private Sub UItoDS_VictimPars(VForm As VictimForm, ByRef row As DataRow)

        'VICTIM TX PARAMETERS
        Select Case VForm.VTPlayerType
            Case "SAT", "EXT", "ES", "GSO"
                Try

                    ' Frequency and attenuation are stored for IFIC transmitters too. Power,
                    ' symbol rate and feeder loss are stored only when the TX form's IficFlag is
                    ' False. PS, RADAR, FSS and AIRBORNE receivers write Frequency again below,
                    ' replacing this value.
                    row("Frequency") = TextBoxToString(VForm.VTMainFormObject.TXPars.Frequency.Text)
                    row("TXEnvAttenuation") = TextBoxToString(VForm.VTMainFormObject.TXPars.AddAttenuation.Text)

                    If VForm.VTMainFormObject.IficFlag = False Then
                        row("TXPower") = TextBoxToString(VForm.VTMainFormObject.TXPars.TXPower.Text)
                        ' The parsed symbol rate is multiplied by 1000 and formatted with
                        ' culture_enUS, so a value of 2.5 is stored as "2500". Every bandwidth in
                        ' this module gets the same ×1000 scaling.
                        row("SymbolRate") = (TextBoxToDouble(VForm.VTMainFormObject.TXPars.SymbolRate.Text) * 1000).ToString(culture_enUS)
                        row("TXFeederLoss") = TextBoxToString(VForm.VTMainFormObject.TXPars.FeederLoss.Text)

                    End If

                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  SC/ES/EXT Victim TX Parameters")
                End Try

        End Select

        'VICTIM RX PARAMETERS
        Select Case VForm.VRPlayerType
            Case "SAT", "ES", "EXT", "GSO"
                Try
                    ' RXIFIC takes the RX form's flag here. The PS, RADAR, FSS, AIRPLANE and
                    ' AIRBORNE branches write "False" instead.
                    row("NoiseTemp") = TextBoxToString(VForm.VRMainFormObject.HWPars.NoiseTemp.Text)
                    row("RXFeederLoss") = TextBoxToString(VForm.VRMainFormObject.HWPars.FeederLoss.Text)
                    row("RXIFIC") = VForm.VRMainFormObject.IficFlag
                    ' Non-IFIC receivers store data and carrier loop bandwidths (×1000) and their
                    ' degradations. IFIC receivers reuse BWDataLoop for the IFIC bandwidth, so
                    ' that column's meaning depends on RXIFIC.
                    If VForm.VRMainFormObject.IficFlag = False Then
                        row("BWDataLoop") = (TextBoxToDouble(VForm.VRMainFormObject.LoopPars.DataLoopBW.Text) * 1000.0).ToString(culture_enUS)
                        row("BWCarrierLoop") = (TextBoxToDouble(VForm.VRMainFormObject.LoopPars.CarrierLoopBW.Text) * 1000.0).ToString(culture_enUS)
                        row("TechDegCarrierLoop") = TextBoxToString(VForm.VRMainFormObject.LoopPars.CarrierLoopDeg.Text)
                        row("TechDegDataLoop") = TextBoxToString(VForm.VRMainFormObject.LoopPars.DataLoopDeg.Text)

                        ' Squaring loss is stored only when the victim transmitter's modulation is
                        ' BPSK, QPSK, 8PSK or 16PSK. That modulation is read from the TX form even
                        ' though this is the receiver branch.
                        If CStr(VForm.VTMainFormObject.ModulationPars.ModulationType.SelectedItem) = "BPSK" Or CStr(VForm.VTMainFormObject.ModulationPars.ModulationType.SelectedItem) = "QPSK" Or
                           CStr(VForm.VTMainFormObject.ModulationPars.ModulationType.SelectedItem) = "8PSK" Or CStr(VForm.VTMainFormObject.ModulationPars.ModulationType.SelectedItem) = "16PSK" Then
                            row("SquaringLoss") = TextBoxToString(VForm.VRMainFormObject.LoopPars.SquaringLoss.Text)
                        End If

                    Else
                        row("BWDataLoop") = (TextBoxToDouble(VForm.VRMainFormObject.RXIficPars.IFICBandwidth.Text) * 1000.0).ToString(culture_enUS)
                    End If

                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  SC/ES/EXT Victim RX Parameters")
                End Try

            Case "PS"
                Try
                    ' The sensor mode starts as "NONE", and the three checks are independent, so
                    ' the last checked button wins. With "NONE", no scan geometry is written, but
                    ' bandwidth, degradation and frequency below still are.
                    Dim PSmode As String = "NONE"
                    If VForm.VRMainFormObject.PSpars.LinearPS.Checked Then PSmode = "LINEAR"
                    If VForm.VRMainFormObject.PSpars.CircularPS.Checked Then PSmode = "CIRCULAR"
                    If VForm.VRMainFormObject.PSpars.PushBroomPS.Checked Then PSmode = "PUSH BROOM"

                    row("RXIFIC") = "False"
                    row("SensorMode") = PSmode

                    ' Linear and circular scans share rotation speed, tilt and scan limits.
                    ' Circular adds the cone opening angle. Push broom stores only tilt and
                    ' opening angle.
                    Select Case PSmode
                        Case "LINEAR"
                            row("RotationSpeed") = TextBoxToString(VForm.VRMainFormObject.PSpars.RotationSpeed.Text)
                            row("TiltAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.NadirTiltAngle.Text)
                            row("ScanStartAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.ScanStart.Text)
                            row("ScanStopAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.ScanEnd.Text)

                        Case "CIRCULAR"
                            row("RotationSpeed") = TextBoxToString(VForm.VRMainFormObject.PSpars.RotationSpeed.Text)
                            row("TiltAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.NadirTiltAngle.Text)
                            row("ScanStartAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.ScanStart.Text)
                            row("ScanStopAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.ScanEnd.Text)
                            row("OpeningAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.ConeAngle.Text)

                        Case "PUSH BROOM"
                            row("TiltAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.NadirTiltAngle.Text)
                            row("OpeningAngle") = TextBoxToString(VForm.VRMainFormObject.PSpars.ConeAngle.Text)
                    End Select

                    row("BWDataLoop") = (TextBoxToDouble(VForm.VRMainFormObject.PSfrequency.Bandwidth.Text) * 1000.0).ToString(culture_enUS)
                    row("TechDegDataLoop") = TextBoxToString(VForm.VRMainFormObject.PSfrequency.TechDeg.Text)
                    row("Frequency") = TextBoxToString(VForm.VRMainFormObject.PSfrequency.Frequency.Text)

                    ' The area bounds are written only when RS2017 is checked. When it is
                    ' unchecked, the flag becomes "False" and any earlier bounds stay in the
                    ' working row.
                    If VForm.VRMainFormObject.PSfrequency.RS2017.Checked Then
                        row("RS2017") = "True"
                        row("LongitudeLeft") = TextBoxToString(VForm.VRMainFormObject.PSfrequency.RS2017FormObj.LongitudeStart.Text)
                        row("LongitudeRight") = TextBoxToString(VForm.VRMainFormObject.PSfrequency.RS2017FormObj.LongitudeEnd.Text)
                        row("LatitudeLower") = TextBoxToString(VForm.VRMainFormObject.PSfrequency.RS2017FormObj.LatitudeStart.Text)
                        row("LatitudeUpper") = TextBoxToString(VForm.VRMainFormObject.PSfrequency.RS2017FormObj.LatitudeEnd.Text)
                    Else
                        row("RS2017") = "False"
                    End If

                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  PS Parameters")
                End Try

            ' RADAR takes noise temperature and feeder loss from the shared HWPars sub-form.
            ' Bandwidth (×1000), degradation, center frequency, elevation and rotation speed come
            ' from RadarBW.
            Case "RADAR"
                Try
                    row("RXIFIC") = "False"
                    row("NoiseTemp") = TextBoxToString(VForm.VRMainFormObject.HWPars.NoiseTemp.Text)
                    row("RXFeederLoss") = TextBoxToString(VForm.VRMainFormObject.HWPars.FeederLoss.Text)

                    row("BWDataLoop") = (TextBoxToDouble(VForm.VRMainFormObject.RadarBW.BW.Text) * 1000.0).ToString(culture_enUS)
                    row("TechDegDataLoop") = TextBoxToString(VForm.VRMainFormObject.RadarBW.DataLoopDeg.Text)
                    row("Frequency") = TextBoxToString(VForm.VRMainFormObject.RadarBW.CenterFrequency.Text)

                    row("RadarElevation") = TextBoxToString(VForm.VRMainFormObject.RadarBW.Elevation.Text)
                    row("RadarRotationSpeed") = TextBoxToString(VForm.VRMainFormObject.RadarBW.RotationSpeed.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  RADAR Parameters")
                End Try

            Case "FSS"
                Try
                    row("RXIFIC") = "False"

                    row("FSSElevation") = TextBoxToString(VForm.VRMainFormObject.FSSPars.Elevation.Text)
                    row("FSSAzimuth") = TextBoxToString(VForm.VRMainFormObject.FSSPars.Azimuth.Text)
                    ' The FDP azimuth range and step are stored only in FDP mode. Otherwise only
                    ' the flag "False" is written and earlier FDP values are left alone.
                    If VForm.VRMainFormObject.FSSPars.FDPMode = True Then
                        row("FDPmode") = "True"
                        row("FDPAzimuthStart") = TextBoxToString(VForm.VRMainFormObject.FSSPars.AzimuthStart.Text)
                        row("FDPAzimuthEnd") = TextBoxToString(VForm.VRMainFormObject.FSSPars.AzimuthEnd.Text)
                        row("FDPStep") = TextBoxToString(VForm.VRMainFormObject.FSSPars.FDPStep.Text)
                    Else
                        row("FDPmode") = "False"
                    End If

                    row("Frequency") = TextBoxToString(VForm.VRMainFormObject.FSSPars.CenterFrequency.Text)
                    row("NoiseTemp") = TextBoxToString(VForm.VRMainFormObject.HWPars.NoiseTemp.Text)
                    row("RXFeederLoss") = TextBoxToString(VForm.VRMainFormObject.HWPars.FeederLoss.Text)
                    row("BWDataLoop") = (TextBoxToDouble(VForm.VRMainFormObject.FSSPars.BW.Text) * 1000.0).ToString(culture_enUS)
                    row("TechDegDataLoop") = TextBoxToString(VForm.VRMainFormObject.FSSPars.DataLoopDeg.Text)
                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  FSS/AIRPLANE Parameters")
                End Try

            ' AIRPLANE stores loop bandwidths and degradations like a non-IFIC satellite receiver
            ' but writes no Frequency. Frequency therefore stays as the TX part or an earlier fill
            ' left it.
            Case "AIRPLANE"
                Try
                    row("RXIFIC") = "False"

                    row("NoiseTemp") = TextBoxToString(VForm.VRMainFormObject.HWPars.NoiseTemp.Text)
                    row("RXFeederLoss") = TextBoxToString(VForm.VRMainFormObject.HWPars.FeederLoss.Text)
                    row("BWDataLoop") = (TextBoxToDouble(VForm.VRMainFormObject.LoopPars.DataLoopBW.Text) * 1000.0).ToString(culture_enUS)
                    row("BWCarrierLoop") = (TextBoxToDouble(VForm.VRMainFormObject.LoopPars.CarrierLoopBW.Text) * 1000.0).ToString(culture_enUS)
                    row("TechDegCarrierLoop") = TextBoxToString(VForm.VRMainFormObject.LoopPars.CarrierLoopDeg.Text)
                    row("TechDegDataLoop") = TextBoxToString(VForm.VRMainFormObject.LoopPars.DataLoopDeg.Text)

                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  FSS/AIRPLANE Parameters")
                End Try

            ' AIRBORNE stores its rotation speed and tilt in the Radar* columns, and its bandwidth
            ' ×1000 in BWDataLoop.
            Case "AIRBORNE"

                Try
                    row("RXIFIC") = "False"

                    row("NoiseTemp") = TextBoxToString(VForm.VRMainFormObject.HWPars.NoiseTemp.Text)
                    row("RXFeederLoss") = TextBoxToString(VForm.VRMainFormObject.HWPars.FeederLoss.Text)

                    row("RadarRotationSpeed") = TextBoxToString(VForm.VRMainFormObject.AirbornePars.RotationSpeed.Text)
                    row("RadarTiltAngle") = TextBoxToString(VForm.VRMainFormObject.AirbornePars.TiltAngle.Text)
                    row("BWDataLoop") = (TextBoxToDouble(VForm.VRMainFormObject.AirbornePars.DataLoopBW.Text) * 1000.0).ToString(culture_enUS)
                    row("TechDegDataLoop") = TextBoxToString(VForm.VRMainFormObject.AirbornePars.DataLoopDeg.Text)

                    row("Frequency") = TextBoxToString(VForm.VRMainFormObject.AirbornePars.Frequency.Text)

                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  AIRBORNE Parameters")
                End Try


        End Select

        'MATCHED FILTER INFORMATION
        Try
            ' The Catch here is empty, so a failure adds nothing to ErrorDSMgm. With the filter
            ' on, the sinxx option chooses "sinxoverx", otherwise "sinxoverxsquared". With the
            ' filter off, MatchedFilterType is not touched.
            If VForm.VRMainFormObject.HWPars.RXMatchedFilter.Checked = True Then
                row("RXMatchedFilter") = "True"
                If VForm.VRMainFormObject.HWPars.sinxx.Checked = True Then
                    row("MatchedFilterType") = "sinxoverx"
                Else
                    row("MatchedFilterType") = "sinxoverxsquared"
                End If
            Else
                row("RXMatchedFilter") = "False"
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' SAT, ES, EXT and GSO interferers branch on the TX form's IFIC flag. FS, MOBILE, HAPS and
    ''' EESS write a fixed "False" for TXIFIC and VcmAcmMode. Any other type writes nothing here.
    ''' </summary>
    Private Sub UItoDS_InterfererPars(IForm As InterfererForm, ByRef row As DataRow)

        Select Case IForm.ITPlayerType

            Case "SAT", "ES", "EXT", "GSO"
                Try
                    ' CStr turns the flag into "True" or "False". The ModulationSubForm2
                    ' modulation helper reads that string back from the row.
                    row("TXIFIC") = CStr(IForm.ITMainFormObject.IficFlag)
                    If IForm.ITMainFormObject.IficFlag = True Then
                        ' In IFIC mode the bandwidth comes from the SymbolRate box, ×1000, and
                        ' goes into TXIFICBandwidth instead of SymbolRate. Butterworth and VCM/ACM
                        ' are forced to "False".
                        row("TXPower") = TextBoxToString(IForm.ITMainFormObject.TXPars.TXPower.Text)
                        row("Frequency") = TextBoxToString(IForm.ITMainFormObject.TXPars.Frequency.Text)
                        row("IFICPowerDensity") = TextBoxToString(IForm.ITMainFormObject.IficPars.TXIFICPowerDensity.Text)
                        row("TXIFICBandwidth") = (TextBoxToDouble(IForm.ITMainFormObject.TXPars.SymbolRate.Text) * 1000.0).ToString(culture_enUS)
                        row("TXPolarisationLoss") = TextBoxToString(IForm.ITMainFormObject.TXPars.PolarizationLoss.Text)
                        row("TXEnvAttenuation") = TextBoxToString(IForm.ITMainFormObject.TXPars.AddAttenuation.Text)
                        ' A checked TransmVisible means non-continuous transmission, so
                        ' TransmContinuos stores the opposite of the checkbox.
                        If IForm.ITMainFormObject.TXPars.TransmVisible.Checked Then
                            row("TransmContinuos") = "False"
                        Else
                            row("TransmContinuos") = "True"
                        End If
                        row("ButterWorth") = "False"
                        row("VcmAcmMode") = "False"

                    Else
                        row("TXPower") = TextBoxToString(IForm.ITMainFormObject.TXPars.TXPower.Text)
                        row("Frequency") = TextBoxToString(IForm.ITMainFormObject.TXPars.Frequency.Text)
                        ' Symbol rate is skipped for "Carrier Only" and "Hybrid Ranging Signal".
                        ' If no modulation is selected, SelectedItem is Nothing and ToString
                        ' throws. The Catch below then records the error and the later columns are
                        ' not written.
                        If IForm.ITMainFormObject.ModulationPars.ModulationType.SelectedItem.ToString <> "Carrier Only" And
                            IForm.ITMainFormObject.ModulationPars.ModulationType.SelectedItem.ToString <> "Hybrid Ranging Signal" Then
                            row("SymbolRate") = (TextBoxToDouble(IForm.ITMainFormObject.TXPars.SymbolRate.Text) * 1000.0).ToString(culture_enUS)
                        End If
                        row("TXPolarisationLoss") = TextBoxToString(IForm.ITMainFormObject.TXPars.PolarizationLoss.Text)
                        row("TXEnvAttenuation") = TextBoxToString(IForm.ITMainFormObject.TXPars.AddAttenuation.Text)
                        If IForm.ITMainFormObject.TXPars.TransmVisible.Checked Then
                            row("TransmContinuos") = "False"
                        Else
                            row("TransmContinuos") = "True"
                        End If
                        If IForm.ITMainFormObject.TXPars.ButterworthFilter Then
                            row("ButterWorth") = "True"
                            row("ButterWorthOrder") = TextBoxToString(IForm.ITMainFormObject.TXPars.ButterWorthObj.Order.Text)
                            row("ButterWorthFrequency") = TextBoxToString(IForm.ITMainFormObject.TXPars.ButterWorthObj.Frequency.Text)
                        Else
                            row("ButterWorth") = "False"
                        End If

                        ' GetAngleGain is handed two empty strings, and whatever they hold
                        ' afterwards is stored as the VCM/ACM angle and gain lists.
                        If IForm.ITMainFormObject.TXPars.VcmAcm = True Then
                            row("VcmAcmMode") = "True"

                            Dim Angle As String = ""
                            Dim gain As String = ""
                            IForm.ITMainFormObject.TXPars.VcmAcmObj.GetAngleGain(Angle, gain)

                            row("VcmAcmAngle") = Angle
                            row("VcmAcmGain") = gain
                        Else
                            row("VcmAcmMode") = "False"
                        End If
                    End If

                    ' The exclusion angle is stored only when the ExclusionCone flag is set and
                    ' its button is enabled. Otherwise Nothing is assigned, replacing any earlier
                    ' angle. The duty cycle below is stored in both IFIC and non-IFIC modes.
                    If IForm.ITMainFormObject.TXPars.ExclusionCone = True And IForm.ITMainFormObject.TXPars.ExclusionButton.Enabled Then
                        row("ExclusionAngle") = TextBoxToString(IForm.ITMainFormObject.TXPars.ExclusionConeObj.ExclusionAngle.Text)
                    Else
                        row("ExclusionAngle") = Nothing
                    End If
                    row("DutyCycle") = TextBoxToString(IForm.ITMainFormObject.TXPars.DutyCycleValue.Text)

                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  SC/ES/EXT Interferer Parameters")
                End Try

            Case "FS", "MOBILE", "HAPS"
                Try
                    row("TXPower") = TextBoxToString(IForm.ITMainFormObject.TXPars.TXPower.Text)
                    row("Frequency") = TextBoxToString(IForm.ITMainFormObject.TXPars.Frequency.Text)
                    row("SymbolRate") = (TextBoxToDouble(IForm.ITMainFormObject.TXPars.SymbolRate.Text) * 1000.0).ToString(culture_enUS)
                    row("TXPolarisationLoss") = TextBoxToString(IForm.ITMainFormObject.TXPars.PolarizationLoss.Text)
                    row("TXEnvAttenuation") = TextBoxToString(IForm.ITMainFormObject.TXPars.AddAttenuation.Text)
                    ' For these types, Butterworth also requires the TXButterworth control to be
                    ' enabled. The SAT branch above tests the flag alone.
                    If IForm.ITMainFormObject.TXPars.ButterworthFilter And IForm.ITMainFormObject.TXPars.TXButterworth.Enabled Then
                        row("ButterWorth") = "True"
                        row("ButterWorthOrder") = TextBoxToString(IForm.ITMainFormObject.TXPars.ButterWorthObj.Order.Text)
                        row("ButterWorthFrequency") = TextBoxToString(IForm.ITMainFormObject.TXPars.ButterWorthObj.Frequency.Text)
                    Else
                        row("ButterWorth") = "False"
                    End If
                    row("TXIFIC") = "False"
                    row("VcmAcmMode") = "False"

                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  FS/MOBILE/HAPS TX Parameters")
                End Try

            Case "EESS"
                Try
                    row("TXPower") = TextBoxToString(IForm.ITMainFormObject.TXPars.TXPower.Text)
                    row("Frequency") = TextBoxToString(IForm.ITMainFormObject.TXPars.Frequency.Text)
                    row("SymbolRate") = (TextBoxToDouble(IForm.ITMainFormObject.TXPars.SymbolRate.Text) * 1000.0).ToString(culture_enUS)
                    row("TXPolarisationLoss") = TextBoxToString(IForm.ITMainFormObject.TXPars.PolarizationLoss.Text)
                    row("TXEnvAttenuation") = TextBoxToString(IForm.ITMainFormObject.TXPars.AddAttenuation.Text)
                    If IForm.ITMainFormObject.TXPars.ButterworthFilter And IForm.ITMainFormObject.TXPars.TXButterworth.Enabled Then
                        row("ButterWorth") = "True"
                        row("ButterWorthOrder") = TextBoxToString(IForm.ITMainFormObject.TXPars.ButterWorthObj.Order.Text)
                        row("ButterWorthFrequency") = TextBoxToString(IForm.ITMainFormObject.TXPars.ButterWorthObj.Frequency.Text)
                    Else
                        row("ButterWorth") = "False"
                    End If
                    row("TXIFIC") = "False"
                    row("VcmAcmMode") = "False"

                    ' The EESS sensor mode defaults to "N/A", and the last checked option wins.
                    ' The scan parameters come from the IR main form's EESSPars. ScanStart and
                    ' ScanEnd are stored as raw text, without TextBoxToString.
                    Dim SensorMode As String = "N/A"
                    If IForm.IRMainFormObject.EESSPars.LinearScan.Checked Then SensorMode = "LINEAR"
                    If IForm.IRMainFormObject.EESSPars.CircularScan.Checked Then SensorMode = "CIRCULAR"
                    If IForm.IRMainFormObject.EESSPars.FixedAntenna.Checked Then SensorMode = "FIXED"
                    row("SensorMode") = SensorMode

                    row("RotationSpeed") = TextBoxToString(IForm.IRMainFormObject.EESSPars.RotationSpeed.Text)
                    row("TiltAngle") = TextBoxToString(IForm.IRMainFormObject.EESSPars.NadirTiltAngle.Text)
                    row("ScanStartAngle") = IForm.IRMainFormObject.EESSPars.ScanStart.Text
                    row("ScanStopAngle") = IForm.IRMainFormObject.EESSPars.ScanEnd.Text
                    row("OpeningAngle") = TextBoxToString(IForm.IRMainFormObject.EESSPars.ConeAngle.Text)

                Catch ex As Exception
                    ErrorDSMgm.Add("Error on DS updating:  EESS parameters")
                End Try

        End Select

    End Sub

    ''' <summary>
    ''' The scheme name is always stored, and only the listed schemes add fields; any other scheme
    ''' stores just its name. Subcarrier frequency is scaled ×1000. Chip rate is scaled ×1000000, so
    ''' 3 becomes "3000000".
    ''' </summary>
    Private Sub UItoDS_Modulation(ModulationForm As ModulationSubForm, ByRef row As DataRow)

        Try
            row("ModulationScheme") = CStr(ModulationForm.ModulationType.SelectedItem)

            Select Case CStr(ModulationForm.ModulationType.SelectedItem)

                Case "Squarewave Subcarrier", "Sinewave Subcarrier"
                    row("ModulationIndex") = TextBoxToString(ModulationForm.ModulationIndex.Text)
                    row("SubcarrierFrequency") = (TextBoxToDouble(ModulationForm.Subcarrier.Text) * 1000.0).ToString(culture_enUS)
                Case "BI-PHASE", "Ranging Signal"
                    row("ModulationIndex") = TextBoxToString(ModulationForm.ModulationIndex.Text)
                Case "Spread Spectrum"
                    row("SpreadSpectrumChipRate") = (TextBoxToDouble(ModulationForm.ChipRate.Text) * 1000000.0).ToString(culture_enUS)
                    row("DespreadingLoss") = TextBoxToString(ModulationForm.DespLoss.Text)
            End Select

        Catch ex As Exception
            ErrorDSMgm.Add("Error on DS updating:  Victim Modulation")
        End Try


    End Sub

    ''' <summary>
    ''' Nothing is written while the row's TXIFIC reads as true, so TXIFIC must already be set in
    ''' this row. PSK schemes add leakage. "Carrier Only" stores only the name. The hybrid ranging
    ''' tone frequency is read from the Subcarrier box, ×1000.
    ''' </summary>
    Private Sub UItoDS_Modulation(ModulationForm As ModulationSubForm2, ByRef row As DataRow)

        Try
            If STRParameterToBOOLEAN(row, "TXIFIC") = False Then
                row("ModulationScheme") = CStr(ModulationForm.ModulationType.SelectedItem)

                Select Case CStr(ModulationForm.ModulationType.SelectedItem)
                    Case "BPSK", "8PSK", "16PSK", "QPSK"
                        row("Leakage") = TextBoxToString(ModulationForm.Leakage.Text)
                    Case "Carrier Only"
                    Case "Squarewave Subcarrier", "Sinewave Subcarrier"
                        row("ModulationIndex") = TextBoxToString(ModulationForm.ModulationIndex.Text)
                        row("SubcarrierFrequency") = (TextBoxToDouble(ModulationForm.Subcarrier.Text) * 1000.0).ToString(culture_enUS)
                    Case "BI-PHASE", "Ranging Signal"
                        row("ModulationIndex") = TextBoxToString(ModulationForm.ModulationIndex.Text)

                    Case "Hybrid Ranging Signal"
                        row("ModulationIndex") = TextBoxToString(ModulationForm.ModulationIndex.Text)
                        row("ToneFrequency") = (TextBoxToDouble(ModulationForm.Subcarrier.Text) * 1000.0).ToString(culture_enUS)
                        ' The tone modulation index comes from three option buttons as fixed
                        ' strings. If none is checked, the column keeps its previous value.
                        If ModulationForm.Mod0.Checked = True Then row("ToneModulationIndex") = "0.0"
                        If ModulationForm.Mod225.Checked = True Then row("ToneModulationIndex") = "22.5"
                        If ModulationForm.Mod45.Checked = True Then row("ToneModulationIndex") = "45.0"

                End Select

            End If

        Catch ex As Exception
            ErrorDSMgm.Add("Error on DS updating:  Interferer Modulation")
        End Try


    End Sub

    ''' <summary>
    ''' TXorRX is the column prefix, so "RX" plus "Diameter" addresses RXDiameter. The pattern name
    ''' is written outside the Try, so a failure there goes to the caller. The name is then read
    ''' back from the row to choose the columns. An unlisted pattern stores only its name.
    ''' </summary>
    Private Sub UItoDS_Antenna(AntennaForm As AntennaSubForm, TXorRX As String, ByRef row As DataRow)

        row(TXorRX & "AntennaPattern") = CStr(AntennaForm.AntennaType.SelectedItem)
        Try
            Select Case STRParameterToString(row, TXorRX + "AntennaPattern")
                ' Every pattern in this list stores the same three dish values: diameter, maximum
                ' gain and efficiency.
                Case "Parabolic-APP 7 / Annex 6",
                    "Parabolic-APP 8 / Annex 3",
                    "Parabolic-F.699",
                    "Parabolic-APP 7 / Annex 3",
                    "Parabolic-F.699-3dB",
                    "Parabolic-F.1245",
                    "MOD APP 7 / Annex 3",
                    "Parabolic-S.465",
                    "Parabolic-32-25log(phi)",
                    "Parabolic-S.580",
                    "Parabolic-S.1428",
                    "Parabolic-EN302217-38dBi",
                    "Parabolic-EN302217-50dBi",
                    "Parabolic-RS.1813a",
                    "Parabolic-RS.1813p",
                    "Parabolic-Hibleo-2",
                    "Phased Array HAPS",
                    "Phased-Array-Hibleo-2-TG1-9"
                    row(TXorRX + "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)

                Case "Parabolic-A-25log(phi)"
                    row(TXorRX + "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)

                    row(TXorRX + "CoefA") = TextBoxToString(AntennaForm.ACoefficient.Text)

                ' These patterns store only maximum gain; no diameter or efficiency is written for
                ' them.
                Case "RotatingAntenna", "F.1336 Toroidal", "F.1336 low gain directional", "Toroid", "Shaped", "Cardioid", "Automotive-Radar", "Omnidirectional", "Isoflux"
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)

                Case "Parabolic-SA.1811p", "Parabolic-SA.1811a"
                    row(TXorRX + "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    row(TXorRX + "SurfaceAccuracy") = TextBoxToString(AntennaForm.SurfaceAccuracy.Text)

                Case "Parabolic-S.672"
                    row(TXorRX + "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    row(TXorRX + "Z") = TextBoxToString(AntennaForm.Z.Text)
                    ' The LN level comes from the combo index: 0 gives "-20" and 1 gives "-25".
                    ' Any other index, including -1 when nothing is selected, leaves LN unchanged.
                    If AntennaForm.LNCombo.SelectedIndex = 0 Then row(TXorRX + "LN") = "-20"
                    If AntennaForm.LNCombo.SelectedIndex = 1 Then row(TXorRX + "LN") = "-25"
                    row(TXorRX + "Pointing") = AntennaForm.GetPointing()

                Case "Parabolic-S.672 Modified"
                    row(TXorRX + "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    ' The Modified variant reads LN and LF as free text instead of from the combo.
                    row(TXorRX + "LN") = TextBoxToString(AntennaForm.LN.Text)
                    row(TXorRX + "LF") = TextBoxToString(AntennaForm.LF.Text)
                    row(TXorRX + "Pointing") = AntennaForm.GetPointing()

                Case "Parabolic-S.672 Annex 1.1"
                    row(TXorRX + "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    ' Annex 1.1 adds a third level: index 2 gives "-30".
                    If AntennaForm.LNCombo.SelectedIndex = 0 Then row(TXorRX + "LN") = "-20"
                    If AntennaForm.LNCombo.SelectedIndex = 1 Then row(TXorRX + "LN") = "-25"
                    If AntennaForm.LNCombo.SelectedIndex = 2 Then row(TXorRX + "LN") = "-30"
                    row(TXorRX + "Pointing") = AntennaForm.GetPointing()

                Case "Parabolic-S.1528"
                    row(TXorRX + "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    ' For S.1528 the list starts one level lower: index 0 gives "-15" and index 3
                    ' gives "-30". Any other index leaves LN unchanged.
                    If AntennaForm.LNCombo.SelectedIndex = 0 Then row(TXorRX + "LN") = "-15"
                    If AntennaForm.LNCombo.SelectedIndex = 1 Then row(TXorRX + "LN") = "-20"
                    If AntennaForm.LNCombo.SelectedIndex = 2 Then row(TXorRX + "LN") = "-25"
                    If AntennaForm.LNCombo.SelectedIndex = 3 Then row(TXorRX + "LN") = "-30"
                    row(TXorRX + "Pointing") = AntennaForm.GetPointing()
                    row(TXorRX + "Z") = TextBoxToString(AntennaForm.Z.Text)

                Case "User-Design"
                    ' GetAngleGain is handed two empty strings, and whatever they hold afterwards
                    ' is stored. Pointing here comes from the user-design form, not from
                    ' AntennaForm.GetPointing.
                    Dim Angle As String = ""
                    Dim gain As String = ""
                    AntennaForm.UDAformObj.GetAngleGain(Angle, gain)
                    row(TXorRX + "UserAngle") = Angle
                    row(TXorRX + "UserGain") = gain
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "UDAPointing") = AntennaForm.UDAformObj.GetPointing()

                Case "Parabolic-special"
                    ' The special pattern stores the usual dish values plus roll-off limits and
                    ' two constants from SpecialFormObj.
                    row(TXorRX + "Diameter") = TextBoxToString(AntennaForm.Diameter.Text)
                    row(TXorRX + "GainMaxdB") = TextBoxToString(AntennaForm.MaxGain.Text)
                    row(TXorRX + "Efficiency") = TextBoxToString(AntennaForm.Efficiency.Text)
                    row(TXorRX + "RollOffStart") = TextBoxToString(AntennaForm.SpecialFormObj.RollOffStart.Text)
                    row(TXorRX + "RollOffEnd") = TextBoxToString(AntennaForm.SpecialFormObj.RollOffEnd.Text)
                    row(TXorRX + "GainConstant") = TextBoxToString(AntennaForm.SpecialFormObj.GainConstant.Text)
                    row(TXorRX + "LogConstant") = TextBoxToString(AntennaForm.SpecialFormObj.LogConstant.Text)

            End Select

        Catch ex As Exception
            ' The message names the pattern and the side, for example "Error on DS updating:
            ' Antenna Parabolic-S.672 RX", so failures in the TX and RX antennas can be told
            ' apart.
            ErrorDSMgm.Add("Error on DS updating: Antenna " + STRParameterToString(row, TXorRX + "AntennaPattern") + " " + TXorRX)
        End Try

    End Sub

End Module
