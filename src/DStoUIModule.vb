' Reads a saved setup, either an XML data set or a SET file, into two DataSets, a working copy and
' a clean copy, then pushes their rows into the home, victim and interferer forms. LoadSetup
' prepares both sets with initDS and fills them from the file. For XML files it also converts
' antenna pattern names and old 672 antenna fields. Only then does it call the DStoUI_ routines,
' which read one DataRow each through the STRParameter and DBLParameter helpers and choose
' controls by player type, modulation scheme or antenna pattern. Errors inside those routines are
' caught and added to ErrorDSMgm, so one bad section does not stop the rest.
Imports System.Globalization

''' <summary>
''' Every routine that fills controls is Private, so outside code reaches them only through
''' LoadSetup, which loads a whole file, and UpdateUI_Interferer, which shows one interferer row.
''' </summary>
Module DStoUIModule

    'Try is to raise error for a wrong reading of date 
    Public CultureDate As New CultureInfo("fr-FR")
    ''' <summary>
    ''' As Public fields of a Module, both CultureInfo objects are created once and can be named
    ''' from anywhere in the project without qualification.
    ''' </summary>
    Public CultureTime As New CultureInfo("es-ES")

    'Setup loading
    Public Sub LoadSetup(ByRef DSworking As Data.DataSet, ByRef DSclean As Data.DataSet, ByRef MainFormObj As MainForm, ByVal SETUPFilePath As String, ByRef OKflag As Boolean)

        ' OKflag is both the caller's input and the result of LoadSetup. DSworking and DSclean are
        ' replaced rather than filled in place, and the caller sees the new objects because both
        ' are ByRef. The three form objects are taken from MainFormObj once here, so all later
        ' calls share them.
        Dim VictimFormObject As VictimForm = MainFormObj.VictimFormObject
        Dim InterfererFormObject As InterfererForm = MainFormObj.InterfererFormObject
        Dim HomeFormObject As SetupForm = MainFormObj.HomeFormObject

        ' Filled by DStoUI_GeneralInfo through its ByRef parameter; it stays zero if that routine
        ' fails before reaching the interferer count.
        Dim NumberofInterferers As Integer
        'Opening of the file
        Dim dsworkingpath As String = ""
        ' The extension is whatever follows the last dot: "case.v2.xml" splits into three pieces
        ' and gives "xml". A path with no dot yields the whole path, which matches no case below.
        Dim res() As String = SETUPFilePath.Split(".")
        Dim ext As String = res(res.Count - 1)

        ' Matching is on exact text: "xml", "SET" and "set" are accepted, while "XML" or "Set"
        ' fall through. When nothing matches, OKflag keeps the value the caller passed in, and the
        ' If OKflag block below decides on that value.
        Select Case ext

            Case "xml"

                'controllo se il file è un setup compatibile, non riconosce la versione 672
                If isSetFile(SETUPFilePath) Then
                    ' A throwaway DataSet is read first only to test that the file parses. A
                    ' failure sets OKflag to False and leaves DSworking and DSclean as the caller
                    ' had them.
                    Try
                        Dim testds As New Data.DataSet
                        testds.ReadXml(SETUPFilePath)
                        testds.Dispose()
                        OKflag = True
                    Catch
                        OKflag = False
                    End Try

                    If OKflag Then

                        ' Both sets go through the same sequence: a new DataSet, initDS, dropping
                        ' the row at index 0 of the three tables, then ReadXml. The later code
                        ' reads Rows(0) of GeneralInfo and VTVRLink, so the prepared row must not
                        ' sit in front of the row read from the file.
                        DSworking = Nothing
                        DSworking = New Data.DataSet
                        initDS(DSworking)

                        ' These Delete calls throw if initDS has not put a row in each table, and
                        ' nothing here catches that. For a row still in the Added state,
                        ' DataRow.Delete removes it from the collection outright, which lets the
                        ' file's rows take index 0 onward.
                        DSworking.Tables("GeneralInfo").Rows(0).Delete()
                        DSworking.Tables("ITIRLink").Rows(0).Delete()
                        DSworking.Tables("VTVRLink").Rows(0).Delete()

                        DSworking.ReadXml(SETUPFilePath)

                        ' DSclean is built from the same file by the same steps, so right after
                        ' loading the two sets hold equal data. The victim and general-info
                        ' controls below are filled from DSworking.
                        DSclean = Nothing
                        DSclean = New Data.DataSet
                        initDS(DSclean)

                        DSclean.Tables("GeneralInfo").Rows(0).Delete()
                        DSclean.Tables("ITIRLink").Rows(0).Delete()
                        DSclean.Tables("VTVRLink").Rows(0).Delete()

                        DSclean.ReadXml(SETUPFilePath)

                        'conversione automatica antenna vecchie, 672
                        DSConvertAntenna(DSworking)
                        ' The antenna name conversion runs on both sets so they stay equal. It
                        ' must run before DStoUI_Antenna, which reads the pattern name to pick a
                        ' combo entry.
                        DSConvertAntenna(DSclean)
                        'conversion of the 672 and 672 annex antenna
                        DSConvertOld672(SETUPFilePath, DSclean, DSworking)

                        ' SetupFilePath is recorded only after both sets have been read and
                        ' converted; on a failed read it keeps its former value.
                        MainFormObj.SetupFilePath = SETUPFilePath


                    End If
                Else
                    ' A file that isSetFile rejects is refused without ever being read as XML.
                    OKflag = False
                End If

            ' For SET files, ReadSETFile fills DSworking and reports a path through dsworkingpath.
            ' DSclean is then read from that path with ReadXml, not from SETUPFilePath.
            Case "SET", "set"

                DSworking = Nothing
                DSworking = New Data.DataSet
                initDS(DSworking)
                ' Unlike the xml branch, DSworking is handed to ReadSETFile straight after initDS,
                ' without the three Delete calls. Neither conversion routine runs in this branch.
                ReadSETFile(DSworking, SETUPFilePath, dsworkingpath, OKflag)
                If OKflag Then
                    DSclean = Nothing
                    DSclean = New Data.DataSet
                    initDS(DSclean)

                    ' Only DSclean goes through the delete-then-read steps here, using the same
                    ' three tables as the xml branch.
                    DSclean.Tables("GeneralInfo").Rows(0).Delete()
                    DSclean.Tables("ITIRLink").Rows(0).Delete()
                    DSclean.Tables("VTVRLink").Rows(0).Delete()
                    DSclean.ReadXml(dsworkingpath)

                    ' SetupFilePath now names the path ReadSETFile reported, so later users of it
                    ' work with that file rather than the original SET file.
                    MainFormObj.SetupFilePath = dsworkingpath

                End If

        End Select

        ' Every step below reads row 0 of GeneralInfo or VTVRLink in DSworking. It therefore runs
        ' only after a successful read, or when OKflag arrived True from the caller with an
        ' unmatched extension.
        If OKflag Then

            ' General info comes first. It also writes VRPlayerType and VictimIFIC on the home
            ' form, which the assignments further down set again from the same row.
            DStoUI_GeneralInfo(DSworking.Tables("GeneralInfo").Rows(0), DSworking.Tables("VTVRLink").Rows(0), HomeFormObject, NumberofInterferers)

            DStoUI_Victim(DSworking.Tables("VTVRLink").Rows(0), VictimFormObject)
            ' Interferers are not copied row by row here; the interferer form receives both whole
            ' data sets.
            InterfererFormObject.AllignTabletoDS(DSworking, DSclean)

            ' The noise temperature is read back from the victim form's text box rather than from
            ' the row, so this must follow DStoUI_Victim. That routine fills the box from
            ' NoiseTemp for most receiver types; for a PS receiver the box keeps whatever it held.
            MainFormObj.HomeFormObject.NoiseTemperature = TextBoxToDouble(MainFormObj.VictimFormObject.VRMainFormObject.HWPars.NoiseTemp.Text)

            ' Unlike DStoUI_GeneralInfo, which can only switch VictimIFIC on, this assignment sets
            ' it in both directions from the row's RXIFIC.
            MainFormObj.HomeFormObject.VictimIFIC = STRParameterToBOOLEAN(DSworking.Tables("VTVRLink").Rows(0), "RXIFIC")

            MainFormObj.HomeFormObject.VRPlayerType = STRParameterToString(DSworking.Tables("VTVRLink").Rows(0), "RXPlayerType")

            ' Called last, after setCrit1 and setCrit2 have already received the IoCriterion texts
            ' in DStoUI_GeneralInfo.
            MainFormObj.HomeFormObject.SetCriterionFromDS(DSworking.Tables("GeneralInfo").Rows(0))

        End If

    End Sub

    ''' <summary>
    ''' UpdateUI_Interferer shows one interferer by copying row index of ITIRLink into the form. An
    ''' index equal to or past the row count leaves the form untouched. After the copy,
    ''' RefreshUIView and then RefreshSelectedCardFromUI run, both after the controls are filled.
    ''' </summary>
    Public Sub UpdateUI_Interferer(ByRef ds As Data.DataSet, ByVal IForm As InterfererForm, ByVal index As Integer)

        If index < ds.Tables("ITIRLink").Rows.Count Then
            DStoUI_Interferer(ds.Tables("ITIRLink").Rows(index), IForm)
            IForm.RefreshUIView()
            IForm.RefreshSelectedCardFromUI()
        End If

    End Sub

    ''' <summary>
    ''' DStoUI_Victim fills the victim form from the VTVRLink row. All steps share one Try, so an
    ''' exception escaping a called routine skips the remaining steps, including RefreshUIView, and
    ''' leaves a single "Victim" entry in ErrorDSMgm.
    ''' </summary>
    Private Sub DStoUI_Victim(row As Data.DataRow, ByRef VForm As VictimForm)

        Try

            ' Player types fall back to "NONE" when the row's text is empty, so a blank field does
            ' not leave the type of a previously loaded setup in place.
            VForm.VTPlayerType = "NONE"
            VForm.VRPlayerType = "NONE"
            If STRParameterToString(row, "TXPlayerType") <> "" Then VForm.VTPlayerType = STRParameterToString(row, "TXPlayerType")
            If STRParameterToString(row, "RXPlayerType") <> "" Then VForm.VRPlayerType = STRParameterToString(row, "RXPlayerType")

            ' The modulation goes first: choosing it resets the loop values, which DStoUI_VictimPars then loads.
            DStoUI_Modulation(VForm.VTMainFormObject.ModulationPars, row)
            DStoUI_VictimPars(VForm, row)
            DStoUI_Dynamic(VForm, row)

            ' The victim form loads two antennas, transmitter and receiver, from the TX- and
            ' RX-prefixed columns of the same row.
            DStoUI_Antenna(VForm.VTMainFormObject.AntennaPars, "TX", row)
            DStoUI_Antenna(VForm.VRMainFormObject.AntennaPars, "RX", row)

            VForm.RefreshUIView()

        Catch

            ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim")

        End Try

    End Sub

    ''' <summary>
    ''' DStoUI_Interferer uses a different order from the victim one: dynamics come before
    ''' modulation, and only the transmitter antenna is loaded. An exception escaping any step ends
    ''' the sequence and logs one entry.
    ''' </summary>
    Private Sub DStoUI_Interferer(row As Data.DataRow, ByRef IForm As InterfererForm)

        Try

            ' These two assignments must come before DStoUI_InterfererPars, which picks its branch
            ' from IForm.ITPlayerType rather than from the row. With a blank TXPlayerType it sees
            ' "NONE" and fills no parameters.
            IForm.ITPlayerType = "NONE"
            IForm.IRPlayerType = "NONE"
            If STRParameterToString(row, "TXPlayerType") <> "" Then IForm.ITPlayerType = STRParameterToString(row, "TXPlayerType")
            If STRParameterToString(row, "RXPlayerType") <> "" Then IForm.IRPlayerType = STRParameterToString(row, "RXPlayerType")

            ' The InterfererForm argument selects the interferer overload of DStoUI_Dynamic, which
            ' has its own set of player types.
            DStoUI_Dynamic(IForm, row)
            DStoUI_Modulation(IForm.ITMainFormObject.ModulationPars, row)
            DStoUI_InterfererPars(IForm, row)
            DStoUI_Antenna(IForm.ITMainFormObject.AntennaPars, "TX", row)

        Catch

            ErrorDSMgm.Add("Error on UI updating:" & " " & " General INFO")

        End Try

    End Sub

    ''' <summary>
    ''' DStoUI_GeneralInfo copies epoch, simulation timing and flags from the GeneralInfo row, and
    ''' the receiver settings from the victim row, onto the home form. Fields are filled in order
    ''' inside one Try. The first failing conversion stops the rest, so later controls such as the
    ''' criteria keep their earlier contents.
    ''' </summary>
    Private Sub DStoUI_GeneralInfo(rowINFO As Data.DataRow, rowVICTIM As Data.DataRow, ByRef HForm As SetupForm, ByRef NumberofInterferers As Integer)

        Try

            ' The epoch date goes into the date control's DateTime, while the epoch time stays as
            ' text.
            HForm.EpochDate.DateTime = STRParameterToEpochDate(rowINFO, "EpochDate")
            HForm.EpochTime.Text = STRParameterToString(rowINFO, "EpochTime")
            HForm.SimDuration.Text = DBLParameterToString(rowINFO, "SimulationDuration")
            HForm.TimeStep.Text = DBLParameterToString(rowINFO, "SimulationStep")
            ' The text from DBLParameterToString is converted implicitly to Integer for the ByRef
            ' count.
            NumberofInterferers = DBLParameterToString(rowINFO, "NumberOfInterferers")
            ' The boolean result sets REC363 in both directions, so a False result clears a box
            ' checked by an earlier setup.
            If STRParameterToBOOLEAN(rowINFO, "REC363") Then HForm.REC363.Checked = True Else HForm.REC363.Checked = False

            HForm.VRPlayerType = STRParameterToString(rowVICTIM, "RXPlayerType")
            ' RXIFIC is compared with the literal text "True". Any other text, including "true" or
            ' an empty value, leaves VictimIFIC as it was.
            If STRParameterToString(rowVICTIM, "RXIFIC") = "True" Then
                HForm.VictimIFIC = True
            End If

            ' The first criterion is set on the home form and the second on its IoCriterionFormObj
            ' sub-form.
            HForm.setCrit1(STRParameterToString(rowINFO, "IoCriterion1"))
            HForm.IoCriterionFormObj.setCrit2(STRParameterToString(rowINFO, "IoCriterion2"))


        Catch

            ErrorDSMgm.Add("Error on UI updating:" & " " & " General INFO")

        End Try

    End Sub

    ''' <summary>
    ''' This victim overload of DStoUI_Dynamic picks the dynamics panels from the row's TXPlayerType
    ''' and RXPlayerType texts, not from the form's stored types. Each case has its own Try and log
    ''' text, so a failure in the transmitter panel still lets the receiver panel load. A type that
    ''' matches no case leaves its panels untouched.
    ''' </summary>
    Private Sub DStoUI_Dynamic(ByRef Vform As VictimForm, row As Data.DataRow)

        Try

            'TX 
            Select Case STRParameterToString(row, "TXPlayerType")

                ' SAT fills the orbital element boxes in a fixed order. Apogee, perigee and
                ' revolution time are refreshed only after semi-major axis and eccentricity are in
                ' place, and the true anomaly only after the mean anomaly.
                Case "SAT"

                    Try
                        Vform.VTMainFormObject.DynSat.SemiMajorAxis.Text = DBLParameterToString(row, "TXSemiMajorAxis")
                        Vform.VTMainFormObject.DynSat.Eccentricity.Text = DBLParameterToString(row, "TXEccentricity")
                        Vform.VTMainFormObject.DynSat.UpdateDynPars("Apogee")
                        Vform.VTMainFormObject.DynSat.UpdateDynPars("Perigee")
                        Vform.VTMainFormObject.DynSat.UpdateDynPars("RevolutionTime")

                        Vform.VTMainFormObject.DynSat.Inclination.Text = DBLParameterToString(row, "TXInclination")
                        Vform.VTMainFormObject.DynSat.PerigeeArgument.Text = DBLParameterToString(row, "TXPerigeeArgument")
                        Vform.VTMainFormObject.DynSat.MeanAnomaly.Text = DBLParameterToString(row, "TXMeanAnomaly")
                        Vform.VTMainFormObject.DynSat.UpdateDynPars("TrueAnomaly")

                        '_AN can be MLTAN or Right Ascension
                        If Not STRParameterToBOOLEAN(row, "TXSSO") Then
                            'update from right ascension > derived MLTAN 
                            Vform.VTMainFormObject.DynSat.RightAscension.Text = DBLParameterToString(row, "TXRightAscension")
                            Vform.VTMainFormObject.DynSat.EpochTime.Text = STRParameterToString(row, "TXEpochTime")
                            Vform.VTMainFormObject.DynSat.EpochDate.DateTime = STRParameterToEpochDate(row, "TXEpochDate")
                            ' SSObutton is cleared here and checked in the SSO branch. Neither
                            ' branch clears the other branch's boxes, so those keep whatever the
                            ' panel held before.
                            Vform.VTMainFormObject.DynSat.SSObutton.Checked = False
                        Else
                            'update from mean local time of anomaly crossing > derived Right Ascension
                            Vform.VTMainFormObject.DynSat.SSObutton.Checked = True
                            Vform.VTMainFormObject.DynSat.MLTAN.Text = STRParameterToString(row, "TXMLTAN")
                        End If

                        Vform.VTMainFormObject.DynSat.ID.Text = STRParameterToString(row, "TXPlayerID")

                        ' The minimum range is loaded only when the receiver is an earth station.
                        ' Inside this case TXPlayerType is already "SAT", so only the RX test
                        ' decides; VB's And evaluates both sides anyway.
                        If STRParameterToString(row, "TXPlayerType") = "SAT" And STRParameterToString(row, "RXPlayerType") = "ES" Then
                            Vform.VTMainFormObject.DynSat.MinimumRange.Text = DBLParameterToString(row, "TXMinimumRange")
                        End If

                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic SAT")

                    End Try

                ' GSO needs only the orbital longitude and an ID.
                Case "GSO"

                    Try
                        Vform.VTMainFormObject.DynGSO.GSOLongitude.Text = DBLParameterToString(row, "TXLongitude")
                        Vform.VTMainFormObject.DynGSO.ID.Text = STRParameterToString(row, "TXPlayerID")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic GSO")

                    End Try

                Case "ES"

                    Try
                        Vform.VTMainFormObject.DynES.ID.Text = STRParameterToString(row, "TXPlayerID")
                        Vform.VTMainFormObject.DynES.Longitude.Text = DBLParameterToString(row, "TXLongitude")
                        Vform.VTMainFormObject.DynES.Latitude.Text = DBLParameterToString(row, "TXLatitude")
                        Vform.VTMainFormObject.DynES.Altitude.Text = DBLParameterToString(row, "TXAltitude")
                        Vform.VTMainFormObject.DynES.MinimumElevation.Text = DBLParameterToString(row, "TXMinElevation")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic ES")

                    End Try

                Case "EXT"

                    Try
                        Vform.VTMainFormObject.DynExt.StrFileName = STRParameterToString(row, "TXExternalFileName")
                        Vform.VTMainFormObject.DynExt.ID.Text = STRParameterToString(row, "TXPlayerID")
                        Vform.VTMainFormObject.DynExt.EpochDate.DateTime = STRParameterToEpochDate(row, "TXEpochDate")
                        Vform.VTMainFormObject.DynExt.EpochTime.Text = DBLParameterToString(row, "TXEpochTime")

                        If STRParameterToString(row, "TXPlayerType") = "EXT" And STRParameterToString(row, "RXPlayerType") = "ES" Then
                            Vform.VTMainFormObject.DynExt.MinimumRange.Text = DBLParameterToString(row, "TXMinimumRange")
                        End If

                        ' ComputeExtInfo runs last, so the file name, ID, epoch and, for an ES
                        ' receiver, the minimum range are already set when it is called.
                        Vform.VTMainFormObject.DynExt.ComputeExtInfo()

                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic External")

                    End Try

            End Select

            'RX
            Select Case STRParameterToString(row, "RXPlayerType")

                ' SAT and PS receivers share the satellite panel; PS gets its sensor settings
                ' later in DStoUI_VictimPars. The receiver side has no minimum-range field.
                Case "SAT", "PS"

                    Try
                        Vform.VRMainFormObject.DynSat.SemiMajorAxis.Text = DBLParameterToString(row, "RXSemiMajorAxis")
                        Vform.VRMainFormObject.DynSat.Eccentricity.Text = DBLParameterToString(row, "RXEccentricity")
                        Vform.VRMainFormObject.DynSat.UpdateDynPars("Apogee")
                        Vform.VRMainFormObject.DynSat.UpdateDynPars("Perigee")
                        Vform.VRMainFormObject.DynSat.UpdateDynPars("RevolutionTime")
                        Vform.VRMainFormObject.DynSat.Inclination.Text = DBLParameterToString(row, "RXInclination")
                        Vform.VRMainFormObject.DynSat.PerigeeArgument.Text = DBLParameterToString(row, "RXPerigeeArgument")
                        Vform.VRMainFormObject.DynSat.MeanAnomaly.Text = DBLParameterToString(row, "RXMeanAnomaly")
                        Vform.VRMainFormObject.DynSat.UpdateDynPars("TrueAnomaly")

                        '_AN can be MLTAN or Right Ascension
                        If Not STRParameterToBOOLEAN(row, "RXSSO") Then
                            'update from right ascension > derived MLTAN 
                            Vform.VRMainFormObject.DynSat.RightAscension.Text = DBLParameterToString(row, "RXRightAscension")
                            Vform.VRMainFormObject.DynSat.EpochDate.DateTime = STRParameterToEpochDate(row, "RXEpochDate")
                            Vform.VRMainFormObject.DynSat.EpochTime.Text = STRParameterToString(row, "RXEpochTime")
                            Vform.VRMainFormObject.DynSat.SSObutton.Checked = False
                        Else
                            'update from mean local time of anomaly crossing > derived Right Ascension
                            Vform.VRMainFormObject.DynSat.SSObutton.Checked = True
                            Vform.VRMainFormObject.DynSat.MLTAN.Text = STRParameterToString(row, "RXMLTAN")
                        End If
                        Vform.VRMainFormObject.DynSat.ID.Text = STRParameterToString(row, "RXPlayerID")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic SAT/PS")

                    End Try

                Case "GSO"

                    Try
                        Vform.VRMainFormObject.DynGSO.GSOLongitude.Text = DBLParameterToString(row, "RXLongitude")
                        Vform.VRMainFormObject.DynGSO.ID.Text = STRParameterToString(row, "RXPlayerID")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic GSO")

                    End Try

                Case "ES"

                    Try
                        Vform.VRMainFormObject.DynES.ID.Text = STRParameterToString(row, "RXPlayerID")
                        Vform.VRMainFormObject.DynES.Longitude.Text = DBLParameterToString(row, "RXLongitude")
                        Vform.VRMainFormObject.DynES.Latitude.Text = DBLParameterToString(row, "RXLatitude")
                        Vform.VRMainFormObject.DynES.Altitude.Text = DBLParameterToString(row, "RXAltitude")
                        Vform.VRMainFormObject.DynES.MinimumElevation.Text = DBLParameterToString(row, "RXMinElevation")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic ES")

                    End Try

                Case "EXT"

                    Try
                        Vform.VRMainFormObject.DynExt.StrFileName = STRParameterToString(row, "RXExternalFileName")
                        Vform.VRMainFormObject.DynExt.ID.Text = STRParameterToString(row, "RXPlayerID")
                        Vform.VRMainFormObject.DynExt.EpochDate.DateTime = STRParameterToEpochDate(row, "RXEpochDate")
                        Vform.VRMainFormObject.DynExt.EpochTime.Text = DBLParameterToString(row, "RXEpochTime")
                        Vform.VRMainFormObject.DynExt.ComputeExtInfo()

                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic External")

                    End Try

                ' RADAR is a fixed point: only ID, longitude, latitude and altitude, as for the
                ' FSS case below on its own panel.
                Case "RADAR"

                    Try
                        Vform.VRMainFormObject.DynRadar.ID.Text = STRParameterToString(row, "RXPlayerID")
                        Vform.VRMainFormObject.DynRadar.Longitude.Text = DBLParameterToString(row, "RXLongitude")
                        Vform.VRMainFormObject.DynRadar.Latitude.Text = DBLParameterToString(row, "RXLatitude")
                        Vform.VRMainFormObject.DynRadar.Altitude.Text = DBLParameterToString(row, "RXAltitude")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic RADAR")

                    End Try

                Case "FSS"

                    Try
                        Vform.VRMainFormObject.DynVRFSS.ID.Text = STRParameterToString(row, "RXPlayerID")
                        Vform.VRMainFormObject.DynVRFSS.Longitude.Text = DBLParameterToString(row, "RXLongitude")
                        Vform.VRMainFormObject.DynVRFSS.Latitude.Text = DBLParameterToString(row, "RXLatitude")
                        Vform.VRMainFormObject.DynVRFSS.Altitude.Text = DBLParameterToString(row, "RXAltitude")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic FSS")

                    End Try

                ' AIRPLANE and AIRBORNE share one panel. Its start and end coordinates come from
                ' columns without the RX prefix, such as LongitudeStart and LongitudeEnd.
                Case "AIRPLANE", "AIRBORNE"

                    Try
                        Vform.VRMainFormObject.DynAirplane.ID.Text = STRParameterToString(row, "RXPlayerID")
                        Vform.VRMainFormObject.DynAirplane.LongitudeStart.Text = DBLParameterToString(row, "LongitudeStart")
                        Vform.VRMainFormObject.DynAirplane.LongitudeEnd.Text = DBLParameterToString(row, "LongitudeEnd")
                        Vform.VRMainFormObject.DynAirplane.LatitudeStart.Text = DBLParameterToString(row, "LatitudeStart")
                        Vform.VRMainFormObject.DynAirplane.LatitudeEnd.Text = DBLParameterToString(row, "LatitudeEnd")
                        Vform.VRMainFormObject.DynAirplane.AltitudeStart.Text = DBLParameterToString(row, "AltitudeStart")
                        Vform.VRMainFormObject.DynAirplane.AltitudeEnd.Text = DBLParameterToString(row, "AltitudeEnd")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic Airplane")

                    End Try

            End Select

        Catch

            ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim Dynamic")

        End Try

    End Sub

    ''' <summary>
    ''' This interferer overload follows the victim pattern with its own types. The transmitter side
    ''' handles SAT or EESS, GSO, ES, EXT, FS, MOBILE and HAPS; the receiver side handles SAT, GSO,
    ''' ES, EXT and HAPS AIRSHIP.
    ''' </summary>
    Private Sub DStoUI_Dynamic(ByRef Iform As InterfererForm, row As Data.DataRow)

        Try
            'TX
            Select Case STRParameterToString(row, "TXPlayerType")

                ' EESS reuses the satellite panel. The minimum-range test compares TXPlayerType
                ' with "SAT", so an EESS transmitter does not load it even with an ES receiver.
                Case "SAT", "EESS"

                    Try
                        Iform.ITMainFormObject.DynSat.SemiMajorAxis.Text = DBLParameterToString(row, "TXSemiMajorAxis")
                        Iform.ITMainFormObject.DynSat.Eccentricity.Text = DBLParameterToString(row, "TXEccentricity")
                        Iform.ITMainFormObject.DynSat.UpdateDynPars("Apogee")
                        Iform.ITMainFormObject.DynSat.UpdateDynPars("Perigee")
                        Iform.ITMainFormObject.DynSat.UpdateDynPars("RevolutionTime")
                        Iform.ITMainFormObject.DynSat.Inclination.Text = DBLParameterToString(row, "TXInclination")
                        Iform.ITMainFormObject.DynSat.PerigeeArgument.Text = DBLParameterToString(row, "TXPerigeeArgument")
                        Iform.ITMainFormObject.DynSat.MeanAnomaly.Text = DBLParameterToString(row, "TXMeanAnomaly")
                        Iform.ITMainFormObject.DynSat.UpdateDynPars("TrueAnomaly")
                        '_AN can be MLTAN or Right Ascension
                        If Not STRParameterToBOOLEAN(row, "TXSSO") Then
                            Iform.ITMainFormObject.DynSat.RightAscension.Text = DBLParameterToString(row, "TXRightAscension")
                            Iform.ITMainFormObject.DynSat.EpochTime.Text = STRParameterToString(row, "TXEpochTime")
                            Iform.ITMainFormObject.DynSat.EpochDate.DateTime = STRParameterToEpochDate(row, "TXEpochDate")
                            Iform.ITMainFormObject.DynSat.SSObutton.Checked = False
                        Else
                            Iform.ITMainFormObject.DynSat.SSObutton.Checked = True
                            Iform.ITMainFormObject.DynSat.MLTAN.Text = STRParameterToString(row, "TXMLTAN")
                        End If
                        Iform.ITMainFormObject.DynSat.ID.Text = STRParameterToString(row, "TXPlayerID")

                        If STRParameterToString(row, "TXPlayerType") = "SAT" And STRParameterToString(row, "RXPlayerType") = "ES" Then
                            Iform.ITMainFormObject.DynSat.MinimumRange.Text = DBLParameterToString(row, "TXMinimumRange")
                        End If

                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic SAT/EESS")

                    End Try

                Case "GSO"

                    Try
                        Iform.ITMainFormObject.DynGSO.GSOLongitude.Text = DBLParameterToString(row, "TXLongitude")
                        Iform.ITMainFormObject.DynGSO.ID.Text = STRParameterToString(row, "TXPlayerID")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic GSO")

                    End Try

                Case "ES"

                    Try
                        Iform.ITMainFormObject.DynES.ID.Text = STRParameterToString(row, "TXPlayerID")
                        Iform.ITMainFormObject.DynES.Longitude.Text = DBLParameterToString(row, "TXLongitude")
                        Iform.ITMainFormObject.DynES.Latitude.Text = DBLParameterToString(row, "TXLatitude")
                        Iform.ITMainFormObject.DynES.Altitude.Text = DBLParameterToString(row, "TXAltitude")
                        Iform.ITMainFormObject.DynES.MinimumElevation.Text = DBLParameterToString(row, "TXMinElevation")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic ES")

                    End Try

                Case "EXT"

                    Try
                        Iform.ITMainFormObject.DynExt.StrFileName = STRParameterToString(row, "TXExternalFileName")
                        Iform.ITMainFormObject.DynExt.ID.Text = DBLParameterToString(row, "TXPlayerID")
                        Iform.ITMainFormObject.DynExt.EpochDate.DateTime = STRParameterToEpochDate(row, "TXEpochDate")
                        Iform.ITMainFormObject.DynExt.EpochTime.Text = DBLParameterToString(row, "TXEpochTime")


                        If STRParameterToString(row, "TXPlayerType") = "EXT" And STRParameterToString(row, "RXPlayerType") = "ES" Then
                            Iform.ITMainFormObject.DynExt.MinimumRange.Text = DBLParameterToString(row, "TXMinimumRange")
                        End If

                        Iform.ITMainFormObject.DynExt.ComputeExtInfo()

                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic External")

                    End Try

                ' FS maps the row's area bounds onto start and end boxes: LongitudeLeft to
                ' LongitudeStart, LongitudeRight to LongitudeEnd, LatitudeLower to LatitudeStart
                ' and LatitudeUpper to LatitudeEnd. Elevation and azimuth ranges follow the same
                ' start/end pattern.
                Case "FS"

                    Try
                        Iform.ITMainFormObject.DynFS.ID.Text = STRParameterToString(row, "TXPlayerID")
                        Iform.ITMainFormObject.DynFS.LongitudeStart.Text = DBLParameterToString(row, "LongitudeLeft")
                        Iform.ITMainFormObject.DynFS.LongitudeEnd.Text = DBLParameterToString(row, "LongitudeRight")
                        Iform.ITMainFormObject.DynFS.LatitudeStart.Text = DBLParameterToString(row, "LatitudeLower")
                        Iform.ITMainFormObject.DynFS.LatitudeEnd.Text = DBLParameterToString(row, "LatitudeUpper")
                        Iform.ITMainFormObject.DynFS.ElevationStart.Text = DBLParameterToString(row, "ElevationLower")
                        Iform.ITMainFormObject.DynFS.ElevationEnd.Text = DBLParameterToString(row, "ElevationUpper")
                        Iform.ITMainFormObject.DynFS.AzimuthStart.Text = DBLParameterToString(row, "AzimuthStart")
                        Iform.ITMainFormObject.DynFS.AzimuthEnd.Text = DBLParameterToString(row, "AzimuthEnd")
                        Iform.ITMainFormObject.DynFS.MeanAltitude.Text = DBLParameterToString(row, "AltitudeStations")
                        Iform.ITMainFormObject.DynFS.NumberStations.Text = DBLParameterToString(row, "NumberOfStations")
                        ' LimitedArea is unchecked on every load, whatever the saved setup held.
                        Iform.ITMainFormObject.DynFS.LimitedArea.Checked = False
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic FS")

                    End Try

                ' MOBILE uses the same area mapping as FS.
                Case "MOBILE"

                    Try
                        Iform.ITMainFormObject.DynMobile.ID.Text = STRParameterToString(row, "TXPlayerID")
                        Iform.ITMainFormObject.DynMobile.LongitudeStart.Text = DBLParameterToString(row, "LongitudeLeft")
                        Iform.ITMainFormObject.DynMobile.LongitudeEnd.Text = DBLParameterToString(row, "LongitudeRight")
                        Iform.ITMainFormObject.DynMobile.LatitudeStart.Text = DBLParameterToString(row, "LatitudeLower")
                        Iform.ITMainFormObject.DynMobile.LatitudeEnd.Text = DBLParameterToString(row, "LatitudeUpper")
                        Iform.ITMainFormObject.DynMobile.MeanAltitude.Text = DBLParameterToString(row, "AltitudeStations")
                        Iform.ITMainFormObject.DynMobile.NumberStations.Text = DBLParameterToString(row, "NumberOfStations")
                        ' Both station-kind boxes are cleared before either is set from its "True"
                        ' text, so a setup with neither flag leaves both unchecked instead of
                        ' carrying over earlier ones.
                        Iform.ITMainFormObject.DynMobile.Terrestrial.Checked = False
                        Iform.ITMainFormObject.DynMobile.Maritime.Checked = False
                        If STRParameterToString(row, "TerrestrialStations") = "True" Then
                            Iform.ITMainFormObject.DynMobile.Terrestrial.Checked = True
                        End If
                        If STRParameterToString(row, "MaritimeStations") = "True" Then
                            Iform.ITMainFormObject.DynMobile.Maritime.Checked = True
                        End If

                        Iform.ITMainFormObject.DynMobile.LimitedArea.Checked = False

                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic Mobile")

                    End Try


                ' For HAPS, DeploymentStrategy picks the layout: "AREA" loads the bounds and
                ' station flags, and "DISTANCE" loads the spacing between stations. Any other text
                ' checks neither radio button and loads only ID, count and altitude.
                Case "HAPS"

                    Try
                        Iform.ITMainFormObject.DynHAPS.ID.Text = STRParameterToString(row, "TXPlayerID")
                        Iform.ITMainFormObject.DynHAPS.NumberStations.Text = DBLParameterToString(row, "NumberOfStations")
                        Iform.ITMainFormObject.DynHAPS.AltitudeStation.Text = DBLParameterToString(row, "AltitudeStations")

                        ' The AREA branch writes NumberStations a second time from the same
                        ' column. The two strategy tests are separate Ifs, but one text cannot
                        ' equal both values.
                        If STRParameterToString(row, "DeploymentStrategy") = "AREA" Then
                            Iform.ITMainFormObject.DynHAPS.DeplArea.Checked = True
                            Iform.ITMainFormObject.DynHAPS.LongitudeStart.Text = DBLParameterToString(row, "LongitudeLeft")
                            Iform.ITMainFormObject.DynHAPS.LongitudeEnd.Text = DBLParameterToString(row, "LongitudeRight")
                            Iform.ITMainFormObject.DynHAPS.LatitudeStart.Text = DBLParameterToString(row, "LatitudeLower")
                            Iform.ITMainFormObject.DynHAPS.LatitudeEnd.Text = DBLParameterToString(row, "LatitudeUpper")
                            Iform.ITMainFormObject.DynHAPS.NumberStations.Text = DBLParameterToString(row, "NumberOfStations")
                            Iform.ITMainFormObject.DynHAPS.Terrestrial.Checked = False
                            Iform.ITMainFormObject.DynHAPS.Maritime.Checked = False
                            If STRParameterToString(row, "TerrestrialStations") = "True" Then
                                Iform.ITMainFormObject.DynHAPS.Terrestrial.Checked = True
                            End If
                            If STRParameterToString(row, "MaritimeStations") = "True" Then
                                Iform.ITMainFormObject.DynHAPS.Maritime.Checked = True
                            End If

                            Iform.ITMainFormObject.DynHAPS.LimitedArea.Checked = False
                        End If
                        If STRParameterToString(row, "DeploymentStrategy") = "DISTANCE" Then
                            Iform.ITMainFormObject.DynHAPS.DeplDistance.Checked = True
                            Iform.ITMainFormObject.DynHAPS.DistanceStation.Text = DBLParameterToString(row, "DistanceStations")
                        End If

                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic HAPS")

                    End Try


            End Select

            'RX
            Select Case STRParameterToString(row, "RXPlayerType")

                ' On the interferer receiver side only SAT uses the satellite panel; there is no
                ' PS or EESS case here.
                Case "SAT"

                    Try
                        Iform.IRMainFormObject.DynSat.SemiMajorAxis.Text = DBLParameterToString(row, "RXSemiMajorAxis")
                        Iform.IRMainFormObject.DynSat.Eccentricity.Text = DBLParameterToString(row, "RXEccentricity")
                        Iform.IRMainFormObject.DynSat.UpdateDynPars("Apogee")
                        Iform.IRMainFormObject.DynSat.UpdateDynPars("Perigee")
                        Iform.IRMainFormObject.DynSat.UpdateDynPars("RevolutionTime")
                        Iform.IRMainFormObject.DynSat.Inclination.Text = DBLParameterToString(row, "RXInclination")
                        Iform.IRMainFormObject.DynSat.PerigeeArgument.Text = DBLParameterToString(row, "RXPerigeeArgument")
                        Iform.IRMainFormObject.DynSat.MeanAnomaly.Text = DBLParameterToString(row, "RXMeanAnomaly")
                        Iform.IRMainFormObject.DynSat.UpdateDynPars("TrueAnomaly")
                        If Not STRParameterToBOOLEAN(row, "RXSSO") Then
                            Iform.IRMainFormObject.DynSat.RightAscension.Text = DBLParameterToString(row, "RXRightAscension")
                            Iform.IRMainFormObject.DynSat.EpochDate.DateTime = STRParameterToEpochDate(row, "RXEpochDate")
                            Iform.IRMainFormObject.DynSat.EpochTime.Text = STRParameterToString(row, "RXEpochTime")
                            Iform.IRMainFormObject.DynSat.SSObutton.Checked = False
                        Else
                            Iform.IRMainFormObject.DynSat.SSObutton.Checked = True
                            Iform.IRMainFormObject.DynSat.MLTAN.Text = STRParameterToString(row, "RXMLTAN")
                        End If
                        Iform.IRMainFormObject.DynSat.ID.Text = STRParameterToString(row, "RXPlayerID")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & "Dynamic SC")

                    End Try


                Case "GSO"

                    Try
                        Iform.IRMainFormObject.DynGSO.GSOLongitude.Text = DBLParameterToString(row, "RXLongitude")
                        Iform.IRMainFormObject.DynGSO.ID.Text = STRParameterToString(row, "RXPlayerID")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic GSO")

                    End Try

                Case "ES"

                    Try
                        Iform.IRMainFormObject.DynES.ID.Text = STRParameterToString(row, "RXPlayerID")
                        Iform.IRMainFormObject.DynES.Longitude.Text = DBLParameterToString(row, "RXLongitude")
                        Iform.IRMainFormObject.DynES.Latitude.Text = DBLParameterToString(row, "RXLatitude")
                        Iform.IRMainFormObject.DynES.Altitude.Text = DBLParameterToString(row, "RXAltitude")
                        Iform.IRMainFormObject.DynES.MinimumElevation.Text = DBLParameterToString(row, "RXMinElevation")
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic ES")

                    End Try

                Case "EXT"

                    Try
                        Iform.IRMainFormObject.DynExt.StrFileName = STRParameterToString(row, "RXExternalFileName")
                        Iform.IRMainFormObject.DynExt.ID.Text = DBLParameterToString(row, "RXPlayerID")
                        Iform.IRMainFormObject.DynExt.EpochTime.Text = DBLParameterToString(row, "RXEpochTime")
                        Iform.IRMainFormObject.DynExt.EpochDate.DateTime = STRParameterToEpochDate(row, "RXEpochDate")
                        Iform.IRMainFormObject.DynExt.ComputeExtInfo()
                    Catch

                        ErrorDSMgm.Add("Error on UI updating:" & " " & " Dynamic External")

                    End Try

                ' HAPS AIRSHIP has no Try of its own, so a failure here is logged by the outer
                ' handler as "Interferer Dynamic".
                Case "HAPS AIRSHIP"

                    Iform.IRMainFormObject.DynHAPS.ID.Text = STRParameterToString(row, "RXPlayerID")
                    Iform.IRMainFormObject.DynHAPS.Longitude.Text = DBLParameterToString(row, "RXLongitude")
                    Iform.IRMainFormObject.DynHAPS.Latitude.Text = DBLParameterToString(row, "RXLatitude")
                    Iform.IRMainFormObject.DynHAPS.Altitude.Text = DBLParameterToString(row, "RXAltitude")

            End Select

        Catch

            ErrorDSMgm.Add("Error on UI updating:" & " " & " Interferer Dynamic")

        End Try


    End Sub

    ''' <summary>
    ''' DStoUI_VictimPars loads the victim's transmitter and receiver parameters, each chosen by the
    ''' row's player type text. The Select statements sit outside any Try, so only the work inside a
    ''' case is protected. The matched-filter block at the end runs for every receiver type.
    ''' </summary>
    Private Sub DStoUI_VictimPars(ByRef VForm As VictimForm, row As Data.DataRow)


        Select Case STRParameterToString(row, "TXPlayerType")

            ' The transmitter case list covers SAT, EXT, ES and GSO; other transmitter types load
            ' nothing here.
            Case "SAT", "EXT", "ES", "GSO"

                Try
                    ' Frequency and extra attenuation are loaded in every case. Power, symbol rate
                    ' and feeder loss are loaded only when RXIFIC reads exactly "False". An RXIFIC
                    ' text that is neither "False" nor "True" leaves IficFlag unchanged and skips
                    ' the power values.
                    VForm.VTMainFormObject.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                    VForm.VTMainFormObject.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                    If STRParameterToString(row, "RXIFIC") = "False" Then
                        VForm.VTMainFormObject.TXPars.TXPower.Text = DBLParameterToString(row, "TXPower")
                        ' The box shows the stored symbol rate divided by 1000: 2,048,000 becomes
                        ' "2048". ToString without a culture uses the current culture, so a
                        ' fractional result such as 1.5 may show a comma under a comma-decimal
                        ' culture.
                        VForm.VTMainFormObject.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "SymbolRate") / 1000).ToString
                        VForm.VTMainFormObject.TXPars.FeederLoss.Text = DBLParameterToString(row, "TXFeederLoss")
                        VForm.VTMainFormObject.IficFlag = False
                    ElseIf STRParameterToString(row, "RXIFIC") = "True" Then
                        VForm.VTMainFormObject.IficFlag = True
                    End If

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim TX SC/EXT/ES Parameters")

                End Try


        End Select

        ' The receiver side tests RXIFIC with <> "True" rather than = "False". An empty or
        ' unexpected RXIFIC text therefore loads the loop values here, while the transmitter side
        ' above skipped its power values.
        Select Case STRParameterToString(row, "RXPlayerType")

            Case "SAT", "ES", "EXT", "GSO"

                Try
                    VForm.VRMainFormObject.HWPars.NoiseTemp.Text = DBLParameterToString(row, "NoiseTemp")
                    VForm.VRMainFormObject.HWPars.FeederLoss.Text = DBLParameterToString(row, "RXFeederLoss")
                    If STRParameterToString(row, "RXIFIC") <> "True" Then
                        VForm.VRMainFormObject.LoopPars.CarrierLoopBW.Text = (DBLParameterToDBL(row, "BWCarrierLoop") / 1000).ToString
                        VForm.VRMainFormObject.LoopPars.DataLoopBW.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                        VForm.VRMainFormObject.LoopPars.CarrierLoopDeg.Text = DBLParameterToString(row, "TechDegCarrierLoop")
                        VForm.VRMainFormObject.LoopPars.DataLoopDeg.Text = DBLParameterToString(row, "TechDegDataLoop")

                        ' Squaring loss is loaded only for the four PSK schemes; for any other
                        ' scheme the box keeps its previous text.
                        If STRParameterToString(row, "ModulationScheme") = "BPSK" Or STRParameterToString(row, "ModulationScheme") = "QPSK" Or STRParameterToString(row, "ModulationScheme") = "8PSK" Or STRParameterToString(row, "ModulationScheme") = "16PSK" Then
                            VForm.VRMainFormObject.LoopPars.SquaringLoss.Text = DBLParameterToString(row, "SquaringLoss")
                        End If

                        VForm.VRMainFormObject.IficFlag = False

                    ElseIf STRParameterToString(row, "RXIFIC") = "True" Then
                        ' In IFIC mode the bandwidth box takes BWDataLoop divided by 1000, the
                        ' same column that feeds the data loop bandwidth otherwise.
                        VForm.VRMainFormObject.IficFlag = True
                        VForm.VRMainFormObject.RXIficPars.IFICBandwidth.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                    End If

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim RX SC/EXT/ES Parameters")

                End Try

            ' For PS, the SensorMode text picks one of three scan layouts. PUSH BROOM loads no
            ' rotation speed or scan angles, only tilt and opening angle. A mode matching none of
            ' the three leaves the radio buttons as they were.
            Case "PS"

                Try

                    Select Case STRParameterToString(row, "SensorMode")

                        Case "LINEAR"
                            VForm.VRMainFormObject.PSpars.LinearPS.Checked = True
                            VForm.VRMainFormObject.PSpars.RotationSpeed.Text = DBLParameterToString(row, "RotationSpeed")
                            VForm.VRMainFormObject.PSpars.NadirTiltAngle.Text = DBLParameterToString(row, "TiltAngle")
                            VForm.VRMainFormObject.PSpars.ScanStart.Text = DBLParameterToString(row, "ScanStartAngle")
                            VForm.VRMainFormObject.PSpars.ScanEnd.Text = DBLParameterToString(row, "ScanStopAngle")

                        Case "CIRCULAR"
                            VForm.VRMainFormObject.PSpars.CircularPS.Checked = True
                            VForm.VRMainFormObject.PSpars.RotationSpeed.Text = DBLParameterToString(row, "RotationSpeed")
                            VForm.VRMainFormObject.PSpars.NadirTiltAngle.Text = DBLParameterToString(row, "TiltAngle")
                            VForm.VRMainFormObject.PSpars.ScanStart.Text = DBLParameterToString(row, "ScanStartAngle")
                            VForm.VRMainFormObject.PSpars.ScanEnd.Text = DBLParameterToString(row, "ScanStopAngle")
                            VForm.VRMainFormObject.PSpars.ConeAngle.Text = DBLParameterToString(row, "OpeningAngle")

                        Case "PUSH BROOM"
                            VForm.VRMainFormObject.PSpars.PushBroomPS.Checked = True
                            VForm.VRMainFormObject.PSpars.NadirTiltAngle.Text = DBLParameterToString(row, "TiltAngle")
                            VForm.VRMainFormObject.PSpars.ConeAngle.Text = DBLParameterToString(row, "OpeningAngle")

                    End Select

                    ' Bandwidth, degradation and frequency are loaded for every sensor mode, with
                    ' the bandwidth divided by 1000.
                    VForm.VRMainFormObject.PSfrequency.Bandwidth.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                    VForm.VRMainFormObject.PSfrequency.TechDeg.Text = DBLParameterToString(row, "TechDegDataLoop")
                    VForm.VRMainFormObject.PSfrequency.Frequency.Text = DBLParameterToString(row, "Frequency")

                    ' With RS2017 on, the area bounds go into a separate sub-form. AdjustArea runs
                    ' once all four bounds are set, and then the sub-form is hidden.
                    If STRParameterToBOOLEAN(row, "RS2017") Then
                        VForm.VRMainFormObject.PSfrequency.RS2017.Checked = True
                        VForm.VRMainFormObject.PSfrequency.RS2017FormObj.LongitudeStart.Text = DBLParameterToString(row, "LongitudeLeft")
                        VForm.VRMainFormObject.PSfrequency.RS2017FormObj.LongitudeEnd.Text = DBLParameterToString(row, "LongitudeRight")
                        VForm.VRMainFormObject.PSfrequency.RS2017FormObj.LatitudeStart.Text = DBLParameterToString(row, "LatitudeLower")
                        VForm.VRMainFormObject.PSfrequency.RS2017FormObj.LatitudeEnd.Text = DBLParameterToString(row, "LatitudeUpper")

                        VForm.VRMainFormObject.PSfrequency.RS2017FormObj.AdjustArea()
                        VForm.VRMainFormObject.PSfrequency.RS2017FormObj.Hide()

                    Else
                        VForm.VRMainFormObject.PSfrequency.RS2017.Checked = False
                    End If

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim PS Parameters")

                End Try

            ' RADAR, FSS, AIRPLANE and AIRBORNE each load noise temperature and feeder loss into
            ' the shared HWPars panel, plus values on their own panel. Bandwidths are again
            ' divided by 1000.
            Case "RADAR"

                Try

                    VForm.VRMainFormObject.HWPars.NoiseTemp.Text = DBLParameterToString(row, "NoiseTemp")
                    VForm.VRMainFormObject.HWPars.FeederLoss.Text = DBLParameterToString(row, "RXFeederLoss")
                    VForm.VRMainFormObject.RadarBW.BW.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                    VForm.VRMainFormObject.RadarBW.DataLoopDeg.Text = DBLParameterToString(row, "TechDegDataLoop")
                    VForm.VRMainFormObject.RadarBW.CenterFrequency.Text = DBLParameterToString(row, "Frequency")
                    VForm.VRMainFormObject.RadarBW.Elevation.Text = DBLParameterToString(row, "RadarElevation")
                    VForm.VRMainFormObject.RadarBW.RotationSpeed.Text = DBLParameterToString(row, "RadarRotationSpeed")


                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim RADAR Parameters")

                End Try

            Case "FSS"

                Try

                    VForm.VRMainFormObject.HWPars.NoiseTemp.Text = DBLParameterToString(row, "NoiseTemp")
                    VForm.VRMainFormObject.HWPars.FeederLoss.Text = DBLParameterToString(row, "RXFeederLoss")
                    VForm.VRMainFormObject.FSSPars.BW.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                    VForm.VRMainFormObject.FSSPars.DataLoopDeg.Text = DBLParameterToString(row, "TechDegDataLoop")
                    VForm.VRMainFormObject.FSSPars.Elevation.Text = DBLParameterToString(row, "FSSElevation")
                    VForm.VRMainFormObject.FSSPars.Azimuth.Text = DBLParameterToString(row, "FSSAzimuth")
                    ' FDPmode checks the FDP box and loads its azimuth range and step. When it is
                    ' off, the range boxes are left untouched.
                    If STRParameterToBOOLEAN(row, "FDPmode") Then
                        VForm.VRMainFormObject.FSSPars.FDP.Checked = True
                        VForm.VRMainFormObject.FSSPars.AzimuthStart.Text = DBLParameterToString(row, "FDPAzimuthStart")
                        VForm.VRMainFormObject.FSSPars.AzimuthEnd.Text = DBLParameterToString(row, "FDPAzimuthEnd")
                        VForm.VRMainFormObject.FSSPars.FDPStep.Text = DBLParameterToString(row, "FDPStep")
                    Else
                        VForm.VRMainFormObject.FSSPars.FDP.Checked = False
                    End If
                    VForm.VRMainFormObject.FSSPars.CenterFrequency.Text = STRParameterToString(row, "Frequency")


                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim FSS/AIRPLANE Parameters")

                End Try

            Case "AIRPLANE"

                Try

                    VForm.VRMainFormObject.HWPars.NoiseTemp.Text = DBLParameterToString(row, "NoiseTemp")
                    VForm.VRMainFormObject.HWPars.FeederLoss.Text = DBLParameterToString(row, "RXFeederLoss")
                    VForm.VRMainFormObject.LoopPars.CarrierLoopBW.Text = (DBLParameterToDBL(row, "BWCarrierLoop") / 1000).ToString
                    VForm.VRMainFormObject.LoopPars.DataLoopBW.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                    VForm.VRMainFormObject.LoopPars.CarrierLoopDeg.Text = DBLParameterToString(row, "TechDegCarrierLoop")
                    VForm.VRMainFormObject.LoopPars.DataLoopDeg.Text = DBLParameterToString(row, "TechDegDataLoop")

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim FSS/AIRPLANE Parameters")

                End Try

            Case "AIRBORNE"

                Try

                    VForm.VRMainFormObject.HWPars.NoiseTemp.Text = DBLParameterToString(row, "NoiseTemp")
                    VForm.VRMainFormObject.HWPars.FeederLoss.Text = DBLParameterToString(row, "RXFeederLoss")
                    VForm.VRMainFormObject.AirbornePars.RotationSpeed.Text = DBLParameterToString(row, "RadarRotationSpeed")
                    VForm.VRMainFormObject.AirbornePars.TiltAngle.Text = DBLParameterToString(row, "RadarTiltAngle")
                    VForm.VRMainFormObject.AirbornePars.Frequency.Text = DBLParameterToString(row, "Frequency")
                    VForm.VRMainFormObject.AirbornePars.DataLoopBW.Text = (DBLParameterToDBL(row, "BWDataLoop") / 1000).ToString
                    VForm.VRMainFormObject.AirbornePars.DataLoopDeg.Text = DBLParameterToString(row, "TechDegDataLoop")

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim AIRBORNE Parameters")

                End Try

        End Select

        ' Matched-filter settings are read for every receiver type. This Try has an empty Catch,
        ' so a failure here adds nothing to ErrorDSMgm.
        Try

            If STRParameterToString(row, "RXMatchedFilter") = "True" Then

                VForm.VRMainFormObject.HWPars.RXMatchedFilter.Checked = True

                ' With the filter on, each shape box is checked only on an exact text match, so an
                ' unknown MatchedFilterType leaves both unchecked.
                If STRParameterToString(row, "MatchedFilterType") = "sinxoverxsquared" Then
                    VForm.VRMainFormObject.HWPars.sinxx2.Checked = True
                Else
                    VForm.VRMainFormObject.HWPars.sinxx2.Checked = False
                End If

                If STRParameterToString(row, "MatchedFilterType") = "sinxoverx" Then
                    VForm.VRMainFormObject.HWPars.sinxx.Checked = True
                Else
                    VForm.VRMainFormObject.HWPars.sinxx.Checked = False
                End If

            Else
                ' With the filter off, sinxx is checked and sinxx2 cleared, whatever
                ' MatchedFilterType says.
                VForm.VRMainFormObject.HWPars.RXMatchedFilter.Checked = False
                VForm.VRMainFormObject.HWPars.sinxx2.Checked = False
                VForm.VRMainFormObject.HWPars.sinxx.Checked = True
            End If

        Catch

        End Try

    End Sub

    'ToolIcons update with in the txpars
    Private Sub DStoUI_InterfererPars(ByRef IForm As InterfererForm, row As Data.DataRow)

        ' DStoUI_InterfererPars picks its branch from IForm.ITPlayerType, which DStoUI_Interferer
        ' set just before from the same row; "NONE" matches no case and loads nothing. Each case
        ' calls TXPars.RefreshButton after every TXPars value it touches.
        Select Case IForm.ITPlayerType

            ' Only these four transmitter types have an IFIC branch, an exclusion cone and a duty
            ' cycle.
            Case "SAT", "ES", "EXT", "GSO"

                Try

                    ' In IFIC mode the transmitter is described by power density and bandwidth.
                    ' The IFIC bandwidth goes into the SymbolRate box, so 36,000,000 shows as
                    ' "36000".
                    If STRParameterToString(row, "TXIFIC").ToString = "True" Then

                        IForm.ITMainFormObject.IficFlag = True

                        IForm.ITMainFormObject.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")

                        IForm.ITMainFormObject.IficPars.TXIFICPowerDensity.Text = DBLParameterToString(row, "IFICPowerDensity")
                        ' This value is formatted with culture_enUS, whereas the other divided
                        ' values use the current culture.
                        IForm.ITMainFormObject.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "TXIFICBandwidth") / 1000).ToString(culture_enUS)
                        IForm.ITMainFormObject.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                        IForm.ITMainFormObject.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")


                        ' The box is the inverse of the stored flag: TransmContinuos "True"
                        ' unchecks TransmVisible, and any other text checks it.
                        If STRParameterToString(row, "TransmContinuos") = "True" Then
                            IForm.ITMainFormObject.TXPars.TransmVisible.Checked = False
                        Else
                            IForm.ITMainFormObject.TXPars.TransmVisible.Checked = True
                        End If

                    Else

                        IForm.ITMainFormObject.IficFlag = False

                        IForm.ITMainFormObject.TXPars.TXPower.Text = DBLParameterToString(row, "TXPower")
                        IForm.ITMainFormObject.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                        ' Symbol rate is skipped for Carrier Only and Hybrid Ranging Signal, so
                        ' the box keeps its previous text for those schemes. For other schemes,
                        ' 250,000 shows as "250".
                        If STRParameterToString(row, "ModulationScheme") <> "Carrier Only" And STRParameterToString(row, "ModulationScheme") <> "Hybrid Ranging Signal" Then IForm.ITMainFormObject.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "SymbolRate") / 1000).ToString
                        IForm.ITMainFormObject.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                        IForm.ITMainFormObject.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")
                        ' UpdateIFICPowerDensity runs after the power and symbol-rate boxes are
                        ' filled; in the IFIC branch above, the density is read from the row
                        ' instead.
                        IForm.ITMainFormObject.UpdateIFICPowerDensity()

                        If STRParameterToString(row, "TransmContinuos") = "True" Then
                            IForm.ITMainFormObject.TXPars.TransmVisible.Checked = False
                        Else
                            IForm.ITMainFormObject.TXPars.TransmVisible.Checked = True
                        End If

                        'butterworth filter checkbox
                        If STRParameterToString(row, "ButterWorth") = "True" Then
                            ' Filter order and cut-off frequency are loaded only when the filter
                            ' is on; otherwise their boxes keep earlier text.
                            IForm.ITMainFormObject.TXPars.ButterworthFilter = True
                            IForm.ITMainFormObject.TXPars.ButterWorthObj.Order.Text = DBLParameterToString(row, "ButterWorthOrder")
                            IForm.ITMainFormObject.TXPars.ButterWorthObj.Frequency.Text = DBLParameterToString(row, "ButterWorthFrequency")
                        Else
                            IForm.ITMainFormObject.TXPars.ButterworthFilter = False
                        End If

                        'vcm-acm checkbox
                        If STRParameterToString(row, "VcmAcmMode").ToString = "True" Then
                            ' The angle and gain lists are passed as their stored text, and the
                            ' sub-form receives them before VcmAcm is switched on.
                            IForm.ITMainFormObject.TXPars.VcmAcmObj.SetAngleGain(STRParameterToString(row, "VcmAcmAngle"), STRParameterToString(row, "VcmAcmGain"))
                            IForm.ITMainFormObject.TXPars.VcmAcm = True
                        Else
                            IForm.ITMainFormObject.TXPars.VcmAcm = False
                        End If

                    End If

                    'anyway from INTERFERER MAIN FORM
                    If DBLParameterToDBL(row, "ExclusionAngle") > 0 Then
                        ' Outside both branches, any ExclusionAngle above zero turns the exclusion
                        ' cone on with that angle. Zero or a negative value turns it off and
                        ' leaves the angle box untouched.
                        IForm.ITMainFormObject.TXPars.ExclusionCone = True
                        IForm.ITMainFormObject.TXPars.ExclusionConeObj.ExclusionAngle.Text = DBLParameterToString(row, "ExclusionAngle")
                    Else
                        IForm.ITMainFormObject.TXPars.ExclusionCone = False
                    End If

                    'duty cicle
                    If DBLParameterToDBL(row, "DutyCycle") > 0 Then
                        ' A DutyCycle of zero or less is shown as 100: a stored 0 loads as "100",
                        ' while 40 loads as its own text.
                        IForm.ITMainFormObject.TXPars.DutyCycleValue.Text = DBLParameterToString(row, "DutyCycle")
                    Else
                        IForm.ITMainFormObject.TXPars.DutyCycleValue.Text = 100.ToString
                    End If

                    IForm.ITMainFormObject.TXPars.RefreshButton()

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Interferer SC/ES/EXT Parameters")

                End Try

            ' MOBILE and HAPS transmitters load plain power, frequency, symbol rate and losses,
            ' with no IFIC, exclusion cone or duty cycle handling.
            Case "MOBILE", "HAPS"

                Try
                    IForm.ITMainFormObject.TXPars.TXPower.Text = DBLParameterToString(row, "TXPower")
                    IForm.ITMainFormObject.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                    IForm.ITMainFormObject.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "SymbolRate") / 1000).ToString
                    IForm.ITMainFormObject.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                    IForm.ITMainFormObject.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")

                    'butterworth filter checkbox
                    If STRParameterToString(row, "ButterWorth") = "True" Then
                        IForm.ITMainFormObject.TXPars.ButterworthFilter = True
                        IForm.ITMainFormObject.TXPars.ButterWorthObj.Order.Text = DBLParameterToString(row, "ButterWorthOrder")
                        IForm.ITMainFormObject.TXPars.ButterWorthObj.Frequency.Text = DBLParameterToString(row, "ButterWorthFrequency")
                    Else
                        IForm.ITMainFormObject.TXPars.ButterworthFilter = False
                    End If


                    IForm.ITMainFormObject.TXPars.RefreshButton()

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Interferer MOBILE Parameters")

                End Try


            ' FS loads the same transmitter values. It also loads the station kinds and elevation
            ' distribution, which live on the receiver-side DynFS panel.
            Case "FS"

                Try
                    IForm.ITMainFormObject.TXPars.TXPower.Text = DBLParameterToString(row, "TXPower")
                    IForm.ITMainFormObject.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                    IForm.ITMainFormObject.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "SymbolRate") / 1000).ToString
                    IForm.ITMainFormObject.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                    IForm.ITMainFormObject.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")

                    'butterworth filter checkbox
                    If STRParameterToString(row, "ButterWorth") = "True" Then
                        IForm.ITMainFormObject.TXPars.ButterworthFilter = True
                        IForm.ITMainFormObject.TXPars.ButterWorthObj.Order.Text = DBLParameterToString(row, "ButterWorthOrder")
                        IForm.ITMainFormObject.TXPars.ButterWorthObj.Frequency.Text = DBLParameterToString(row, "ButterWorthFrequency")
                    Else
                        IForm.ITMainFormObject.TXPars.ButterworthFilter = False
                    End If

                    IForm.ITMainFormObject.TXPars.RefreshButton()

                    'Elevation distribution and relevant manual parameter k
                    IForm.IRMainFormObject.DynFS.Terrestrial.Checked = False
                    IForm.IRMainFormObject.DynFS.Maritime.Checked = False
                    ' Both station boxes were cleared just above and are now set only on "True",
                    ' as in the MOBILE dynamics.
                    If STRParameterToString(row, "TerrestrialStations") = "True" Then
                        IForm.IRMainFormObject.DynFS.Terrestrial.Checked = True
                    End If
                    If STRParameterToString(row, "MaritimeStations") = "True" Then
                        IForm.IRMainFormObject.DynFS.Maritime.Checked = True
                    End If

                    ' All five distribution radios are cleared, then the one whose name equals
                    ' ElevationDistribution is checked. If none matches, for example with an empty
                    ' text, Uniform is checked as the fallback, so exactly one ends up checked.
                    IForm.IRMainFormObject.DynFS.Uniform.Checked = False
                    IForm.IRMainFormObject.DynFS.Gaussian.Checked = False
                    IForm.IRMainFormObject.DynFS.Linear.Checked = False
                    IForm.IRMainFormObject.DynFS.Squared.Checked = False
                    IForm.IRMainFormObject.DynFS.ManualDist.Checked = False
                    If STRParameterToString(row, "ElevationDistribution").ToString = "Uniform" Then IForm.IRMainFormObject.DynFS.Uniform.Checked = True
                    If STRParameterToString(row, "ElevationDistribution").ToString = "Gaussian" Then IForm.IRMainFormObject.DynFS.Gaussian.Checked = True
                    If STRParameterToString(row, "ElevationDistribution").ToString = "Linear" Then IForm.IRMainFormObject.DynFS.Linear.Checked = True
                    If STRParameterToString(row, "ElevationDistribution").ToString = "Squared" Then IForm.IRMainFormObject.DynFS.Squared.Checked = True
                    If STRParameterToString(row, "ElevationDistribution").ToString = "Manual" Then IForm.IRMainFormObject.DynFS.ManualDist.Checked = True
                    If Not IForm.IRMainFormObject.DynFS.Uniform.Checked And Not IForm.IRMainFormObject.DynFS.Gaussian.Checked And Not IForm.IRMainFormObject.DynFS.Linear.Checked And Not IForm.IRMainFormObject.DynFS.Squared.Checked And Not IForm.IRMainFormObject.DynFS.ManualDist.Checked Then
                        IForm.IRMainFormObject.DynFS.Uniform.Checked = True
                    End If
                    ' The manual k value is loaded only when Manual ended up checked.
                    If IForm.IRMainFormObject.DynFS.ManualDist.Checked Then
                        IForm.IRMainFormObject.DynFS.Kdist.Text = STRParameterToString(row, "Kmanual").ToString
                    End If

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Interferer FS Parameters")

                End Try

            ' EESS loads transmitter values as for FS, then the scan settings on the receiver-side
            ' EESSPars panel.
            Case "EESS"

                Try
                    IForm.ITMainFormObject.TXPars.TXPower.Text = DBLParameterToString(row, "TXPower")
                    IForm.ITMainFormObject.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                    IForm.ITMainFormObject.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "SymbolRate") / 1000).ToString
                    IForm.ITMainFormObject.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                    IForm.ITMainFormObject.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")

                    'butterworth filter checkbox
                    If STRParameterToString(row, "ButterWorth") = "True" Then
                        IForm.ITMainFormObject.TXPars.ButterworthFilter = True
                        IForm.ITMainFormObject.TXPars.ButterWorthObj.Order.Text = DBLParameterToString(row, "ButterWorthOrder")
                        IForm.ITMainFormObject.TXPars.ButterWorthObj.Frequency.Text = DBLParameterToString(row, "ButterWorthFrequency")
                    Else
                        IForm.ITMainFormObject.TXPars.ButterworthFilter = False
                    End If

                    IForm.ITMainFormObject.TXPars.RefreshButton()


                    ' The mode radios are only ever set here, never cleared, and all five scan
                    ' values are loaded whatever the mode.
                    Select Case STRParameterToString(row, "SensorMode")
                        Case "LINEAR"
                            IForm.IRMainFormObject.EESSPars.LinearScan.Checked = True

                        Case "CIRCULAR"
                            IForm.IRMainFormObject.EESSPars.CircularScan.Checked = True

                        Case "FIXED"
                            IForm.IRMainFormObject.EESSPars.FixedAntenna.Checked = True

                    End Select

                    IForm.IRMainFormObject.EESSPars.RotationSpeed.Text = DBLParameterToString(row, "RotationSpeed")
                    IForm.IRMainFormObject.EESSPars.NadirTiltAngle.Text = DBLParameterToString(row, "TiltAngle")
                    IForm.IRMainFormObject.EESSPars.ScanStart.Text = DBLParameterToString(row, "ScanStartAngle")
                    IForm.IRMainFormObject.EESSPars.ScanEnd.Text = DBLParameterToString(row, "ScanStopAngle")
                    IForm.IRMainFormObject.EESSPars.ConeAngle.Text = DBLParameterToString(row, "OpeningAngle")

                Catch

                    ErrorDSMgm.Add("Error on UI updating:" & " " & " Interferer EESS Parameters")

                End Try

        End Select

    End Sub

    ''' <summary>
    ''' This overload of DStoUI_Modulation, for ModulationSubForm, serves the victim transmitter.
    ''' The scheme is put into the combo, and the branch then follows the combo's SelectedItem, so
    ''' it matches what the combo holds after the assignment.
    ''' </summary>
    Private Sub DStoUI_Modulation(ByRef ModulationForm As ModulationSubForm, row As Data.DataRow)

        Try
            ModulationForm.ModulationType.SelectedItem = STRParameterToString(row, "ModulationScheme")

            Select Case CStr(ModulationForm.ModulationType.SelectedItem)

                ' PSK schemes and Carrier Only need no extra fields.
                Case "BPSK", "QPSK", "8PSK", "16PSK", "Carrier Only"


                Case "Sinewave Subcarrier", "Squarewave Subcarrier"

                    ModulationForm.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                    ' The subcarrier frequency is shown divided by 1000: 32,768 becomes 32.768,
                    ' written with the current culture's decimal sign.
                    ModulationForm.Subcarrier.Text = (DBLParameterToDBL(row, "SubcarrierFrequency") / 1000).ToString

                Case "BI-PHASE", "Ranging Signal"

                    ModulationForm.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")

                Case "Spread Spectrum"

                    ' The chip rate is divided by a million: 3,069,000 becomes 3.069.
                    ModulationForm.ChipRate.Text = (DBLParameterToDBL(row, "SpreadSpectrumChipRate") / 1000000).ToString
                    ModulationForm.DespLoss.Text = DBLParameterToString(row, "DespreadingLoss")

            End Select

            ' SymbolRate is a property, not a text box, and gets the undivided value. Refreshview
            ' runs last, after every field has been set.
            ModulationForm.SymbolRate = DBLParameterToDBL(row, "SymbolRate")
            ModulationForm.Refreshview()

        Catch

            ErrorDSMgm.Add("Error on UI updating:" & " " & " Victim Modulation")

        End Try

    End Sub

    ''' <summary>
    ''' This ModulationSubForm2 overload serves the interferer transmitter. Leakage is reset to
    ''' "-30" first, so every scheme except the four PSK ones ends with that value, and in IFIC mode
    ''' it is the only thing set.
    ''' </summary>
    Private Sub DStoUI_Modulation(ByRef ModulationForm As ModulationSubForm2, row As Data.DataRow)

        Try

            ModulationForm.Leakage.Text = "-30".ToString
            ' With TXIFIC "True", the scheme combo is not touched and RefreshView is not called.
            If STRParameterToString(row, "TXIFIC").ToString <> "True" Then

                ModulationForm.ModulationType.SelectedItem = STRParameterToString(row, "ModulationScheme")

                Select Case CStr(ModulationForm.ModulationType.SelectedItem)

                    Case "Carrier Only"


                    Case "BPSK", "QPSK", "8PSK", "16PSK"

                        ModulationForm.Leakage.Text = DBLParameterToString(row, "Leakage")

                    Case "Sinewave Subcarrier", "Squarewave Subcarrier"

                        ModulationForm.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                        ModulationForm.Subcarrier.Text = (DBLParameterToDBL(row, "SubcarrierFrequency") / 1000).ToString

                    Case "BI-PHASE", "Ranging Signal"

                        ModulationForm.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")

                    Case "Hybrid Ranging Signal"

                        ModulationForm.ModulationIndex.Text = DBLParameterToString(row, "ModulationIndex")
                        ' Hybrid Ranging Signal puts the tone frequency, divided by 1000, into the
                        ' Subcarrier box.
                        ModulationForm.Subcarrier.Text = (DBLParameterToDBL(row, "ToneFrequency") / 1000).ToString
                        ' The tone modulation index selects a radio only on the exact text "0.0",
                        ' "22.5" or "45.0" from DBLParameterToString. Any other text, such as "0",
                        ' changes none of them.
                        If DBLParameterToString(row, "ToneModulationIndex") = "0.0" Then ModulationForm.Mod0.Checked = True
                        If DBLParameterToString(row, "ToneModulationIndex") = "22.5" Then ModulationForm.Mod225.Checked = True
                        If DBLParameterToString(row, "ToneModulationIndex") = "45.0" Then ModulationForm.Mod45.Checked = True

                End Select

                ' RefreshView runs only in the non-IFIC branch, after all scheme fields are set.
                ModulationForm.RefreshView()

            End If

        Catch

            ErrorDSMgm.Add("Error on UI updating:" & " " & " Interferer Modulation")

        End Try

    End Sub

    ''' <summary>
    ''' DSConvertAntenna rewrites antenna pattern names in place. It converts both antennas of the
    ''' single victim row and only the transmitter antenna of every interferer row.
    ''' </summary>
    Private Sub DSConvertAntenna(ByRef ds As Data.DataSet)

        ' Victim and Interferer Conversion default antennas
        RowConvertAntenna("TX", ds.Tables("VTVRLink").Rows(0))
        RowConvertAntenna("RX", ds.Tables("VTVRLink").Rows(0))

        ' With an empty ITIRLink table the loop runs zero times.
        For x As Integer = 0 To ds.Tables("ITIRLink").Rows.Count - 1
            ' The table is named "ITIRLINK" here. DataSet table lookup by name falls back to a
            ' case-insensitive match, so this reaches the ITIRLink table.
            RowConvertAntenna("TX", ds.Tables("ITIRLINK").Rows(x))
        Next

    End Sub

    ''' <summary>
    ''' DSConvertOld672 rereads the file into a fresh DataSet without initDS, so its columns are
    ''' exactly those the file contains and the old 672 column names can be tested for. Rows are
    ''' paired by position: row x of tempDS feeds row x of DSclean and DSworking, so all three must
    ''' list interferers in the same order.
    ''' </summary>
    Private Sub DSConvertOld672(filepath As String, ByRef DSclean As Data.DataSet, ByRef DSworking As Data.DataSet)

        Dim tempDS As New Data.DataSet
        tempDS.ReadXml(filepath)

        ' fix672 gets the raw row, so it matches on the pattern name as written in the file,
        ' before DSConvertAntenna renamed it in the other two sets.
        fix672(tempDS.Tables("VTVRLink").Rows(0), DSclean.Tables("VTVRLink").Rows(0), DSworking.Tables("VTVRLink").Rows(0), "RX")
        fix672(tempDS.Tables("VTVRLink").Rows(0), DSclean.Tables("VTVRLink").Rows(0), DSworking.Tables("VTVRLink").Rows(0), "TX")

        ' The loop runs over tempDS's interferer rows and indexes DSclean and DSworking with the
        ' same x, so each of those needs at least as many rows.
        For x As Integer = 0 To tempDS.Tables("ITIRLink").Rows.Count - 1
            fix672(tempDS.Tables("ITIRLink").Rows(x), DSclean.Tables("ITIRLink").Rows(x), DSworking.Tables("ITIRLink").Rows(x), "TX")
        Next

    End Sub

    ''' <summary>
    ''' fix672 handles the three S.672 patterns. It copies values from the old 672-specific columns
    ''' of the raw row into the common LN, Pointing, Z or LF columns of both the clean and the
    ''' working row, keeping the two sets equal.
    ''' </summary>
    Private Sub fix672(row As Data.DataRow, ByRef newRowClean As Data.DataRow, ByRef newRowWorking As Data.DataRow, TXorRX As String)

        'adjust different antenna to similar Z stucture
        Select Case STRParameterToString(row, TXorRX & "AntennaPattern")

            Case "Parabolic-S.672"

                ' Only the presence and non-null value of LN672 are checked. If 672Pointing or
                ' Z672 is missing, the lookup throws and the user gets a warning, while the LN
                ' value may already be written to the clean row.
                If row.Table.Columns.Contains(TXorRX & "LN672") Then
                    Try
                        If Not row.IsNull(TXorRX & "LN672") Then

                            newRowClean.Item(TXorRX & "LN") = row.Item(TXorRX & "LN672")
                            newRowClean.Item(TXorRX & "Pointing") = row.Item(TXorRX & "672Pointing")
                            newRowClean.Item(TXorRX & "Z") = row.Item(TXorRX & "Z672")

                            newRowWorking.Item(TXorRX & "LN") = row.Item(TXorRX & "LN672")
                            newRowWorking.Item(TXorRX & "Pointing") = row.Item(TXorRX & "672Pointing")
                            newRowWorking.Item(TXorRX & "Z") = row.Item(TXorRX & "Z672")

                        End If

                    Catch ex As Exception
                        ' The warning is modal: ShowDialog blocks until the user closes it, and
                        ' then the conversion of the remaining rows continues.
                        Dim p As New MsgPopUp("WARNING!" & vbCrLf & "Error occured during Old 672 Antenna conversion")
                        p.ShowDialog()
                        p.Dispose()

                    End Try


                End If

            ' The Modified pattern carries LF instead of Z.
            Case "Parabolic-S.672 Modified"

                If row.Table.Columns.Contains(TXorRX & "LN672") Then
                    Try
                        If Not row.IsNull(TXorRX & "LN672") Then

                            newRowClean.Item(TXorRX & "LN") = row.Item(TXorRX & "LN672")
                            newRowClean.Item(TXorRX & "Pointing") = row.Item(TXorRX & "672Pointing")
                            newRowClean.Item(TXorRX & "LF") = row.Item(TXorRX & "LF672")

                            newRowWorking.Item(TXorRX & "LN") = row.Item(TXorRX & "LN672")
                            newRowWorking.Item(TXorRX & "Pointing") = row.Item(TXorRX & "672Pointing")
                            newRowWorking.Item(TXorRX & "LF") = row.Item(TXorRX & "LF672")
                        End If
                    Catch ex As Exception
                        Dim p As New MsgPopUp("WARNING!" & vbCrLf & "Error occured during Old 672 Antenna conversion")
                        p.ShowDialog()
                        p.Dispose()
                    End Try

                End If

            ' Annex 1.1 copies only LN and Pointing.
            Case "Parabolic-S.672 Annex 1.1"

                If row.Table.Columns.Contains(TXorRX & "LN672") Then
                    Try
                        If Not row.IsNull(TXorRX & "LN672") Then
                            newRowClean.Item(TXorRX & "LN") = row.Item(TXorRX & "LN672")
                            newRowClean.Item(TXorRX & "Pointing") = row.Item(TXorRX & "672Pointing")

                            newRowWorking.Item(TXorRX & "LN") = row.Item(TXorRX & "LN672")
                            newRowWorking.Item(TXorRX & "Pointing") = row.Item(TXorRX & "672Pointing")
                        End If
                    Catch ex As Exception
                        Dim p As New MsgPopUp("WARNING!" & vbCrLf & "Error occured during Old 672 Antenna conversion")
                        p.ShowDialog()
                        p.Dispose()
                    End Try
                End If

        End Select

    End Sub

    ''' <summary>
    ''' RowConvertAntenna asks ConvertAntennaType for a new pattern name and writes the row only
    ''' when the returned name differs. A TXorRX value other than "TX" or "RX" does nothing.
    ''' </summary>
    Private Sub RowConvertAntenna(TXorRX As String, ByRef row As Data.DataRow)

        Dim NewVaule As String = ""
        Dim OldValue As String = ""

        If TXorRX = "TX" Then

            OldValue = STRParameterToString(row, "TXAntennaPattern")
            NewVaule = ConvertAntennaType(STRParameterToString(row, "TXAntennaPattern"))

            If NewVaule <> OldValue Then row("TXAntennaPattern") = NewVaule

        ElseIf TXorRX = "RX" Then

            OldValue = STRParameterToString(row, "RXAntennaPattern")
            NewVaule = ConvertAntennaType(STRParameterToString(row, "RXAntennaPattern"))

            If NewVaule <> OldValue Then row("RXAntennaPattern") = NewVaule

        End If

    End Sub

    ''' <summary>
    ''' DStoUI_Antenna selects the pattern in the combo, then fills only the boxes that pattern
    ''' uses, reading TX- or RX-prefixed columns. A pattern listed in no case only sets the combo. A
    ''' failure logs the pattern name and side.
    ''' </summary>
    Private Sub DStoUI_Antenna(ByRef AntennaForm As AntennaSubForm, TXorRX As String, row As Data.DataRow)

        Try

            ' The combo is set first; the Select below tests the row text again rather than the
            ' combo.
            AntennaForm.AntennaType.SelectedItem = STRParameterToString(row, TXorRX & "AntennaPattern")

            Select Case STRParameterToString(row, TXorRX & "AntennaPattern")

                Case "Parabolic-APP 7 / Annex 6", "Parabolic-APP 8 / Annex 3", "Parabolic-F.699", "Parabolic-APP 7 / Annex 3", "Parabolic-F.699-3dB", "Parabolic-F.1245", "MOD APP 7 / Annex 3", "Parabolic-S.465", "Parabolic-32-25log(phi)", "Parabolic-S.580", "Parabolic-S.1428",
                         "Parabolic-EN302217-38dBi", "Parabolic-EN302217-50dBi",
                         "Parabolic-RS.1813a",
                         "Parabolic-RS.1813p", "Parabolic-Hibleo-2", "Phased Array HAPS", "Phased-Array-Hibleo-2-TG1-9"

                    ' This group of patterns needs only diameter, efficiency and maximum gain.
                    AntennaForm.Diameter.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")

                ' This pattern adds the A coefficient to the usual three values.
                Case "Parabolic-A-25log(phi)"

                    AntennaForm.Diameter.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")
                    AntennaForm.ACoefficient.Text = DBLParameterToString(row, TXorRX & "CoefA")

                ' These patterns are described by maximum gain alone.
                Case "RotatingAntenna", "F.1336 Toroidal", "F.1336 low gain directional", "Toroid", "Shaped", "Cardioid", "Automotive-Radar", "Omnidirectional", "Isoflux"

                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")

                Case "Parabolic-SA.1811p", "Parabolic-SA.1811a"

                    AntennaForm.Diameter.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")
                    AntennaForm.SurfaceAccuracy.Text = DBLParameterToString(row, TXorRX & "SurfaceAccuracy")

                Case "Parabolic-S.672"

                    AntennaForm.Diameter.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")

                    ' The LN text picks the combo entry: "-20" is index 0 and "-25" index 1, and
                    ' any other text leaves the selection unchanged. LN, Pointing and Z may have
                    ' been filled from the old columns by fix672.
                    If DBLParameterToString(row, TXorRX & "LN") = "-20" Then
                        AntennaForm.LNCombo.SelectedIndex = 0
                    End If

                    If DBLParameterToString(row, TXorRX & "LN") = "-25" Then
                        AntennaForm.LNCombo.SelectedIndex = 1
                    End If

                    AntennaForm.SetPointing(STRParameterToString(row, TXorRX & "Pointing"))
                    AntennaForm.Z.Text = DBLParameterToString(row, TXorRX & "Z")

                ' Modified shows LN and LF as free text instead of a combo.
                Case "Parabolic-S.672 Modified"

                    AntennaForm.Diameter.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")
                    AntennaForm.LN.Text = DBLParameterToString(row, TXorRX & "LN")
                    AntennaForm.LF.Text = DBLParameterToString(row, TXorRX & "LF")
                    AntennaForm.SetPointing(STRParameterToString(row, TXorRX & "Pointing"))

                ' Annex 1.1 allows a third level: "-30" maps to index 2.
                Case "Parabolic-S.672 Annex 1.1"

                    AntennaForm.Diameter.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")

                    If DBLParameterToString(row, TXorRX & "LN") = "-20" Then
                        AntennaForm.LNCombo.SelectedIndex = 0
                    End If

                    If DBLParameterToString(row, TXorRX & "LN") = "-25" Then
                        AntennaForm.LNCombo.SelectedIndex = 1
                    End If

                    If DBLParameterToString(row, TXorRX & "LN") = "-30" Then
                        AntennaForm.LNCombo.SelectedIndex = 2
                    End If

                    AntennaForm.SetPointing(STRParameterToString(row, TXorRX & "Pointing"))

                ' S.1528 uses four levels: "-15", "-20", "-25" and "-30" map to indices 0 to 3.
                Case "Parabolic-S.1528"

                    AntennaForm.Diameter.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")

                    If DBLParameterToString(row, TXorRX & "LN") = "-15" Then
                        AntennaForm.LNCombo.SelectedIndex = 0
                    End If

                    If DBLParameterToString(row, TXorRX & "LN") = "-20" Then
                        AntennaForm.LNCombo.SelectedIndex = 1
                    End If

                    If DBLParameterToString(row, TXorRX & "LN") = "-25" Then
                        AntennaForm.LNCombo.SelectedIndex = 2
                    End If

                    If DBLParameterToString(row, TXorRX & "LN") = "-30" Then
                        AntennaForm.LNCombo.SelectedIndex = 3
                    End If

                    AntennaForm.Z.Text = DBLParameterToString(row, TXorRX & "Z")
                    AntennaForm.SetPointing(STRParameterToString(row, TXorRX & "Pointing"))

                ' The angle and gain lists go to the user-design sub-form. The maximum gain box is
                ' then taken from that sub-form's getMaxgain rather than from GainMaxdB, and the
                ' sub-form is hidden afterwards.
                Case "User-Design"

                    AntennaForm.UDAformObj.SetAngleGain(STRParameterToString(row, TXorRX & "UserAngle"), STRParameterToString(row, TXorRX & "UserGain"))
                    AntennaForm.UDAformObj.SetPointing(STRParameterToString(row, TXorRX & "UDAPointing"))
                    AntennaForm.MaxGain.Text = AntennaForm.UDAformObj.getMaxgain.ToString
                    AntennaForm.UDAformObj.Hide()

                ' Diameter and efficiency are written both to the main boxes and to the special
                ' sub-form, along with its roll-off and gain constants.
                Case "Parabolic-special"

                    AntennaForm.Diameter.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.Efficiency.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.MaxGain.Text = DBLParameterToString(row, TXorRX & "GainMaxdB")
                    AntennaForm.SpecialFormObj.Diam.Text = DBLParameterToString(row, TXorRX & "Diameter")
                    AntennaForm.SpecialFormObj.Eff.Text = DBLParameterToString(row, TXorRX & "Efficiency")
                    AntennaForm.SpecialFormObj.RollOffStart.Text = DBLParameterToString(row, TXorRX & "RollOffStart")
                    AntennaForm.SpecialFormObj.RollOffEnd.Text = DBLParameterToString(row, TXorRX & "RollOffEnd")
                    AntennaForm.SpecialFormObj.GainConstant.Text = DBLParameterToString(row, TXorRX & "GainConstant")
                    AntennaForm.SpecialFormObj.LogConstant.Text = DBLParameterToString(row, TXorRX & "LogConstant")
                    AntennaForm.SpecialFormObj.Hide()

            End Select

        Catch

            ErrorDSMgm.Add("Error on UI updating: Antenna " & STRParameterToString(row, TXorRX & "AntennaPattern") & " " & TXorRX)

        End Try


    End Sub


End Module
