' Fills the link setup form from an XML file. LoadLinkSetup reads the file into a DataSet, takes
' the first row of the GeneralInfo and Link tables, and passes those rows to a chain of
' DStoUILink_ helpers, each writing one group of fields onto the form or one of its sub-panels.
' Player types and the CompleteLink and TXRXIFIC flags are set on the form before the helpers run,
' because the TX parameter and general-info helpers branch on CompleteLink. The helpers shown wrap
' their field writes in their own Try and turn a failure into an error string, so a bad value
' stops only that group. Once every group is written, the form refreshes its player type,
' structure mode and time-frame criteria.
Partial Module LinkSetupMgmModule

    ','''''''''''''''''''' DATASET TO UILINKSETUP ROUTINES '''''''''''''''''''''''

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Routine for Loading on UI the link information from a file
    ''' </summary>
    ''' <param name="LinkSetupObj">  Link setup UI object  </param>
    ''' <param name="FilePath">      File path             </param>    
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub LoadLinkSetup(ByRef LinkSetupObj As LinkSetupMgmForm, ByVal FilePath As String)

        ' An exception raised directly here lands in the Catch below: an unreadable file, a
        ' missing GeneralInfo or Link table, or an empty table at Rows(0). The form then keeps
        ' whatever was already written.
        Try
            'file reading            
            Dim ds As New DataSet
            ' Without a schema, ReadXml infers tables from the element names, so the file must
            ' contain GeneralInfo and Link elements for the lookups below to find their tables.
            ds.ReadXml(FilePath)

            'rows definition
            Dim rowInfo As DataRow = ds.Tables("GeneralInfo").Rows(0)
            ' Only the first row of each table is used; any further rows in the file are ignored.
            Dim rowLink As DataRow = ds.Tables("Link").Rows(0)

            'Players types
            LinkSetupObj.setPlayers(STRParameterToString(rowLink, "RXPlayerType"), STRParameterToString(rowLink, "TXPlayerType"))

            'TX setup type (IFIC or normal)
            LinkSetupObj.CompleteLink = STRParameterToBOOLEAN(rowInfo, "CompleteLink")
            ' CompleteLink must be on the form before the helpers run: DStoUILink_TXPars reads the
            ' feeder loss and DStoUILink_GeneralInfo reads the time frame only when it is True.
            ' DStoUILink_TXPars sets TXRXIFIC again from the same TXIFIC column.
            LinkSetupObj.TXRXIFIC = STRParameterToBOOLEAN(rowLink, "TXIFIC")

            'Link setup (Dynamic)
            DStoUILink_RXDynamic(LinkSetupObj, rowLink)
            ' Each dynamics helper picks its panel from the player type column in the row, not
            ' from the form. A type other than SAT, GSO, ES or EXT loads no dynamics.
            DStoUILink_TXDynamic(LinkSetupObj, rowLink)

            'Link setup (Parameters)
            DStoUILink_TXPars(LinkSetupObj, rowLink)
            DStoUILink_Modulation(LinkSetupObj.ModulationPars, rowLink)
            ' The receiver goes last: a new symbol rate or scheme resets the loop values it loads.
            DStoUILink_RXPars(LinkSetupObj, rowLink)

            'Antenna
            DStoUILink_Antenna(LinkSetupObj.AntennaPars_RX, "RX", rowLink)
            DStoUILink_Antenna(LinkSetupObj.AntennaPars_TX, "TX", rowLink)

            '''''''''          GENERAL INFORMATION SPACE
            DStoUILink_GeneralInfo(rowInfo, rowLink, LinkSetupObj)

            ' These refreshes run after every group has been written, so they act on the loaded
            ' values. UpdateStructureMode was already called once inside DStoUILink_GeneralInfo,
            ' before the time frame was filled.
            LinkSetupObj.UpdatePlayerType()
            LinkSetupObj.UpdateStructureMode()
            LinkSetupObj.TimeFrameCriteriaObj.UpdateCriterion("ALL")

        Catch ex As Exception
            'ERROR message
            Dim PopUpObj = New MsgPopUp("WARNING!" & vbNewLine & "AN ERROR OCCURRED DURING LINK SETUP LOADING")
            ' ShowDialog blocks until the user closes the warning.
            PopUpObj.ShowDialog()

            ' The popup is disposed once it is closed.
            PopUpObj.Dispose()
            ' Fields written before the failure are not rolled back.
            Exit Sub
        End Try

    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Find the link general information
    ''' </summary>
    ''' <param name="rowInfo">       Row info           </param>
    ''' <param name="rowLink">       Row link           </param>
    ''' <param name="LinkSetupObj">  Link setup object  </param>     
    ''' <returns> Error String </returns>  
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function DStoUILink_GeneralInfo(ByVal rowInfo As DataRow, ByVal rowLink As DataRow,
                                            ByRef LinkSetupObj As LinkSetupMgmForm) As String

        ' Starts empty and gains one message if anything in the Try fails, so an empty return
        ' means the group loaded.
        Dim strError As String = ""

        Try
            ' The panels are refreshed for the current CompleteLink value before any time-frame
            ' field is written.
            LinkSetupObj.UpdateStructureMode()  'Updating panels

            'Time Frame And Criteria Form
            If LinkSetupObj.CompleteLink Then

                ' Epoch, duration, step and criteria are loaded only for a complete link;
                ' otherwise the time-frame panel keeps its current contents.
                LinkSetupObj.TimeFrameCriteriaObj.EpochDate.DateTime = STRParameterToEpochDate(rowInfo, "EpochDate")
                LinkSetupObj.TimeFrameCriteriaObj.EpochTime.Text = STRParameterToString(rowInfo, "EpochTime")
                LinkSetupObj.TimeFrameCriteriaObj.SimDuration.Text = DBLParameterToString(rowInfo, "SimulationDuration")
                LinkSetupObj.TimeFrameCriteriaObj.TimeStep.Text = DBLParameterToString(rowInfo, "SimulationStep")
                LinkSetupObj.TimeFrameCriteriaObj.setCrit1(STRParameterToString(rowInfo, "IoCriterion1"))
                LinkSetupObj.TimeFrameCriteriaObj.setCrit2(STRParameterToString(rowInfo, "IoCriterion2"))
                ' setCriteriaFromDS receives the whole GeneralInfo row rather than single values.
                LinkSetupObj.TimeFrameCriteriaObj.setCriteriaFromDS(rowInfo)

            End If

        Catch ex As Exception
            ' The message names only the INFO group, not the field; the first failure skips the
            ' remaining time-frame fields.
            strError &= "Error on UI updating:  INFO"
        End Try

        Return strError
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Find the RX player dynamic information
    ''' and update them on UI Parameters panel
    ''' </summary>
    ''' <param name="LinkSetupObj">  Link setup UI object  </param>    
    ''' <param name="row">           Table data row        </param>
    ''' <returns> Error String </returns>   
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function DStoUILink_RXDynamic(ByRef LinkSetupObj As LinkSetupMgmForm, ByVal row As DataRow) As String

        ' Holds at most one message, from whichever Case ran; an unmatched player type returns it
        ' empty.
        Dim strError As String = ""
        ' Only the four type strings below are handled. The lookup sits outside every Try, so a
        ' failure here reaches the caller's Catch.
        Select Case STRParameterToString(row, "RXPlayerType")

            Case "SAT"
                Try

                    'Satellite dynamics                    
                    LinkSetupObj.DynSat_RX.SemiMajorAxis.Text = DBLParameterToString(row, "RXSemiMajorAxis")
                    LinkSetupObj.DynSat_RX.Eccentricity.Text = DBLParameterToString(row, "RXEccentricity")

                    ' UpdateDynPars is called for each named quantity only after the semi-major
                    ' axis and eccentricity are written, so those inputs already hold the file's
                    ' values when it runs.
                    LinkSetupObj.DynSat_RX.UpdateDynPars("Apogee")
                    LinkSetupObj.DynSat_RX.UpdateDynPars("Perigee")
                    LinkSetupObj.DynSat_RX.UpdateDynPars("RevolutionTime")

                    LinkSetupObj.DynSat_RX.Inclination.Text = DBLParameterToString(row, "RXInclination")
                    LinkSetupObj.DynSat_RX.PerigeeArgument.Text = DBLParameterToString(row, "RXPerigeeArgument")
                    LinkSetupObj.DynSat_RX.MeanAnomaly.Text = DBLParameterToString(row, "RXMeanAnomaly")

                    ' TrueAnomaly is likewise updated only once inclination, perigee argument and
                    ' mean anomaly are in place.
                    LinkSetupObj.DynSat_RX.UpdateDynPars("TrueAnomaly")

                    'SSO or "normal"
                    If STRParameterToBOOLEAN(row, "RXSSO") = False Then
                        ' A non-SSO orbit is loaded from right ascension and an epoch, and an SSO
                        ' orbit from its MLTAN. Each branch reads only its own columns, so the
                        ' other branch's fields keep their old text.
                        LinkSetupObj.DynSat_RX.RightAscension.Text = DBLParameterToString(row, "RXRightAscension")
                        LinkSetupObj.DynSat_RX.EpochTime.Text = STRParameterToString(row, "RXEpochTime")
                        LinkSetupObj.DynSat_RX.EpochDate.DateTime = STRParameterToEpochDate(row, "RXEpochDate")
                        LinkSetupObj.DynSat_RX.SSObutton.Checked = False
                    Else
                        ' The SSO button is set to match the branch taken, so it agrees with the
                        ' fields just loaded.
                        LinkSetupObj.DynSat_RX.SSObutton.Checked = True
                        LinkSetupObj.DynSat_RX.MLTAN.Text = STRParameterToString(row, "RXMLTAN")
                    End If

                    LinkSetupObj.DynSat_RX.ID.Text = STRParameterToString(row, "RXPlayerID")

                    'min IA, if the TX player is ES
                    If STRParameterToString(row, "RXPlayerType") = "SAT" And STRParameterToString(row, "RXPlayerType") = "ES" Then
                        LinkSetupObj.DynSat_RX.MinimumRange.Text = DBLParameterToString(row, "RXMinimumRange")
                    End If

                Catch
                    ' A failing field stops the rest of this Case; values already written stay on
                    ' the panel.
                    strError &= "Error on UI updating:  SATELLITE DYNAMICS"
                End Try

            Case "GSO"
                Try

                    'GSO dynamics
                    LinkSetupObj.DynGSO_RX.GSOLongitude.Text = DBLParameterToString(row, "RXLongitude")
                    LinkSetupObj.DynGSO_RX.ID.Text = STRParameterToString(row, "RXPlayerID")

                Catch
                    strError &= "Error on UI updating:  GSO DYNAMICS"

                End Try

            Case "ES"
                Try

                    'ES dynamics                   
                    LinkSetupObj.DynES_RX.ID.Text = STRParameterToString(row, "RXPlayerID")
                    ' RXLongitude is the same column the GSO case reads, so one file column serves
                    ' both player types.
                    LinkSetupObj.DynES_RX.Longitude.Text = DBLParameterToString(row, "RXLongitude")
                    LinkSetupObj.DynES_RX.Latitude.Text = DBLParameterToString(row, "RXLatitude")
                    LinkSetupObj.DynES_RX.Altitude.Text = DBLParameterToString(row, "RXAltitude")
                    LinkSetupObj.DynES_RX.MinimumElevation.Text = DBLParameterToString(row, "RXMinElevation")

                Catch
                    strError &= "Error on UI updating:  ES DYNAMICS"
                End Try

            Case "EXT"
                Try
                    'EXT dynamics                   
                    LinkSetupObj.DynExt_RX.StrFileName = STRParameterToString(row, "RXExternalFileName")
                    LinkSetupObj.DynExt_RX.ID.Text = STRParameterToString(row, "RXPlayerID")
                    LinkSetupObj.DynExt_RX.EpochDate.DateTime = STRParameterToEpochDate(row, "RXEpochDate")
                    LinkSetupObj.DynExt_RX.EpochTime.Text = DBLParameterToString(row, "RXEpochTime")

                    'min IA, if the TX player is ES
                    If STRParameterToString(row, "RXPlayerType") = "EXT" And STRParameterToString(row, "RXPlayerType") = "ES" Then
                        LinkSetupObj.DynExt_RX.MinimumRange.Text = DBLParameterToString(row, "RXMinimumRange")
                    End If

                    'Ext number of points
                    LinkSetupObj.DynExt_RX.ComputeExtInfo()

                Catch
                    strError &= "Error on UI updating:  EXT DYNAMICS"
                End Try

        End Select

        Return strError
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Find the TX player dynamic information
    ''' and update them on UI Parameters panel
    ''' </summary>
    ''' <param name="LinkSetupObj">  Link setup UI object  </param>    
    ''' <param name="row">           Table data row        </param>
    ''' <returns> Error String </returns>   
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Function DStoUILink_TXDynamic(ByRef LinkSetupObj As LinkSetupMgmForm, ByVal row As DataRow) As String
        ' Mirrors DStoUILink_RXDynamic on the TX columns and panels, with the same order of
        ' derived updates and the same one-message-per-Case result.
        Dim strError As String = ""

        Select Case STRParameterToString(row, "TXPlayerType")

            Case "SAT"
                Try
                    'Satellite dynamics                    
                    LinkSetupObj.DynSat_TX.SemiMajorAxis.Text = DBLParameterToString(row, "TXSemiMajorAxis")
                    LinkSetupObj.DynSat_TX.Eccentricity.Text = DBLParameterToString(row, "TXEccentricity")

                    ' As on the RX side, the derived quantities are refreshed only after their two
                    ' inputs are written.
                    LinkSetupObj.DynSat_TX.UpdateDynPars("Apogee")
                    LinkSetupObj.DynSat_TX.UpdateDynPars("Perigee")
                    LinkSetupObj.DynSat_TX.UpdateDynPars("RevolutionTime")

                    LinkSetupObj.DynSat_TX.Inclination.Text = DBLParameterToString(row, "TXInclination")
                    LinkSetupObj.DynSat_TX.PerigeeArgument.Text = DBLParameterToString(row, "TXPerigeeArgument")
                    LinkSetupObj.DynSat_TX.MeanAnomaly.Text = DBLParameterToString(row, "TXMeanAnomaly")

                    LinkSetupObj.DynSat_TX.UpdateDynPars("TrueAnomaly")

                    'SSO or "normal"
                    If STRParameterToBOOLEAN(row, "TXSSO") = False Then
                        LinkSetupObj.DynSat_TX.RightAscension.Text = DBLParameterToString(row, "TXRightAscension")
                        LinkSetupObj.DynSat_TX.EpochTime.Text = STRParameterToString(row, "TXEpochTime")
                        LinkSetupObj.DynSat_TX.EpochDate.DateTime = STRParameterToEpochDate(row, "TXEpochDate")
                        LinkSetupObj.DynSat_TX.SSObutton.Checked = False
                    Else
                        LinkSetupObj.DynSat_TX.SSObutton.Checked = True
                        LinkSetupObj.DynSat_TX.MLTAN.Text = STRParameterToString(row, "TXMLTAN")
                    End If

                    LinkSetupObj.DynSat_TX.ID.Text = STRParameterToString(row, "TXPlayerID")

                    'min IA, if the RX player is ES
                    If STRParameterToString(row, "TXPlayerType") = "SAT" And STRParameterToString(row, "RXPlayerType") = "ES" Then
                        ' The TX minimum range is loaded only when a TX satellite faces an
                        ' earth-station receiver. For example, TX SAT with RX ES loads it; with RX
                        ' GSO the field keeps its old text.
                        LinkSetupObj.DynSat_TX.MinimumRange.Text = DBLParameterToString(row, "TXMinimumRange")
                    End If
                Catch
                    strError &= "Error on UI updating:  SATELLITE DYNAMICS"
                End Try

            Case "GSO"
                Try
                    'GSO dynamics            
                    LinkSetupObj.DynGSO_TX.GSOLongitude.Text = DBLParameterToString(row, "TXLongitude")
                    LinkSetupObj.DynGSO_TX.ID.Text = STRParameterToString(row, "TXPlayerID")

                Catch
                    strError &= "Error on UI updating:  GSO DYNAMICS"
                End Try

            Case "ES"
                Try
                    'ES dynamics               
                    LinkSetupObj.DynES_TX.ID.Text = STRParameterToString(row, "TXPlayerID")
                    LinkSetupObj.DynES_TX.Longitude.Text = DBLParameterToString(row, "TXLongitude")
                    LinkSetupObj.DynES_TX.Latitude.Text = DBLParameterToString(row, "TXLatitude")
                    LinkSetupObj.DynES_TX.Altitude.Text = DBLParameterToString(row, "TXAltitude")
                    LinkSetupObj.DynES_TX.MinimumElevation.Text = DBLParameterToString(row, "TXMinElevation")

                Catch
                    strError &= "Error on UI updating:  ES DYNAMICS"
                End Try

            Case "EXT"
                Try

                    'EXT dynamics                  
                    LinkSetupObj.DynExt_TX.StrFileName = STRParameterToString(row, "TXExternalFileName")
                    LinkSetupObj.DynExt_TX.ID.Text = STRParameterToString(row, "TXPlayerID")
                    LinkSetupObj.DynExt_TX.EpochDate.DateTime = STRParameterToEpochDate(row, "TXEpochDate")
                    LinkSetupObj.DynExt_TX.EpochTime.Text = DBLParameterToString(row, "TXEpochTime")

                    'min IA, if the RX player is ES
                    If STRParameterToString(row, "TXPlayerType") = "EXT" And STRParameterToString(row, "RXPlayerType") = "ES" Then
                        ' Same rule for an external TX player: the range is read only when
                        ' RXPlayerType is ES.
                        LinkSetupObj.DynExt_TX.MinimumRange.Text = DBLParameterToString(row, "TXMinimumRange")
                    End If

                    'Ext number of points
                    LinkSetupObj.DynExt_TX.ComputeExtInfo()

                Catch
                    strError &= "Error on UI updating:  EXT DYNAMICS"
                End Try

        End Select

        Return strError
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Find the TX player parameters information
    ''' and update them on UI Parameters panel
    ''' </summary>
    ''' <param name="LinkSetupObj">  Link setup UI object  </param>    
    ''' <param name="row">           Table data row        </param>
    ''' <returns> Error String </returns>
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Function DStoUILink_TXPars(ByRef LinkSetupObj As LinkSetupMgmForm, ByVal row As DataRow) As String
        ' Holds at most one message: a single Try covers the whole group.
        Dim strError As String = ""

        ' The first failing field skips everything after it, including the exclusion cone, the
        ' duty cycle and RefreshButton.
        Try

            ' TXIFIC is compared as the text "True"; any other returned text takes the non-IFIC
            ' branch.
            If STRParameterToString(row, "TXIFIC").ToString = "True" Then
                'IFIC setup
                LinkSetupObj.TXRXIFIC = True
                LinkSetupObj.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                LinkSetupObj.TXIficPars.TXIFICPowerDensity.Text = DBLParameterToString(row, "IFICPowerDensity")
                ' The IFIC bandwidth is divided by 1000 before it goes into the symbol-rate box,
                ' formatted with culture_enUS. For example, 36000 shows as 36.
                LinkSetupObj.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "TXIFICBandwidth") / 1000).ToString(culture_enUS)

                LinkSetupObj.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                LinkSetupObj.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")

                ' The box is checked when transmission is not continuous: "True" unchecks it and
                ' any other text checks it.
                If STRParameterToString(row, "TransmContinuos") = "True" Then
                    LinkSetupObj.TXPars.TransmVisible.Checked = False
                Else
                    LinkSetupObj.TXPars.TransmVisible.Checked = True
                End If

            Else
                'non-IFIC setup
                LinkSetupObj.TXRXIFIC = False
                ' The non-IFIC branch loads transmit power and leaves the IFIC power-density box
                ' to UpdateIFICPowerDensity below.
                LinkSetupObj.TXPars.TXPower.Text = DBLParameterToString(row, "TXPower")
                LinkSetupObj.TXPars.Frequency.Text = DBLParameterToString(row, "Frequency")
                ' The symbol rate is divided by 1000 as well, so 2000000 shows as 2000.
                LinkSetupObj.TXPars.SymbolRate.Text = (DBLParameterToDBL(row, "SymbolRate") / 1000).ToString
                LinkSetupObj.TXPars.AddAttenuation.Text = DBLParameterToString(row, "TXEnvAttenuation")
                LinkSetupObj.TXPars.PolarizationLoss.Text = DBLParameterToString(row, "TXPolarisationLoss")
                If LinkSetupObj.CompleteLink Then
                    ' Feeder loss is loaded only for a complete link; otherwise the box keeps its
                    ' current text.
                    LinkSetupObj.TXPars.FeederLoss.Text = DBLParameterToString(row, "TXFeederLoss")
                End If
                ' Called after power, frequency, symbol rate and losses are written, so those
                ' values are in place when it runs.
                LinkSetupObj.UpdateIFICPowerDensity()

                If STRParameterToString(row, "TransmContinuos") = "True" Then
                    LinkSetupObj.TXPars.TransmVisible.Checked = False
                Else
                    LinkSetupObj.TXPars.TransmVisible.Checked = True
                End If

                If STRParameterToString(row, "ButterWorth") = "True" Then
                    ' Order and frequency are loaded only when ButterWorth is "True". Otherwise
                    ' the flag is cleared and the old filter texts stay.
                    LinkSetupObj.TXPars.ButterworthFilter = True
                    LinkSetupObj.TXPars.ButterWorthObj.Order.Text = DBLParameterToString(row, "ButterWorthOrder")
                    LinkSetupObj.TXPars.ButterWorthObj.Frequency.Text = DBLParameterToString(row, "ButterWorthFrequency")
                Else
                    LinkSetupObj.TXPars.ButterworthFilter = False
                End If

                If STRParameterToString(row, "VcmAcmMode").ToString = "True" Then
                    ' Angle and gain are passed on as strings and only when VcmAcmMode is "True";
                    ' there is no Else, so a previous setting is left unchanged.
                    LinkSetupObj.TXPars.VcmAcmObj.SetAngleGain(STRParameterToString(row, "VcmAcmAngle"), STRParameterToString(row, "VcmAcmGain"))
                End If

            End If

            'EXCLUSION CONE or DUTY CYCLE
            If DBLParameterToDBL(row, "ExclusionAngle") > 0.0R Then
                ' This runs for both IFIC and non-IFIC setups. An exclusion angle above zero, e.g.
                ' 5, turns the cone on with that angle; zero or below turns it off and leaves the
                ' angle text untouched.
                LinkSetupObj.TXPars.ExclusionCone = True
                LinkSetupObj.TXPars.ExclusionConeObj.ExclusionAngle.Text = DBLParameterToString(row, "ExclusionAngle")
            Else
                LinkSetupObj.TXPars.ExclusionCone = False
            End If

            If DBLParameterToDBL(row, "DutyCycle") > 0.0R Then
                ' A duty cycle of zero or below is shown as 100, so 0 becomes 100 while 40 stays
                ' 40.
                LinkSetupObj.TXPars.DutyCycleValue.Text = DBLParameterToString(row, "DutyCycle")
            Else
                LinkSetupObj.TXPars.DutyCycleValue.Text = 100.ToString
            End If

            ' RefreshButton runs last, after every TX field above has been set.
            LinkSetupObj.TXPars.RefreshButton()

        Catch
            ' The message names only the TX PARAMETERS group, not the field that failed.
            strError &= "Error on UI updating:  TX PARAMETERS"
        End Try

        Return strError
    End Function

End Module
