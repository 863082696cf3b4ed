' Builds a DataSet with two tables, "GeneralInfo" and "Link", each holding one row of string
' columns, fills that row from a link setup form and writes it out as an XML file. StoreLinkSetup
' drives the process: it creates the schema through initLinkSetupDS, writes both player types,
' then passes the same Link row to the dynamics, parameter, antenna and modulation fillers. Which
' columns get values depends on the form's CompleteLink and TXRXIFIC flags and on each side's
' player type. Columns never assigned stay DBNull, and WriteXml leaves them out of the file.
' UItoDSLink_GeneralInfo and UItoDSLink_Dynamic catch their own exceptions and return accumulated
' error text instead of throwing.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts
Imports System.Math
Imports System.Globalization

Partial Module LinkSetupMgmModule

#Region "XML Management"

    ''' <summary>
    ''' Adds both tables by name and fetches each back by name for its column setup. The DataSet
    ''' must not already hold tables with these names, because Tables.Add(name) throws
    ''' DuplicateNameException for a repeated name.
    ''' </summary>
    Public Sub initLinkSetupDS(ByRef ds As System.Data.DataSet)

        Dim Table As System.Data.DataTable

        ' WriteXml uses the DataSet name as the root element of the saved file.
        ds.DataSetName = "LinkSetup"

        ds.Tables.Add("GeneralInfo")
        Table = ds.Tables("GeneralInfo")
        InitLinkInfoTable(Table)

        ds.Tables.Add("Link")
        Table = ds.Tables("Link")
        InitLinkTable(Table)

    End Sub

    ''' <summary>
    ''' Columns added by name alone are typed String, so every value is stored as text. The column
    ''' names become XML element names, so renaming one changes the file layout.
    ''' </summary>
    Public Sub InitLinkInfoTable(ByRef Table As System.Data.DataTable)

        Table.Columns.Add("CompleteLink")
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

        ' Creates the single row that StoreLinkSetup later reads as Rows(0). The "" goes into the
        ' first column, CompleteLink, and all other columns start as DBNull until filled.
        Table.Rows.Add("")

    End Sub

    ''' <summary>
    ''' One row describes both ends of the link, with TX and RX prefixes keeping them apart. The
    ''' dynamics columns cover every player type, but only those matching each side's type are
    ''' filled.
    ''' </summary>
    Public Sub InitLinkTable(ByRef Table As System.Data.DataTable)

        Table.Columns.Add("TXPlayerType")
        Table.Columns.Add("RXPlayerType")

        'dynamics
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

        'General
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
        Table.Columns.Add("VcmAcmMode")
        Table.Columns.Add("VcmAcmAngle")
        Table.Columns.Add("VcmAcmGain")

        Table.Columns.Add("ExclusionAngle")
        Table.Columns.Add("DutyCycle")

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

        'Modulation
        Table.Columns.Add("ModulationScheme")
        Table.Columns.Add("ModulationIndex")
        Table.Columns.Add("SubcarrierFrequency")
        Table.Columns.Add("Leakage")

        Table.Columns.Add("TXAntennaPattern")
        Table.Columns.Add("TXGainMaxdB")
        Table.Columns.Add("TXDiameter")
        Table.Columns.Add("TXEfficiency")
        Table.Columns.Add("TXCoefA")
        Table.Columns.Add("TXLN")
        Table.Columns.Add("TXLF")
        Table.Columns.Add("TXZ")
        Table.Columns.Add("TXPointing")
        Table.Columns.Add("TXSurfaceAccuracy")
        Table.Columns.Add("TXRollOffStart")
        Table.Columns.Add("TXRollOffEnd")
        Table.Columns.Add("TXGainConstant")
        Table.Columns.Add("TXLogConstant")
        Table.Columns.Add("TXUDAPointing")
        Table.Columns.Add("TXUserAngle")
        Table.Columns.Add("TXUserGain")

        Table.Columns.Add("RXAntennaPattern")
        Table.Columns.Add("RXGainMaxdB")
        Table.Columns.Add("RXDiameter")
        Table.Columns.Add("RXEfficiency")
        Table.Columns.Add("RXCoefA")
        Table.Columns.Add("RXLN")
        Table.Columns.Add("RXLF")
        Table.Columns.Add("RXZ")
        Table.Columns.Add("RXPointing")
        Table.Columns.Add("RXSurfaceAccuracy")
        Table.Columns.Add("RXRollOffStart")
        Table.Columns.Add("RXRollOffEnd")
        Table.Columns.Add("RXGainConstant")
        Table.Columns.Add("RXLogConstant")
        Table.Columns.Add("RXUDAPointing")
        Table.Columns.Add("RXUserAngle")
        Table.Columns.Add("RXUserGain")

        ' As in the general-info table, this creates the one row used at index 0. The "" lands in
        ' TXPlayerType until StoreLinkSetup overwrites it.
        Table.Rows.Add("")

    End Sub

    ''' <summary>
    ''' Each call builds a fresh DataSet, so the written file holds only what this form state
    ''' produces. Nothing from a file previously at XMLFilePath is merged in.
    ''' </summary>
    Public Sub StoreLinkSetup(ByVal LinkSetupObj As LinkSetupMgmForm,
                              ByVal XMLFilePath As String)

        Dim mydataset As System.Data.DataSet = New DataSet
        Dim rowGeneralInfo As System.Data.DataRow
        Dim rowlink As System.Data.DataRow

        ' Schema and the empty rows must exist before Rows(0) is read below, otherwise the row
        ' lookups fail.
        initLinkSetupDS(mydataset)
        rowGeneralInfo = mydataset.Tables("GeneralInfo").Rows(0)
        rowlink = mydataset.Tables("Link").Rows(0)

        'General info
        UItoDSLink_GeneralInfo(rowGeneralInfo, LinkSetupObj)

        'Players
        rowlink("TXPlayerType") = LinkSetupObj.TXPlayerType
        rowlink("RXPlayerType") = LinkSetupObj.RXPlayerType
        ' Both player types have to be in the row before this call, because UItoDSLink_Dynamic
        ' reads them back with CStr. A DBNull there would raise a cast error that ends that side's
        ' block early.
        UItoDSLink_Dynamic(LinkSetupObj, rowlink)
        UItoDSLink_Pars(LinkSetupObj, rowlink)

        'Antenna
        If LinkSetupObj.CompleteLink Then
            ' RX antenna values are saved only for a complete link, while TX antenna values are
            ' always saved.
            UItoDSLink_Antenna(LinkSetupObj.AntennaPars_RX, "RX", rowlink)
        End If
        UItoDSLink_Antenna(LinkSetupObj.AntennaPars_TX, "TX", rowlink)

        'Modulation
        If Not LinkSetupObj.TXRXIFIC Then
            ' Modulation columns are filled only when the link is not in TXRXIFIC mode.
            UItoDSLink_Modulation(LinkSetupObj.ModulationPars, rowlink)
        End If

        'Write out
        mydataset.WriteXml(XMLFilePath)

    End Sub

    ''' <summary>
    ''' Returns "" on success or an error message if any step throws. Assignments made before the
    ''' failure remain in the row.
    ''' </summary>
    Private Function UItoDSLink_GeneralInfo(ByVal row As System.Data.DataRow,
                                            ByVal LinkSetupObj As LinkSetupMgmForm) As String

        UItoDSLink_GeneralInfo = ""

        Try

            ' Boolean.ToString stores "True" or "False". For an incomplete link this is the only
            ' general-info column written.
            row("CompleteLink") = LinkSetupObj.CompleteLink.ToString
            If LinkSetupObj.CompleteLink Then
                ' The fixed format gives a two-digit day, a two-digit month and a four-digit year.
                ' The invariant culture keeps "/" as the separator whatever the user's regional
                ' settings are.
                row("EpochDate") = LinkSetupObj.TimeFrameCriteriaObj.EpochDate.DateTime.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
                row("EpochTime") = LinkSetupObj.TimeFrameCriteriaObj.EpochTime.Text
                row("SimulationDuration") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.SimDuration.Text)
                row("SimulationStep") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.TimeStep.Text)
                row("NoverI") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.NoIo.Text)
                row("Io") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.Io1.Text)
                ' The reference bandwidth is stored as whatever getIoRefBW_xml returns for the
                ' combo's selected index, not as the index itself.
                row("IoReferenceBW") = getIoRefBW_xml(LinkSetupObj.TimeFrameCriteriaObj.RefBW.SelectedIndex)
                ' IFIC links save a protection criterion with at most one threshold. Other links
                ' save the Es/(No+Io), C/(N+I) and C/I values instead.
                If LinkSetupObj.TXRXIFIC Then
                    If LinkSetupObj.TimeFrameCriteriaObj.IFICProtectionObj.DTTBtn.Checked Then
                        row("ProtectionCriterion") = "Delta T over T = 6%"
                    End If
                    If LinkSetupObj.TimeFrameCriteriaObj.IFICProtectionObj.IoNoBtn.Checked Then
                        row("ProtectionCriterion") = "Io over No"
                        row("IFICIoNo") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.IFICProtectionObj.IoNo.Text)
                    End If

                    ' The three checks are independent, so if more than one button were checked
                    ' the last one written would win. If none is checked, ProtectionCriterion
                    ' stays DBNull and is omitted from the XML.
                    If LinkSetupObj.TimeFrameCriteriaObj.IFICProtectionObj.LinkDegradationBtn.Checked Then
                        row("ProtectionCriterion") = "Link degradation"
                        row("IFICLinkDeg") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.IFICProtectionObj.LinkDeg.Text)
                    End If
                Else
                    row("EsoverNoIo") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.EsNoIo.Text)
                    row("CoverNI") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.CaNI.Text)
                    row("CoverI") = TextBoxToString(LinkSetupObj.TimeFrameCriteriaObj.CI.Text)
                End If
                ' An empty string from getCrit1 or getCrit2 means no criterion, and the column is
                ' left DBNull rather than set to "".
                If LinkSetupObj.TimeFrameCriteriaObj.getCrit1() <> "" Then
                    row("IoCriterion1") = LinkSetupObj.TimeFrameCriteriaObj.getCrit1()
                End If
                If LinkSetupObj.TimeFrameCriteriaObj.getCrit2() <> "" Then
                    row("IoCriterion2") = LinkSetupObj.TimeFrameCriteriaObj.getCrit2()
                End If
            End If

        Catch ex As Exception
            ' The message is appended to the return value, which was initialised to "".
            UItoDSLink_GeneralInfo += "Error on Link DS updating: GENERAL INFO"
        End Try

    End Function

    ''' <summary>
    ''' TX and RX are handled by separate Select blocks, each with its own Try per player type. A
    ''' failure on one side does not prevent the other side from being written. The return value
    ''' concatenates the messages of every block that failed.
    ''' </summary>
    Private Function UItoDSLink_Dynamic(ByVal LinkSetupObj As LinkSetupMgmForm,
                                        ByRef row As System.Data.DataRow) As String

        UItoDSLink_Dynamic = ""

        ' A player type matching none of the four cases writes no dynamics columns for that side.
        Select Case LinkSetupObj.TXPlayerType

            Case "SAT"

                Try

                    row("TXSemiMajorAxis") = TextBoxToString(LinkSetupObj.DynSat_TX.SemiMajorAxis.Text)
                    row("TXEccentricity") = TextBoxToString(LinkSetupObj.DynSat_TX.Eccentricity.Text)
                    row("TXInclination") = TextBoxToString(LinkSetupObj.DynSat_TX.Inclination.Text)

                    ' Without SSO, the orbit is stored with right ascension and an explicit epoch.
                    ' With SSO, MLTAN is stored instead and TXSSO is set to "True". In the non-SSO
                    ' case TXSSO stays DBNull.
                    If Not LinkSetupObj.DynSat_TX.SSObutton.Checked Then
                        row("TXRightAscension") = TextBoxToString(LinkSetupObj.DynSat_TX.RightAscension.Text)
                        row("TXEpochDate") = LinkSetupObj.DynSat_TX.EpochDate.DateTime.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
                        row("TXEpochTime") = LinkSetupObj.DynSat_TX.EpochTime.Text
                    Else
                        row("TXMLTAN") = LinkSetupObj.DynSat_TX.MLTAN.Text
                        row("TXSSO") = "True"
                    End If

                    row("TXPerigeeArgument") = TextBoxToString(LinkSetupObj.DynSat_TX.PerigeeArgument.Text)
                    row("TXMeanAnomaly") = TextBoxToString(LinkSetupObj.DynSat_TX.MeanAnomaly.Text)

                    row("TXPlayerID") = LinkSetupObj.DynSat_TX.ID.Text
                    ' Inside this case TXPlayerType is already "SAT", so the minimum range is
                    ' effectively saved only when the receiver is an earth station.
                    If CStr(row("TXPlayerType")) = "SAT" And CStr(row("RXPlayerType")) = "ES" Then
                        row("TXMinimumRange") = TextBoxToString(LinkSetupObj.DynSat_TX.MinimumRange.Text)
                    End If


                Catch ex As Exception
                    UItoDSLink_Dynamic += "Error on Link DS updating: TX SATELLITE DYNAMICS"
                End Try

            ' A GSO player is described only by its longitude and ID.
            Case "GSO"

                Try
                    row("TXLongitude") = TextBoxToString(LinkSetupObj.DynGSO_TX.GSOLongitude.Text)
                    row("TXPlayerID") = LinkSetupObj.DynGSO_TX.ID.Text
                Catch ex As Exception
                    UItoDSLink_Dynamic += "Error on Link DS updating: TX GSO DYNAMICS"
                End Try

            ' An earth station stores a fixed position plus its minimum elevation.
            Case "ES"

                Try
                    row("TXPlayerID") = LinkSetupObj.DynES_TX.ID.Text
                    row("TXLongitude") = TextBoxToString(LinkSetupObj.DynES_TX.Longitude.Text)
                    row("TXLatitude") = TextBoxToString(LinkSetupObj.DynES_TX.Latitude.Text)
                    row("TXAltitude") = TextBoxToString(LinkSetupObj.DynES_TX.Altitude.Text)
                    row("TXMinElevation") = TextBoxToString(LinkSetupObj.DynES_TX.MinimumElevation.Text)
                Catch ex As Exception
                    UItoDSLink_Dynamic += "Error on Link DS updating: TX ES DYNAMICS"
                End Try

            ' The external file name is stored as it is held by the control, without passing
            ' through TextBoxToString.
            Case "EXT"

                Try

                    row("TXExternalFileName") = LinkSetupObj.DynExt_TX.StrFileName
                    row("TXPlayerID") = LinkSetupObj.DynExt_TX.ID.Text
                    row("TXEpochDate") = LinkSetupObj.DynExt_TX.EpochDate.DateTime.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
                    row("TXEpochTime") = LinkSetupObj.DynExt_TX.EpochTime.Text

                    ' As in the SAT case, TXPlayerType already equals "EXT" here, so the minimum
                    ' range depends only on the receiver being an earth station.
                    If CStr(row("TXPlayerType")) = "EXT" And CStr(row("RXPlayerType")) = "ES" Then
                        row("TXMinimumRange") = TextBoxToString(LinkSetupObj.DynExt_TX.MinimumRange.Text)
                    End If


                Catch ex As Exception
                    UItoDSLink_Dynamic += "Error on Link DS updating: TX EXT DYNAMICS"
                End Try

        End Select

        ' The RX side mirrors the TX side, writing RX-prefixed columns from the RX controls.
        Select Case LinkSetupObj.RXPlayerType

            Case "SAT"

                Try
                    row("RXSemiMajorAxis") = TextBoxToString(LinkSetupObj.DynSat_RX.SemiMajorAxis.Text)
                    row("RXEccentricity") = TextBoxToString(LinkSetupObj.DynSat_RX.Eccentricity.Text)
                    row("RXInclination") = TextBoxToString(LinkSetupObj.DynSat_RX.Inclination.Text)
                    ' Uses the same SSO rule as the TX side: either right ascension with an epoch,
                    ' or MLTAN with RXSSO set to "True".
                    If Not LinkSetupObj.DynSat_RX.SSObutton.Checked Then
                        row("RXRightAscension") = TextBoxToString(LinkSetupObj.DynSat_RX.RightAscension.Text)
                        row("RXEpochDate") = LinkSetupObj.DynSat_RX.EpochDate.DateTime.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
                        row("RXEpochTime") = LinkSetupObj.DynSat_RX.EpochTime.Text
                    Else
                        row("RXMLTAN") = LinkSetupObj.DynSat_RX.MLTAN.Text
                        row("RXSSO") = "True"
                    End If

                    row("RXPerigeeArgument") = TextBoxToString(LinkSetupObj.DynSat_RX.PerigeeArgument.Text)
                    row("RXMeanAnomaly") = TextBoxToString(LinkSetupObj.DynSat_RX.MeanAnomaly.Text)
                    row("RXPlayerID") = LinkSetupObj.DynSat_RX.ID.Text

                    'sto ES se periptwsh p exei epilegei minimum range wste h proigoumenh fora pou anoi3e to link na mhn akyrwse autim
                    If CStr(row("RXPlayerType")) = "SAT" And CStr(row("RXPlayerType")) = "ES" Then
                        row("RXMinimumRange") = TextBoxToString(LinkSetupObj.DynSat_RX.MinimumRange.Text)
                    End If
                Catch ex As Exception
                    UItoDSLink_Dynamic += "Error on Link DS updating: RX SATELLITE DYNAMICS"
                End Try

            Case "GSO"

                Try
                    ' As on the TX side, a GSO receiver stores only its longitude and ID.
                    row("RXLongitude") = TextBoxToString(LinkSetupObj.DynGSO_RX.GSOLongitude.Text)
                    row("RXPlayerID") = LinkSetupObj.DynGSO_RX.ID.Text
                Catch ex As Exception
                    UItoDSLink_Dynamic += "Error on Link DS updating: RX GSO DYNAMICS"
                End Try

            Case "ES"

                Try
                    ' The RX earth station stores the same position and minimum elevation fields
                    ' as a TX one.
                    row("RXPlayerID") = LinkSetupObj.DynES_RX.ID.Text
                    row("RXLongitude") = TextBoxToString(LinkSetupObj.DynES_RX.Longitude.Text)
                    row("RXLatitude") = TextBoxToString(LinkSetupObj.DynES_RX.Latitude.Text)
                    row("RXAltitude") = TextBoxToString(LinkSetupObj.DynES_RX.Altitude.Text)
                    row("RXMinElevation") = TextBoxToString(LinkSetupObj.DynES_RX.MinimumElevation.Text)
                Catch ex As Exception
                    UItoDSLink_Dynamic += "Error on Link DS updating: RX ES DYNAMICS"
                End Try

            Case "EXT"

                Try
                    ' The file name comes straight from the control, as for an external
                    ' transmitter.
                    row("RXExternalFileName") = LinkSetupObj.DynExt_RX.StrFileName
                    row("RXPlayerID") = LinkSetupObj.DynExt_RX.ID.Text
                    row("RXEpochDate") = LinkSetupObj.DynExt_RX.EpochDate.DateTime.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
                    row("RXEpochTime") = LinkSetupObj.DynExt_RX.EpochTime.Text

                    'sto ES se periptwsh p exei epilegei minimum range wste h proigoumenh fora pou anoi3e to link na mhn akyrwse autim
                    If CStr(row("RXPlayerType")) = "EXT" And CStr(row("RXPlayerType")) = "ES" Then
                        row("RXMinimumRange") = TextBoxToString(LinkSetupObj.DynExt_RX.MinimumRange.Text)
                    End If

                Catch ex As Exception
                    ' This message is appended after any TX message, so the caller may receive
                    ' several errors in one string.
                    UItoDSLink_Dynamic += "Error on Link DS updating: RX EXT DYNAMICS"
                End Try

        End Select

    End Function

#End Region

End Module
