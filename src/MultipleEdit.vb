''' <summary>
''' A dialog that writes one value into a chosen column of the ITIRLink table, either for every row
''' or for a list of 1-based row numbers, and applies the same change to both a working and a clean
''' DataSet. The constructor fills the parameter combo with columns of the clean table that hold
''' data and are not on an exclusion list, then starts in ALL mode. Picking a parameter reformats
''' the value box through setEditFormat. Pressing Replace walks the rows, calls setNewParameter on
''' each target row of both tables and logs each update to the memo. The two mode buttons share one
''' handler that tracks selectMode and enables the row-number box only in SELECT mode.
''' </summary>
Public Class MultipleEdit
    ''' <summary>
    ''' Column names that are never offered in the combo. It is filled by initUnvalidPars and read
    ''' only through Contains, so a name added twice behaves the same as a name added once.
    ''' </summary>
    Dim listofUnvalidPars As New List(Of String)
    ''' <summary>
    ''' The working DataSet. Replace uses its ITIRLink row count to bound the loop and writes each
    ''' target row here before the clean table.
    ''' </summary>
    Dim dsworking As DataSet
    ''' <summary>
    ''' The clean DataSet. It supplies the combo's column list and receives the same edit at the
    ''' same row index, right after the working table.
    ''' </summary>
    Dim dsclean As DataSet
    ''' <summary>
    ''' Holds either "ALL" or "SELECT". After construction only selectbutton_CheckedChanged changes
    ''' it, and ReplaceBtn_Click branches on it.
    ''' </summary>
    Private selectMode As String = "ALL"

    ''' <summary>
    ''' The order of steps matters here. Controls exist only after InitializeComponent, the
    ''' exclusion list must be filled before initSelectionParameters reads it, and dsclean must be
    ''' assigned before the combo is built from it.
    ''' </summary>
    Public Sub New(ByRef _dsworking As DataSet, ByRef _dsclean As DataSet)

        ' This call is required by the designer.
        Me.InitializeComponent()


        Dim tempList As New List(Of String)

        ' Add any initialization after the InitializeComponent() call.
        initUnvalidPars()

        dsworking = _dsworking
        dsclean = _dsclean
        newValue.Text = "0.0"

        ' Set Combo Box Items

        initSelectionParameters()

        ' This default numeric mask stays in force until a parameter is picked. A parameter with
        ' no case in setEditFormat keeps whichever mask was set last, which may be this one.
        FormatAndConstantModule.SetFormat(newValue, "###########0.0####")
        ' Cancel only closes the dialog with DialogResult.Cancel. Edits already applied by Replace
        ' are not undone and stay in both DataSets.
        Me.CancelBtn.DialogResult = DialogResult.Cancel

        ' Starts in ALL mode with the ALL button drawn pressed. These three lines must agree,
        ' because the toggle handler exits early when the clicked mode equals selectMode and would
        ' not repaint the buttons.
        selectMode = "ALL"
        PressedBtn(SelectBtn, False)
        PressedBtn(SelectAllBtn, True)

        ' Set Sinthax
        InterferersIndeces.Enabled = False
        ' The row-number box stays disabled until SELECT mode is chosen. Its default "1" means
        ' that switching to SELECT without editing it targets only the first row.
        InterferersIndeces.Text = "1"

    End Sub
    ''' <summary>
    ''' Offers a column only if at least one row of the clean ITIRLink table is non-null in it and
    ''' the column is not excluded, and keeps the table's column order. With no rows, no column
    ''' counts as having data and the combo stays empty, so Replace exits at its null check.
    ''' </summary>
    Private Sub initSelectionParameters()

        Dim tempList As New List(Of String)
        Dim currentColName As String
        Dim ColumnHasData As Boolean
        With dsclean.Tables("ITIRLink")
            Dim nDataColumns = .Columns.Count - 1
            For i = 0 To nDataColumns
                ColumnHasData = False
                currentColName = .Columns.Item(i).ColumnName
                ' Scans every row of the column. A single non-null cell is enough to mark the
                ' column as having data.
                For j = 0 To .Rows.Count - 1
                    If (Not .Rows(j).IsNull(currentColName)) Then
                        ColumnHasData = True
                    End If
                Next
                ' The exclusion test needs an exact name match, because List(Of String).Contains
                ' uses default, case-sensitive string equality.
                If (ColumnHasData And Not (listofUnvalidPars.Contains(currentColName))) Then
                    tempList.Add(currentColName)
                End If
            Next
        End With


        ' Items are appended to the combo, not replaced, so this must run only once per dialog or
        ' columns would be listed twice.
        For i = 0 To (tempList.Count - 1)
            ParametersCombo.Properties.Items.Add(tempList(i))
        Next

    End Sub

    ''' <summary>
    ''' Fills the exclusion list. These columns never appear in the combo, so setNewParameter needs
    ''' no case for them.
    ''' </summary>
    Private Sub initUnvalidPars()

        listofUnvalidPars.Add("SubsetID")
        listofUnvalidPars.Add("TXPlayerType")
        listofUnvalidPars.Add("RXPlayerType")
        listofUnvalidPars.Add("TXPlayerID")
        listofUnvalidPars.Add("RXPlayerID")
        listofUnvalidPars.Add("TXEpochDate")
        listofUnvalidPars.Add("RXEpochDate")
        listofUnvalidPars.Add("TXSSO")
        listofUnvalidPars.Add("RXSSO")
        listofUnvalidPars.Add("TXExternalFilename")
        listofUnvalidPars.Add("RXExternalFilename")
        listofUnvalidPars.Add("DeploymentStrategy")
        listofUnvalidPars.Add("TXIFIC")
        listofUnvalidPars.Add("SensorMode")
        listofUnvalidPars.Add("TXAntennaPattern")
        listofUnvalidPars.Add("TXUserAngle")
        listofUnvalidPars.Add("TXUserGain")
        listofUnvalidPars.Add("ModulationScheme")
        listofUnvalidPars.Add("RXAntennaPattern")
        listofUnvalidPars.Add("RXUserAngle")
        listofUnvalidPars.Add("RXUserGain")
        listofUnvalidPars.Add("RXMatchedFilter")
        listofUnvalidPars.Add("MatchedFilterType")
        listofUnvalidPars.Add("MaritimeStations")
        listofUnvalidPars.Add("TerrestrialStations")
        listofUnvalidPars.Add("DeploymentStrategy")
        listofUnvalidPars.Add("ElevationDistribution")
        listofUnvalidPars.Add("TransmContinuos")
        listofUnvalidPars.Add("ButterWorth")
        listofUnvalidPars.Add("ButterWorthOrder")
        listofUnvalidPars.Add("ButterWorthFrequency")
        listofUnvalidPars.Add("TXIFIC")
        listofUnvalidPars.Add("VcmAcmMode")
        listofUnvalidPars.Add("VcmAcmAngle")
        listofUnvalidPars.Add("VcmAcmGain")
        listofUnvalidPars.Add("TXPointing")
        listofUnvalidPars.Add("TXUDAPointing")

    End Sub

    ''' <summary>
    ''' Applies a display mask to newValue for the chosen column: time fields get an HH:mm:ss time
    ''' mask and the others a numeric mask, mostly with a unit suffix. A parameter not listed here
    ''' gets no new mask and keeps the previous one. The units shown must match the scaling in
    ''' setNewParameter, which multiplies the kHz and ks/s fields by 1000 when saving.
    ''' </summary>
    Private Sub setEditFormat()

        Dim parameter As String
        parameter = ParametersCombo.SelectedItem.ToString

        Dim _formattedTextBox As DevExpress.XtraEditors.TextEdit
        _formattedTextBox = newValue
        ' A name listed here but missing from setNewParameter would be formatted in the box yet
        ' never written to a row.
        Select Case parameter
            Case "TXMLTAN"
                FormatAndConstantModule.SetFormatTime(_formattedTextBox, "HH:mm:ss")
            Case "RXMLTAN"
                FormatAndConstantModule.SetFormatTime(_formattedTextBox, "HH:mm:ss")
            Case "TXSemiMajorAxis"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "######0.0000 km")
            Case "TXMinimumRange"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "######0.0000 km")
            Case "RXSemiMajorAxis"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "######0.0000 km")
            Case "TXAltitude"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "######0.0000 km")
            Case "RXAltitude"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "######0.0000 km")
            Case "TXEccentricity"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "0.0000000")
            Case "RXEccentricity"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "0.0000000")
            Case "TXEpochTime"
                FormatAndConstantModule.SetFormatTime(_formattedTextBox, "HH:mm:ss")
            Case "RXEpochTime"
                FormatAndConstantModule.SetFormatTime(_formattedTextBox, "HH:mm:ss")
            Case "TXInclination"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "TXRightAscension"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "TXPerigeeArgument"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "TXMeanAnomaly"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "RXInclination"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "RXRightAscension"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "RXPerigeeArgument"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "RXMeanAnomaly"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "ExclusionAngle"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "TXLongitude"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "TXLatitude"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "TXMinElevation"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "RXLongitude"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "RXLatitude"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "RXMinElevation"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "NumberOfStations"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "#####0")
            Case "LongitudeLeft"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "LongitudeRight"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "LatitudeLower"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "LatitudeUpper"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "ElevationLower"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "ElevationUpper"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "AzimuthStart"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "AzimuthEnd"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "AltitudeStations"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "######0.0000 km")
            Case "DistanceStations"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "######0.0000 km")
            Case "IFICPowerDensity"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "###0.000 dBW/Hz")
            Case "TXIFICBandwidth"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "#######0.00 kHz")
            Case "TXPower"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.000 dBW")
            Case "Frequency"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.000000 GHz")
            Case "SymbolRate"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "#######0.00 ks/s")
            Case "TXFeederLoss"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00 dB")
            Case "TXEnvAttenuation"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00 dB")
            Case "TXPolarisationLoss"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00 dB")
            Case "TiltAngle"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "ScanStartAngle"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "ScanStopAngle"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "OpeningAngle"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "RotationSpeed"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.000 deg/s")
            Case "TXGainMaxdB"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "###0.00")
            Case "DutyCycle"
                ' In .NET custom numeric format strings, \% gives a literal percent sign instead
                ' of multiplying the value by 100.
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0 \%")
            Case "TXDiameter"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "###0.00 m")
            Case "TXEfficiency"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "0.0000000")
            Case "TXZ"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "0.0")
            Case "TXSurfaceAccuracy"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.0")
            Case "TXRollOffStart"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00000 deg")
            Case "TXGainConstant"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "#0.00 dBi")
            Case "TXLogConstant"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00 dB")
            Case "TXLN"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00 dB")
            Case "TXLF"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00 dB")
            Case "ModulationIndex"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "0.00 rad-pk")
            Case "ToneModulationIndex"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "0.00 rad-pk")
            Case "SubcarrierFrequency"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "#######0.00 kHz")
            Case "ToneFrequency"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "#######0.00 kHz")
            Case "Leakage"
                FormatAndConstantModule.SetFormatwithUnitMeasure(_formattedTextBox, "##0.00 dB")

        End Select
    End Sub

    ''' <summary>
    ''' Writes the value from newValue into the chosen column of one row. Time fields take the raw
    ''' text, while the kHz and ks/s fields are parsed to Double, scaled by 1000 and stored as an
    ''' en-US string; the rest go through TextBoxToString. A parameter with no case here leaves the
    ''' row unchanged without raising an error.
    ''' </summary>
    Private Sub setNewParameter(ByRef row As DataRow)

        Dim parameter As String
        parameter = ParametersCombo.SelectedItem.ToString

        Select Case parameter
            Case "TXMLTAN"
                ' Time fields store the box text exactly as shown, with no conversion.
                row(parameter) = newValue.Text
            Case "RXMLTAN"
                row(parameter) = newValue.Text
            Case "TXSemiMajorAxis"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXMinimumRange"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXSemiMajorAxis"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXAltitude"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXAltitude"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXEccentricity"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXEccentricity"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXEpochTime"
                row(parameter) = newValue.Text
            Case "RXEpochTime"
                row(parameter) = newValue.Text
            Case "TXInclination"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXRightAscension"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXPerigeeArgument"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXMeanAnomaly"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXInclination"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXRightAscension"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXPerigeeArgument"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXMeanAnomaly"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "ExclusionAngle"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXLongitude"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXLatitude"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXMinElevation"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXLongitude"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXLatitude"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RXMinElevation"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "NumberOfStations"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "LongitudeLeft"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "LongitudeRight"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "LatitudeLower"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "LatitudeUpper"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "ElevationLower"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "ElevationUpper"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "AzimuthStart"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "AzimuthEnd"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "AltitudeStations"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "DistanceStations"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "IFICPowerDensity"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXPower"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "Frequency"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "DutyCycle"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXIFICBandwidth"
                ' The value is entered in kHz but stored multiplied by 1000, so 2.5 in the box is
                ' written as "2500". The en-US culture keeps the dot as the decimal separator
                ' whatever the machine locale.
                row(parameter) = (FormatAndConstantModule.TextBoxToDouble(newValue.Text) * 1000).ToString(FormatAndConstantModule.culture_enUS)
            Case "SymbolRate"
                ' Uses the same ×1000 scaling as the bandwidth, so 250 ks/s in the box is stored
                ' as "250000".
                row(parameter) = (FormatAndConstantModule.TextBoxToDouble(newValue.Text) * 1000).ToString(FormatAndConstantModule.culture_enUS)
            Case "TXFeederLoss"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXEnvAttenuation"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXPolarisationLoss"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TiltAngle"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "ScanStartAngle"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "ScanStopAngle"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "OpeningAngle"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "RotationSpeed"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXDiameter"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXEfficiency"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXGainMaxdB"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXZ"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXSurfaceAccuracy"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXRollOffStart"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXGainConstant"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXLogConstant"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXLN"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "TXLF"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "ModulationIndex"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "ToneModulationIndex"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
            Case "SubcarrierFrequency"
                ' Subcarrier and tone frequencies also use the ×1000 scaling, so 0.5 kHz is stored
                ' as "500".
                row(parameter) = (FormatAndConstantModule.TextBoxToDouble(newValue.Text) * 1000).ToString(FormatAndConstantModule.culture_enUS)
            Case "ToneFrequency"
                row(parameter) = (FormatAndConstantModule.TextBoxToDouble(newValue.Text) * 1000).ToString(FormatAndConstantModule.culture_enUS)
            Case "Leakage"
                row(parameter) = FormatAndConstantModule.TextBoxToString(newValue.Text)
        End Select

    End Sub
    ''' <summary>
    ''' One handler serves both mode buttons and dispatches on the control Name, so a renamed button
    ''' would fall into Case Else and do nothing. Clicking the mode already active returns at once.
    ''' Otherwise the two buttons swap looks, selectMode changes, and the row-number box is enabled
    ''' only for SELECT.
    ''' </summary>
    Private Sub selectbutton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllBtn.Click, SelectBtn.Click
        Select Case CType(sender, DevExpress.XtraEditors.SimpleButton).Name
            Case "SelectBtn"
                ' SELECT button is pressed
                If selectMode = "SELECT" Then
                    Exit Sub
                Else
                    ' invert the status of the buttons
                    PressedBtn(SelectBtn, True)
                    PressedBtn(SelectAllBtn, False)
                    selectMode = "SELECT"
                    InterferersIndeces.Enabled = True
                End If
            Case "SelectAllBtn"
                ' the ALL button is pressed
                If selectMode = "ALL" Then
                    Exit Sub
                Else
                    ' invert the status of the buttons
                    PressedBtn(SelectBtn, False)
                    PressedBtn(SelectAllBtn, True)
                    selectMode = "ALL"
                    InterferersIndeces.Enabled = False
                End If
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Draws a button as pressed (slate gray fill, white text) or released (white fill, slate gray
    ''' text). The border is slate gray in both states, so only the fill and text show which mode is
    ''' active. It only changes looks, so callers must update selectMode themselves.
    ''' </summary>
    Private Sub PressedBtn(ByRef button As DevExpress.XtraEditors.SimpleButton, ByVal TorF As Boolean)
        If TorF Then
            button.Appearance.BackColor = Color.SlateGray
            button.Appearance.ForeColor = Color.White
            button.Appearance.BorderColor = Color.SlateGray
        Else
            button.Appearance.BackColor = Color.White
            button.Appearance.ForeColor = Color.SlateGray
            button.Appearance.BorderColor = Color.SlateGray
        End If
    End Sub
    ''' <summary>
    ''' Reformats the value box whenever the chosen column changes, so the mask follows the combo
    ''' selection.
    ''' </summary>
    Private Sub ParametersCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ParametersCombo.SelectedIndexChanged
        setEditFormat()
    End Sub


    ''' <summary>
    ''' Writes the entered value to the target rows of both DataSets and rebuilds the memo as a log
    ''' of the changes. With no parameter chosen it returns before the memo is touched, so the
    ''' previous log stays visible. An error on a row is swallowed, and that row is left out of the
    ''' log.
    ''' </summary>
    Private Sub ReplaceBtn_Click(sender As Object, e As EventArgs) Handles ReplaceBtn.Click ' NEVER CHANGE

        If ParametersCombo.SelectedItem Is Nothing Then
            Exit Sub
        End If

        ' The log is rebuilt from scratch on each press, so it lists only the latest Replace.
        MemoEdit1.Text = " MODIFICATIONS APPLIED" & vbNewLine
        MemoEdit1.Text &= " ---------------------" & vbNewLine & vbNewLine

        Dim param As String
        param = ParametersCombo.SelectedItem.ToString

        ' Numbers are 1-based and comma separated. Pieces that do not convert with CInt are skipped. Pieces that
        ' are zero or negative are dropped, and numbers beyond the row count match no row. For
        ' example, "1,3" updates rows 0 and 2. A number repeated in the list is applied only once,
        ' because each row is checked with Contains.
        If (selectMode = "SELECT") Then
            Dim strText() As String = InterferersIndeces.Text.Split(",".ToCharArray)
            Dim intList As New List(Of Integer)

            For i = 0 To strText.Count - 1
                Try
                    If CInt(strText(i)) > 0 Then
                        intList.Add(CInt(strText(i)))
                    End If
                Catch ex As Exception
                End Try
            Next

            ' The loop is bounded by the working table's row count, and the clean table is indexed
            ' with the same i.
            For i = 0 To dsworking.Tables("ITIRLink").Rows.Count - 1
                If intList.Contains(i + 1) Then
                    Try
                        ' The working row is written before the clean one. If the clean table has
                        ' no row i, the working row keeps its new value, the exception is
                        ' swallowed and no log line is written for that row.
                        setNewParameter(dsworking.Tables("ITIRLink").Rows(i))
                        setNewParameter(dsclean.Tables("ITIRLink").Rows(i))
                        ' The log shows TextBoxToString of the box text rather than the stored
                        ' value, so for the ×1000 fields it shows the number as typed. A parameter
                        ' with no case in setNewParameter still gets a log line even though the
                        ' row was not changed.
                        MemoEdit1.Text &= "INTERFERER #" & (i + 1).ToString & "   ITEM: " & param & "   VALUE: " & FormatAndConstantModule.TextBoxToString(newValue.Text) & vbNewLine
                    Catch ex As Exception
                    End Try
                End If
            Next
        End If


        ' This is a separate If rather than an Else. Because selectMode only ever holds "ALL" or
        ' "SELECT", exactly one of the two blocks runs.
        If (selectMode = "ALL") Then
            ' Updates every row, using the same index in both tables as SELECT mode does.
            For i = 0 To dsworking.Tables("ITIRLink").Rows.Count - 1
                Try
                    setNewParameter(dsworking.Tables("ITIRLink").Rows(i))
                    setNewParameter(dsclean.Tables("ITIRLink").Rows(i))
                    MemoEdit1.Text &= "INTERFERER #" & (i + 1).ToString & "   ITEM: " & param & "   VALUE: " & FormatAndConstantModule.TextBoxToString(newValue.Text) & vbNewLine
                Catch ex As Exception
                End Try
            Next
        End If

    End Sub


End Class
