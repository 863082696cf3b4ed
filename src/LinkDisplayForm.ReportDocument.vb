' Builds a fixed-width plain-text report of one link analysis from the current state of SystemObj
' and ResultsStatisticsObj, and shows it in a rich edit control. CreateDoc collects every report
' line in the form's OutFile list first, then copies the whole list into the document passed in.
' The report has four parts: a geometry table of all players, a link budget, range, Doppler and
' angle details for the victim and for each interferer, and a four-column interference assessment.
' Apart from unit conversions and differences, it only formats values already stored on the link
' and statistics objects. isCarrierOnly controls whether data-loop values are printed or replaced
' by N/A.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.Utils
Imports System
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Partial Class LinkDisplayForm
	Inherits DevExpress.XtraEditors.XtraForm

	''' <summary>
	''' Rebuilds the report from scratch and replaces the whole text of RTFObj's RichEditControl1
	''' document with it; only that control of RTFObj is used. Every number goes through
	''' FormatAndConstantModule.culture_enUS, so the output does not depend on the current thread
	''' culture.
	''' </summary>
	Public Sub CreateDoc(ByRef RTFObj As RTFManager)

		' Shared format for every angle and elevation row; the text " deg" is printed literally
		' after two decimals.
		Dim degFormat As String = "###0.00 deg"

		' OutFile is a form-level list that is reused on every call, so it is emptied first;
		' otherwise each call would append a second report after the previous one.
		OutFile.Clear()

		' The seven columns of one geometry row, in header order: player ID, X, Y and Z in km,
		' longitude, latitude and altitude. They are reused for every player row below.
		Dim firstField As String
		Dim secondField As String
		Dim thirdField As String
		Dim fourthField As String
		Dim fifthField As String
		Dim sixthField As String
		Dim seventhField As String

		firstField = SystemObj.VTVRLink.Receiver.PlayerID
		' Position is indexed 0, 1 and 2 for the X, Y and Z columns of the header.
		secondField = SystemObj.VTVRLink.Receiver.Position(0).ToString("######0.00", FormatAndConstantModule.culture_enUS)
		thirdField = SystemObj.VTVRLink.Receiver.Position(1).ToString("######0.00", FormatAndConstantModule.culture_enUS)
		fourthField = SystemObj.VTVRLink.Receiver.Position(2).ToString("######0.00", FormatAndConstantModule.culture_enUS)
		fifthField = SystemObj.VTVRLink.Receiver.Longitude.ToString("###0.00", FormatAndConstantModule.culture_enUS)
		sixthField = SystemObj.VTVRLink.Receiver.Latitude.ToString("###0.00", FormatAndConstantModule.culture_enUS)
		seventhField = SystemObj.VTVRLink.Receiver.Altitude.ToString("######0.00", FormatAndConstantModule.culture_enUS)

		Call OutFile.Add("-------------------------------- GEOMETRY --------------------------------")
		Call OutFile.Add("                    X [km]     Y [km]     Z [km] Lon [°] Lat [°]   Alt [km]")

		' Column widths are 15, 10, 10, 10, 7, 7 and 10 with single spaces between, which matches
		' the header above. For example, an X of 1234.5 becomes "1234.50", padded to "   1234.50".
		' PadLeft and PadRight never truncate, so a longer value pushes the later columns to the
		' right.
		Call OutFile.Add(firstField.PadRight(15) & " " & secondField.PadLeft(10) & " " & thirdField.PadLeft(10) & " " & fourthField.PadLeft(10) & " " & fifthField.PadLeft(7) & " " & sixthField.PadLeft(7) & " " & seventhField.PadLeft(10))

		' The victim receiver row is always printed, but the victim transmitter row only appears
		' for a two-way victim link.
		If SystemObj.VTVRLink.isOneWay = False Then
			firstField = SystemObj.VTVRLink.Transmitter.PlayerID
			secondField = SystemObj.VTVRLink.Transmitter.Position(0).ToString("######0.00", FormatAndConstantModule.culture_enUS)
			thirdField = SystemObj.VTVRLink.Transmitter.Position(1).ToString("######0.00", FormatAndConstantModule.culture_enUS)
			fourthField = SystemObj.VTVRLink.Transmitter.Position(2).ToString("######0.00", FormatAndConstantModule.culture_enUS)
			fifthField = SystemObj.VTVRLink.Transmitter.Longitude.ToString("###0.00", FormatAndConstantModule.culture_enUS)
			sixthField = SystemObj.VTVRLink.Transmitter.Latitude.ToString("###0.00", FormatAndConstantModule.culture_enUS)
			seventhField = SystemObj.VTVRLink.Transmitter.Altitude.ToString("######0.00", FormatAndConstantModule.culture_enUS)

			Call OutFile.Add(firstField.PadRight(15) & " " & secondField.PadLeft(10) & " " & thirdField.PadLeft(10) & " " & fourthField.PadLeft(10) & " " & fifthField.PadLeft(7) & " " & sixthField.PadLeft(7) & " " & seventhField.PadLeft(10))
		End If

		Call OutFile.Add("")

		' For each ITIR link, its transmitter row is printed, followed by its receiver row only if
		' that link is two-way; an empty collection adds no rows. Only the receiver's PlayerID is
		' trimmed before padding.
		For k = 0 To SystemObj.ITIRLink.Count - 1
			firstField = SystemObj.ITIRLink.Item(k).Transmitter.PlayerID
			secondField = SystemObj.ITIRLink.Item(k).Transmitter.Position(0).ToString("######0.00", FormatAndConstantModule.culture_enUS)
			thirdField = SystemObj.ITIRLink.Item(k).Transmitter.Position(1).ToString("######0.00", FormatAndConstantModule.culture_enUS)
			fourthField = SystemObj.ITIRLink.Item(k).Transmitter.Position(2).ToString("######0.00", FormatAndConstantModule.culture_enUS)
			fifthField = SystemObj.ITIRLink.Item(k).Transmitter.Longitude.ToString("###0.00", FormatAndConstantModule.culture_enUS)
			sixthField = SystemObj.ITIRLink.Item(k).Transmitter.Latitude.ToString("###0.00", FormatAndConstantModule.culture_enUS)
			seventhField = SystemObj.ITIRLink.Item(k).Transmitter.Altitude.ToString("######0.00", FormatAndConstantModule.culture_enUS)

			Call OutFile.Add(firstField.PadRight(15) & " " & secondField.PadLeft(10) & " " & thirdField.PadLeft(10) & " " & fourthField.PadLeft(10) & " " & fifthField.PadLeft(7) & " " & sixthField.PadLeft(7) & " " & seventhField.PadLeft(10))

			If SystemObj.ITIRLink.Item(k).isOneWay = False Then
				firstField = SystemObj.ITIRLink.Item(k).Receiver.PlayerID.Trim()
				secondField = SystemObj.ITIRLink.Item(k).Receiver.Position(0).ToString("######0.00", FormatAndConstantModule.culture_enUS)
				thirdField = SystemObj.ITIRLink.Item(k).Receiver.Position(1).ToString("######0.00", FormatAndConstantModule.culture_enUS)
				fourthField = SystemObj.ITIRLink.Item(k).Receiver.Position(2).ToString("######0.00", FormatAndConstantModule.culture_enUS)
				fifthField = SystemObj.ITIRLink.Item(k).Receiver.Longitude.ToString("###0.00", FormatAndConstantModule.culture_enUS)
				sixthField = SystemObj.ITIRLink.Item(k).Receiver.Latitude.ToString("###0.00", FormatAndConstantModule.culture_enUS)
				seventhField = SystemObj.ITIRLink.Item(k).Receiver.Altitude.ToString("######0.00", FormatAndConstantModule.culture_enUS)

				Call OutFile.Add(firstField.PadRight(15) & " " & secondField.PadLeft(10) & " " & thirdField.PadLeft(10) & " " & fourthField.PadLeft(10) & " " & fifthField.PadLeft(7) & " " & sixthField.PadLeft(7) & " " & seventhField.PadLeft(10))
			End If
		Next

		Call OutFile.Add("")

		' Short alias for the victim link used in the remaining sections. ITIRLinkObj is filled
		' from SystemObj.ITVRLink items below, not from ITIRLink.
		Dim VTVRLinkObj As LinkCls = SystemObj.VTVRLink
		Dim ITIRLinkObj As LinkCls


		' Every budget cell starts as a single space, so a row whose value is not set by the
		' branch taken still prints without a null string.
		Dim strPow As String = " "
		Dim strGtx As String = " "
		Dim strLfeed As String = " "
		Dim strLprop As String = " "
		Dim strGrx As String = " "
		Dim strdegrx As String = " "
		Dim strlosspol As String = " "
		Dim strlossmod As String = " "
		Dim CrthPwr12 As String = " "
		Dim SNR1 As String = " "
		Dim SNR2 As String = " "
		Dim strPownatx As String = " "
		Dim strGtxnatx As String = " "
		Dim strLpropnatx As String = " "
		Dim strGrxnatx As String = " "
		Dim I0 As String = " "
		Dim strcoord As String = " "
		Dim strlossmodnatx As String = " "
		Dim C0M As String = " "
		Dim EBNODB As String = " "

		' When interference is flagged, one budget block is written per interferer in ITVRLink,
		' with victim and interference values side by side. When it is not, a victim-only block is
		' written further down.
		If SystemObj.InterferenceEventFlag = True Then
			For m = 0 To SystemObj.ITVRLink.Count - 1
				ITIRLinkObj = SystemObj.ITVRLink.Item(m)
				' Victim cells in this branch are wrapped as five spaces, the value padded to 8,
				' then five spaces (18 characters), so they line up under the VICTIM LINK header.
				strPow = "     " & VTVRLinkObj.Transmitter.TXPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
				strGtx = "     " & VTVRLinkObj.TXGain.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
				strLfeed = "     " & VTVRLinkObj.Transmitter.FeederLoss.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
				strLprop = "     " & VTVRLinkObj.SpaceLoss.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
				strGrx = "     " & VTVRLinkObj.RXGain.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
				strdegrx = "     " & VTVRLinkObj.Receiver.FeederLoss.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
				strlossmod = "     " & VTVRLinkObj.Transmitter.EnvAttenuation.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "

				' Paired cells hold the carrier value and the data value, each padded to 8 with
				' two spaces between. In carrier-only mode the data half becomes a literal N/A.
				If isCarrierOnly = False Then
					strlosspol = VTVRLinkObj.Receiver.TechDegCarrierLoop.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & VTVRLinkObj.Receiver.TechDegDataLoop.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					' Modulation loss is printed as the negated modulation level; for example, a
					' CarrierLeveldB of -3.00 is shown as 3.00.
					CrthPwr12 = (-VTVRLinkObj.Transmitter.ModulationObj.CarrierLeveldB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & (-VTVRLinkObj.Transmitter.ModulationObj.DataLeveldB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					SNR1 = VTVRLinkObj.ReceivedCarrierPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & VTVRLinkObj.ReceivedDataPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					SNR2 = VTVRLinkObj.CarrierSNR.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & VTVRLinkObj.DataSNR.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					' The signal-to-interference cell is the victim received power minus this
					' interferer's interference power in dB; for example, -150.00 - (-165.00)
					' gives 15.00.
					I0 = (VTVRLinkObj.ReceivedCarrierPower - ITIRLinkObj.CarrierLoopIdB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & (VTVRLinkObj.ReceivedDataPower - ITIRLinkObj.DataLoopIdB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					strcoord = VTVRLinkObj.Receiver.CarrierNoiseLevel.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & VTVRLinkObj.Receiver.DataNoiseLevel.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
				ElseIf isCarrierOnly = True Then
					strlosspol = VTVRLinkObj.Receiver.TechDegCarrierLoop.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     N/A  "
					CrthPwr12 = (-VTVRLinkObj.Transmitter.ModulationObj.CarrierLeveldB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     N/A  "
					SNR1 = VTVRLinkObj.ReceivedCarrierPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     N/A  "
					SNR2 = VTVRLinkObj.CarrierSNR.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     N/A  "
					I0 = (VTVRLinkObj.ReceivedCarrierPower - ITIRLinkObj.CarrierLoopIdB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     N/A   "
					strcoord = VTVRLinkObj.Receiver.CarrierNoiseLevel.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     N/A  "
				End If
				' Only interferers with their own event flag set and isMultipleLink False get a
				' block. The header still numbers by position (m + 1), so if the second interferer
				' is filtered out, the blocks read N.1 and N.3.
				If SystemObj.ITVRLink.Item(m).InterferenceEventFlag = True And SystemObj.ITVRLink.Item(m).isMultipleLink = False Then
					strPownatx = "    " & ITIRLinkObj.Transmitter.TXPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
					strGtxnatx = "    " & ITIRLinkObj.TXGain.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
					strLpropnatx = "    " & ITIRLinkObj.SpaceLoss.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
					' strdegrx is rebuilt from the victim receiver's feeder loss, and row 159
					' prints this same cell in both the victim and the interference column.
					strdegrx = "     " & VTVRLinkObj.Receiver.FeederLoss.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
					strGrxnatx = "    " & ITIRLinkObj.RXGain.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     "
					' The interference column adds polarisation loss to environmental attenuation,
					' while the victim column at 116 shows environmental attenuation alone.
					strlossmodnatx = "    " & (ITIRLinkObj.Transmitter.EnvAttenuation + ITIRLinkObj.Transmitter.PolarisationLoss).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "      "
					If isCarrierOnly = False Then
						' Converts the interference fraction to dB as 10·log10; for example, 0.5
						' gives -3.01. A fraction of 0 gives negative infinity, and a negative
						' fraction gives NaN, and each is printed as such.
						C0M = (10 * Math.Log10(ITIRLinkObj.CarrierLoopIntFraction)).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & (10 * Math.Log10(ITIRLinkObj.DataLoopIntFraction)).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
						' Interference powers in dB; row 164 prints them in the interference
						' column of the received power row.
						EBNODB = ITIRLinkObj.CarrierLoopIdB.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & ITIRLinkObj.DataLoopIdB.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)

					ElseIf isCarrierOnly = True Then
						C0M = (10 * Math.Log10(ITIRLinkObj.CarrierLoopIntFraction)).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     N/A   "
						EBNODB = ITIRLinkObj.CarrierLoopIdB.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "     N/A   "
					End If
					' All rows of one interferer's block are written together here, so each block
					' reflects only the interferer at index m.
					Call OutFile.Add(" -----------------------------  LINK BUDGET ------------------------------")
					Call OutFile.Add(" INTERFERER N." & (m + 1).ToString)
					Call OutFile.Add("")
					Call OutFile.Add("                                        VICTIM LINK     INTERFERENCE LINK")
					Call OutFile.Add("                                       Carrier - Data    Carrier - Data  ")

					Call OutFile.Add("Transmitter power level     [dBW] " & strPow & "    " & strPownatx)
					Call OutFile.Add("Antenna gain towards Victim [dBi] " & strGtx & "    " & strGtxnatx)
					Call OutFile.Add("Victim tx feeder loss        [dB] " & strLfeed)
					Call OutFile.Add("Space loss towards victim    [dB] " & strLprop & "    " & strLpropnatx)
					Call OutFile.Add("Antenna gain towards tx     [dBi] " & strGrx & "    " & strGrxnatx)
					Call OutFile.Add("Victim rx feeder loss        [dB] " & strdegrx & "    " & strdegrx)
					Call OutFile.Add("Degradation in victim rx     [dB] " & strlosspol)
					Call OutFile.Add("Polar. and propag. losses    [dB] " & strlossmod & "    " & strlossmodnatx)
					Call OutFile.Add("Modulation loss              [dB] " & CrthPwr12)
					' Fractional interference belongs to the interference link only, so blank
					' space stands in for the victim column before C0M.
					Call OutFile.Add("Fractional interference      [dB]                       " & C0M)
					Call OutFile.Add("Received power levels       [dBW] " & SNR1 & "    " & EBNODB)
					Call OutFile.Add("Noise power in receiver     [dBW] " & strcoord)
					Call OutFile.Add("Signal-to-noise power ratio  [dB] " & SNR2)
					Call OutFile.Add("Signal-to-interference ratio [dB] " & I0)
				End If
			Next
		Else
			' Without interference events, a victim-only budget is written, but only while the
			' victim link is transmitting; otherwise no budget section appears at all.
			If SystemObj.VTVRLink.LinkTransmission = True Then
				' Padding in this branch differs from the interference branch (four leading
				' spaces, no trailing spaces on the first two cells), because only one column is
				' printed.
				strPow = "    " & VTVRLinkObj.Transmitter.TXPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
				strGtx = "    " & VTVRLinkObj.TXGain.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
				strLfeed = "    " & VTVRLinkObj.Transmitter.FeederLoss.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "      "
				strLprop = "    " & VTVRLinkObj.SpaceLoss.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "      "
				strGrx = "    " & VTVRLinkObj.RXGain.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "      "
				strdegrx = "    " & VTVRLinkObj.Receiver.FeederLoss.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "      "
				strlossmod = "    " & VTVRLinkObj.Transmitter.EnvAttenuation.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "      "
				If isCarrierOnly = False Then
					strlosspol = VTVRLinkObj.Receiver.TechDegCarrierLoop.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & VTVRLinkObj.Receiver.TechDegDataLoop.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					CrthPwr12 = (-VTVRLinkObj.Transmitter.ModulationObj.CarrierLeveldB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & (-VTVRLinkObj.Transmitter.ModulationObj.DataLeveldB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					SNR1 = VTVRLinkObj.ReceivedCarrierPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & VTVRLinkObj.ReceivedDataPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					SNR2 = VTVRLinkObj.CarrierSNR.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & VTVRLinkObj.DataSNR.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
					strcoord = VTVRLinkObj.Receiver.CarrierNoiseLevel.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "  " & VTVRLinkObj.Receiver.DataNoiseLevel.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8)
				ElseIf isCarrierOnly = True Then
					strlosspol = VTVRLinkObj.Receiver.TechDegCarrierLoop.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "    N/A   "
					CrthPwr12 = (-VTVRLinkObj.Transmitter.ModulationObj.CarrierLeveldB).ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "    N/A   "
					SNR1 = VTVRLinkObj.ReceivedCarrierPower.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "    N/A   "
					SNR2 = VTVRLinkObj.CarrierSNR.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "    N/A   "
					strcoord = VTVRLinkObj.Receiver.CarrierNoiseLevel.ToString("####0.00", FormatAndConstantModule.culture_enUS).PadLeft(8) & "    N/A   "
				End If

				Call OutFile.Add(" ----------------------------- LINK BUDGET -------------------------------")
				Call OutFile.Add("                                      VICTIM LINK    ")
				Call OutFile.Add("                                   Carrier - Data    ")

				Call OutFile.Add("Transmitter power level     [dBW] " & strPow)
				Call OutFile.Add("Antenna gain towards Victim [dBi] " & strGtx)
				Call OutFile.Add("Victim tx feeder loss        [dB] " & strLfeed)
				Call OutFile.Add("Space loss towards victim    [dB] " & strLprop)
				Call OutFile.Add("Antenna gain towards tx     [dBi] " & strGrx)
				Call OutFile.Add("Victim receiver feeder loss  [dB] " & strdegrx)
				Call OutFile.Add("Degradation in victim rx     [dB] " & strlosspol)
				Call OutFile.Add("Polar. and propag. losses    [dB] " & strlossmod)
				Call OutFile.Add("Modulation loss              [dB] " & CrthPwr12)
				Call OutFile.Add("Received power levels       [dBW] " & SNR1)
				Call OutFile.Add("Noise power in receiver     [dBW] " & strcoord)
				Call OutFile.Add("Signal-to-noise power ratio  [dB] " & SNR2)
			End If
		End If

		Call OutFile.Add("")

		' Range, Doppler and angle details are written only while the victim link is transmitting;
		' this also gates the interference-link details below.
		If VTVRLinkObj.LinkTransmission = True Then

			Call OutFile.Add(" --------------------------- VICTIM LINK INFO ----------------------------")
			Call OutFile.Add("Range:                " & VTVRLinkObj.RangeTXRX.ToString("######0.0000 km", FormatAndConstantModule.culture_enUS).PadLeft(15))
			Call OutFile.Add("Range Rate:           " & VTVRLinkObj.RangeRateTXRX.ToString("#######0.0000 km/s", FormatAndConstantModule.culture_enUS).PadLeft(15))
			Call OutFile.Add("Transmitter Frequency:" & VTVRLinkObj.TransmittedFrequency.ToString("##0.000000 GHz", FormatAndConstantModule.culture_enUS).PadLeft(15))
			Call OutFile.Add("Received Frequency:   " & VTVRLinkObj.ReceivedFrequency.ToString("##0.000000 GHz", FormatAndConstantModule.culture_enUS).PadLeft(15))
			Call OutFile.Add("Doppler:              " & VTVRLinkObj.Doppler.ToString("#######0.00 kHz", FormatAndConstantModule.culture_enUS).PadLeft(15))
			Call OutFile.Add("Doppler Rate:         " & VTVRLinkObj.DopplerRate.ToString("#######0.00 kHz/s", FormatAndConstantModule.culture_enUS).PadLeft(15))
			If VTVRLinkObj.isOneWay = False Then
				' Angles are converted from radians with 180/π before formatting; for example, 0.5
				' rad prints as 28.65 deg. The EC angles and cross angles appear only for a
				' two-way victim link.
				Call OutFile.Add("EC-VR-VT Angle:       " & (VTVRLinkObj.AngleECRXTX * (180 / Math.PI)).ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
			End If
			If VTVRLinkObj.isOneWay = False Then
				Call OutFile.Add("EC-VT-VR Angle:       " & (VTVRLinkObj.AngleECTXRX * (180 / Math.PI)).ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
			End If
			' The elevation row is chosen by which end of the victim link has PlayerType "ES". If
			' both ends are "ES", both rows appear, and elevations are printed without any radian
			' conversion.
			If VTVRLinkObj.Receiver.PlayerType = "ES" Then
				Call OutFile.Add("Elevation   :         " & VTVRLinkObj.TXElevationRX.ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
			End If
			If VTVRLinkObj.Transmitter.PlayerType = "ES" Then
				Call OutFile.Add("Elevation   :         " & VTVRLinkObj.RXElevationTX.ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
			End If
			If VTVRLinkObj.isOneWay = False Then
				Call OutFile.Add("VRVT cross angle:     " & (VTVRLinkObj.RXCrossAngle * (180 / Math.PI)).ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
			End If
			If VTVRLinkObj.isOneWay = False Then
				Call OutFile.Add("VTVR cross angle:     " & (VTVRLinkObj.TXCrossAngle * (180 / Math.PI)).ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
			End If

			Call OutFile.Add("")

			' Uses the same filter as the budget loop, so each detail block matches a budget block
			' with the same INTERF number.
			If SystemObj.InterferenceEventFlag = True Then
				For m = 0 To SystemObj.ITVRLink.Count - 1
					ITIRLinkObj = SystemObj.ITVRLink.Item(m)
					If ITIRLinkObj.InterferenceEventFlag = True And ITIRLinkObj.isMultipleLink = False Then
						Call OutFile.Add(" ------------------------- INTERFERENCE LINK INFO ------------------------")
						Call OutFile.Add("INTERF N." & (m + 1).ToString)
						Call OutFile.Add("")
						Call OutFile.Add("Range:                " & ITIRLinkObj.RangeTXRX.ToString("######0.0000 km", FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("Range Rate:           " & ITIRLinkObj.RangeRateTXRX.ToString("#######0.0000 km/s", FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("Transmitter Frequency:" & ITIRLinkObj.TransmittedFrequency.ToString("##0.000000 GHz", FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("Received Frequency:   " & ITIRLinkObj.ReceivedFrequency.ToString("##0.000000 GHz", FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("Doppler:              " & ITIRLinkObj.Doppler.ToString("#######0.00 kHz", FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("Doppler Rate:         " & ITIRLinkObj.DopplerRate.ToString("#######0.00 kHz/s", FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("EC-VR-IT Angle:       " & (ITIRLinkObj.AngleECRXTX * (180 / Math.PI)).ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("EC-IT-VR Angle:       " & (ITIRLinkObj.AngleECTXRX * (180 / Math.PI)).ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
						' The interferer's elevation rows are selected by the victim link's player
						' types, not by the interferer's own.
						If VTVRLinkObj.Receiver.PlayerType = "ES" Then
							Call OutFile.Add("Elevation   :         " & ITIRLinkObj.TXElevationRX.ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
						End If
						If VTVRLinkObj.Transmitter.PlayerType = "ES" Then
							Call OutFile.Add("Elevation   :         " & ITIRLinkObj.RXElevationTX.ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
						End If
						Call OutFile.Add("VRIT cross angle:     " & (ITIRLinkObj.RXCrossAngle * (180 / Math.PI)).ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("ITVR cross angle:     " & (ITIRLinkObj.TXCrossAngle * (180 / Math.PI)).ToString(degFormat, FormatAndConstantModule.culture_enUS).PadLeft(15))
						Call OutFile.Add("")
					End If
				Next
			End If

		End If

		' Every assessment cell defaults to N/A. In carrier-only mode the C/I and Es/(No+Io)
		' columns are never computed, so they keep this text.
		Dim TDV_MAX As String = "      N/A "
		Dim TDV_MAX_CI As String = "      N/A "
		Dim TDV_MAX_ESNO As String = "      N/A "
		Dim TDV_MAX_CANI As String = "      N/A "
		Dim TDV_CUR As String = "      N/A "
		Dim TDV_CUR_CI As String = "      N/A "
		Dim TDV_CUR_ESNO As String = "      N/A "
		Dim TDV_CUR_CANI As String = "      N/A "
		Dim TDV_EXC As String = "      N/A "
		Dim TDV_EXC_CI As String = "      N/A "
		Dim TDV_EXC_ESNO As String = "      N/A "
		Dim TDV_EXC_CANI As String = "      N/A "
		Dim NNN As String = "      N/A "
		Dim NNN_CI As String = "      N/A "
		Dim NNN_ESNO As String = "      N/A "
		Dim NNN_CANI As String = "      N/A "
		Dim TDV_CRIT As String = "      N/A "
		Dim TDV_CRIT_CI As String = "      N/A "
		Dim TDV_CRIT_ESNO As String = "      N/A "
		Dim TDV_CRIT_CANI As String = "      N/A "
		Dim TDV_LEV As String = "      N/A "
		Dim TDV_LEV_CI As String = "      N/A "
		Dim TDV_LEV_ESNO As String = "      N/A "
		Dim TDV_LEV_CANI As String = "      N/A "

		Dim NoIoValue As Double
		Dim CIValue As Double
		Dim CNIValue As Double
		Dim EsNoValue As Double

		' The current levels come from the first ITVRLink entry when results are not aggregated,
		' and from AggregatedMetrics when they are. In the non-aggregated case, Item(0) is read
		' unconditionally, so ITVRLink must hold at least one link.
		If ResultsStatisticsObj.isAggregated = False Then
			NoIoValue = SystemObj.ITVRLink.Item(0).NoverI
		End If

		If ResultsStatisticsObj.isAggregated = True Then
			NoIoValue = SystemObj.AggregatedMetrics.NoverI
		End If
		' Current margin is the obtained level minus the criterion; for example, a No/Io of 12.50
		' dB against a criterion of 10.00 dB gives 2.50 dB.
		Dim tdvcurNoIo As Double = NoIoValue - SystemObj.NoverICrit

		' Index 0 of MarginMin, TotalEvents and NumberOfBurst is the No/Io column; 1 is C/I, 2 is
		' Es/(No+Io) and 3 is Ca/(N+I). The maximum excess is the negated minimum margin; for
		' example, -4.20 prints as 4.20 dB.
		TDV_MAX = (-ResultsStatisticsObj.MarginMin(0)).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
		TDV_CRIT = (SystemObj.NoverICrit).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

		' The share of contact time not meeting the criterion comes from this ratio, and the %
		' format multiplies it by 100; for example, 3 / 200 prints as 1.5000%. VB's / is
		' floating-point, so a zero VTVRContact yields infinity or NaN rather than an exception.
		TDV_EXC = (ResultsStatisticsObj.TotalEvents(0) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000%", FormatAndConstantModule.culture_enUS)
		' The two trailing spaces in the format are literal, so event counts sit two characters
		' left of the right edge of their padded column.
		NNN = ResultsStatisticsObj.NumberOfBurst(0).ToString("######0  ", FormatAndConstantModule.culture_enUS)

		TDV_LEV = (NoIoValue).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

		' Both branches format the margin the same way; a negative margin simply keeps its minus
		' sign, for example -1.25 dB.
		If tdvcurNoIo > 0 Then
			TDV_CUR = (tdvcurNoIo).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
		Else
			TDV_CUR = (tdvcurNoIo).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
		End If

		' C/I uses the data-loop statistics at index 1 and is skipped entirely in carrier-only
		' mode.
		If isCarrierOnly = False Then
			If ResultsStatisticsObj.isAggregated = False Then
				CIValue = SystemObj.ITVRLink.Item(0).DoverI
			End If

			If ResultsStatisticsObj.isAggregated = True Then
				CIValue = SystemObj.AggregatedMetrics.DoverI
			End If
			Dim tdvcurCi As Double = CIValue - SystemObj.DoverICrit
			TDV_CRIT_CI = (SystemObj.DoverICrit).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

			TDV_MAX_CI = (-ResultsStatisticsObj.MarginMin(1)).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

			TDV_EXC_CI = (ResultsStatisticsObj.TotalEvents(1) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000%", FormatAndConstantModule.culture_enUS)
			NNN_CI = ResultsStatisticsObj.NumberOfBurst(1).ToString("######0  ", FormatAndConstantModule.culture_enUS)

			TDV_LEV_CI = (CIValue).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

			If tdvcurCi > 0 Then
				TDV_CUR_CI = (tdvcurCi).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
			Else
				TDV_CUR_CI = (tdvcurCi).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
			End If

		End If

		' Ca/(N+I) is computed in every mode, from the same source choice as No/Io.
		If ResultsStatisticsObj.isAggregated = False Then
			CNIValue = SystemObj.ITVRLink.Item(0).CoverNI
		End If

		If ResultsStatisticsObj.isAggregated = True Then
			CNIValue = SystemObj.AggregatedMetrics.CoverNI
		End If
		Dim tdvEsNoValue As Double = CNIValue - SystemObj.CoverNICrit

		TDV_CRIT_CANI = (SystemObj.CoverNICrit).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
		TDV_LEV_CANI = (CNIValue).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

		TDV_MAX_CANI = (-ResultsStatisticsObj.MarginMin(3)).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

		TDV_EXC_CANI = (ResultsStatisticsObj.TotalEvents(3) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000%", FormatAndConstantModule.culture_enUS)
		NNN_CANI = ResultsStatisticsObj.NumberOfBurst(3).ToString("######0  ", FormatAndConstantModule.culture_enUS)


		If tdvEsNoValue > 0 Then
			TDV_CUR_CANI = (tdvEsNoValue).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
		Else
			TDV_CUR_CANI = (tdvEsNoValue).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
		End If

		' Es/(No+Io) uses index 2 and, like C/I, is computed only when data values exist.
		If isCarrierOnly = False Then
			If ResultsStatisticsObj.isAggregated = False Then
				EsNoValue = SystemObj.ITVRLink.Item(0).EboverNoIo
			End If

			If ResultsStatisticsObj.isAggregated = True Then
				EsNoValue = SystemObj.AggregatedMetrics.EboverNoIo
			End If
			Dim tdvEo0NValue As Double = EsNoValue - SystemObj.EboverNoIoCrit

			TDV_CRIT_ESNO = (SystemObj.EboverNoIoCrit).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
			TDV_MAX_ESNO = (-ResultsStatisticsObj.MarginMin(2)).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

			TDV_EXC_ESNO = (ResultsStatisticsObj.TotalEvents(2) / ResultsStatisticsObj.VTVRContact).ToString("###0.0000%", FormatAndConstantModule.culture_enUS)
			NNN_ESNO = ResultsStatisticsObj.NumberOfBurst(2).ToString("######0  ", FormatAndConstantModule.culture_enUS)
			TDV_LEV_ESNO = (EsNoValue).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

			' Both branches print the Es/(No+Io) margin, whatever the sign of the No/Io margin.
			If tdvcurNoIo > 0 Then
				TDV_CUR_ESNO = (tdvEo0NValue).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
			Else
				TDV_CUR_ESNO = (tdvEo0NValue).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
			End If
		End If

		' Assessment rows use a 28-character label followed by four cells, each padded to 10 with
		' two spaces between, under the headers No/Io, C/I, Es/(No+Io) and Ca/(N+I).
		Call OutFile.Add(" ------------------------ INTERFERENCE ASSESSMENT ------------------------")
		Call OutFile.Add("                                No/Io        C/I    Es/(No+Io)    Ca/(N+I)")
		Call OutFile.Add("Objective Criterion         " & TDV_CRIT.PadLeft(10) & "  " & TDV_CRIT_CI.PadLeft(10) & "  " & TDV_CRIT_ESNO.PadLeft(10) & "  " & TDV_CRIT_CANI.PadLeft(10))

		' Current levels and margins are printed only when an interference event is flagged. The
		' criterion, maximum excess, not-met share and failure counts are printed in every case.
		If SystemObj.InterferenceEventFlag = True Then Call OutFile.Add("Obtained Current Levels     " & TDV_LEV.PadLeft(10) & "  " & TDV_LEV_CI.PadLeft(10) & "  " & TDV_LEV_ESNO.PadLeft(10) & "  " & TDV_LEV_CANI.PadLeft(10))
		If SystemObj.InterferenceEventFlag = True Then Call OutFile.Add("Obtained Current Margin     " & TDV_CUR.PadLeft(10) & "  " & TDV_CUR_CI.PadLeft(10) & "  " & TDV_CUR_ESNO.PadLeft(10) & "  " & TDV_CUR_CANI.PadLeft(10))

		Call OutFile.Add("")
		Call OutFile.Add("Maximum Criterion Excess    " & TDV_MAX.PadLeft(10) & "  " & TDV_MAX_CI.PadLeft(10) & "  " & TDV_MAX_ESNO.PadLeft(10) & "  " & TDV_MAX_CANI.PadLeft(10))

		Call OutFile.Add("Objective criterion not met " & TDV_EXC.PadLeft(10) & "  " & TDV_EXC_CI.PadLeft(10) & "  " & TDV_EXC_ESNO.PadLeft(10) & "  " & TDV_EXC_CANI.PadLeft(10))

		Call OutFile.Add("Number of Failure Events    " & NNN.PadLeft(10) & "  " & NNN_CI.PadLeft(10) & "  " & NNN_ESNO.PadLeft(10) & "  " & NNN_CANI.PadLeft(10))

		' BeginUpdate and EndUpdate batch the clear, the font change and all appends into one
		' document update. The text is cleared first, so the document holds only this report.
		Call RTFObj.RichEditControl1.Document.BeginUpdate()

		RTFObj.RichEditControl1.Document.Text = ""

		' A monospaced default font is needed for the padded columns to line up on screen.
		RTFObj.RichEditControl1.Document.DefaultCharacterProperties.FontName = "Courier New"
		RTFObj.RichEditControl1.Document.DefaultCharacterProperties.FontSize = 8
		' Each collected line is appended with a CRLF, in OutFile order.
		For j = 0 To OutFile.Count - 1
			Call RTFObj.RichEditControl1.Document.AppendText(OutFile.Item(j) & vbCrLf)
		Next
		Call RTFObj.RichEditControl1.Document.EndUpdate()

	End Sub

End Class
