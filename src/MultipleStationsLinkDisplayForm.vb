' Shows, in three grids, the per-station data of one multiple-station interfering link held in a
' SystemCls. initForm picks that link, builds the string columns of the geometry, budget and info
' tables and binds them to the grids. It then calls InitializeTablesRows, which adds one row per
' transmitter station: the geometry values are filled at once, while the budget and info rows get
' only their IDs. UpdateDisplay is called afterwards; it rebuilds the rows when another multiple
' link is chosen, then UpdateTables rewrites the budget and info cells from the link's
' MultipleLink entries by row position. Every cell is preformatted text in culture_enUS, so units
' are part of the values.
Imports System.Linq
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Public Class MultipleStationsLinkDisplayForm

#Region "Variables"
    ''' <summary>
    ''' Every column in these tables is a String column. Numbers are formatted into text with their
    ''' units before they are stored, so the grids compare and sort these cells as text.
    ''' </summary>
    Private TableGeometry As New DataTable
    Private TableBudget As New DataTable
    Private TableInfo As New DataTable

    Private SystemObj As SystemCls
    ''' <summary>
    ''' Index into SystemObj.ITVRLink of the link whose stations are shown. It stays 0 if initForm
    ''' finds no multiple link.
    ''' </summary>
    Private SelectedInterferer As Integer

#End Region

    Public Event closeEvent(ByVal windowname As String)

    ''' <summary>
    ''' Must run before UpdateDisplay, which reads SystemObj and the rows created here. The
    ''' SystemCls object is shared with the caller, so later changes to its links appear on the next
    ''' UpdateDisplay.
    ''' </summary>
    Sub initForm(ByRef _SystemObj As SystemCls)

        'checking selected interference
        SystemObj = _SystemObj

        ' When several links are flagged as multiple, the last one wins: with entries 1 and 3
        ' flagged, SelectedInterferer ends at 3.
        For i = 0 To SystemObj.ITVRLink.Count - 1
            If SystemObj.ITVRLink(i).isMultipleLink = True Then SelectedInterferer = i
        Next

        '*************************DATA TABLES SETUP*************************
        'Geometry table setup
        TableGeometry.Columns.Add("ID", GetType(String))
        TableGeometry.Columns.Add("X", GetType(String))
        TableGeometry.Columns.Add("Y", GetType(String))
        TableGeometry.Columns.Add("Z", GetType(String))
        TableGeometry.Columns.Add("Longitude", GetType(String))
        TableGeometry.Columns.Add("Latitude", GetType(String))
        TableGeometry.Columns.Add("Altitude", GetType(String))
        TableGeometry.Columns.Add("Azimuth", GetType(String))
        TableGeometry.Columns.Add("Elevation", GetType(String))

        GridControlGeometry.DataSource = TableGeometry

        ' PopulateColumns builds the grid columns from the table columns in the order they were
        ' added. InitializeTablesRows sizes columns by these positions.
        GridViewGeometry.PopulateColumns()

        'TableBudget setup
        TableBudget.Columns.Add("ID", GetType(String))
        TableBudget.Columns.Add("INTERFERENCE", GetType(String))
        TableBudget.Columns.Add("TX Power", GetType(String))
        TableBudget.Columns.Add("ITVR Gain", GetType(String))
        TableBudget.Columns.Add("Space Loss", GetType(String))
        TableBudget.Columns.Add("VR Feeder Loss", GetType(String))
        TableBudget.Columns.Add("VRIT Gain", GetType(String))
        TableBudget.Columns.Add("IT Pol. Losses", GetType(String))
        TableBudget.Columns.Add("Fract. Interf.", GetType(String))
        TableBudget.Columns.Add("Received Power", GetType(String))

        ' This column exists only for one-way or IFIC links. In the other case the carrier loop
        ' and data loop values share the Fract. Interf. and Received Power cells instead.
        If SystemObj.VTVRLink.isOneWay = True Or SystemObj.VTVRLink.Receiver.IFICflag = True Then
            TableBudget.Columns.Add("Interference density", GetType(String))
        End If

        GridControlBudget.DataSource = TableBudget

        GridViewBudget.PopulateColumns()

        'INFO TABLE SETUP
        TableInfo.Columns.Add("ID", GetType(String))
        TableInfo.Columns.Add("ITVR Range", GetType(String))
        TableInfo.Columns.Add("ITVR Range Rate", GetType(String))
        TableInfo.Columns.Add("ITVR Nominal Frequency", GetType(String))
        TableInfo.Columns.Add("ITVR Received Frequency", GetType(String))
        TableInfo.Columns.Add("ITVR Doppler", GetType(String))
        TableInfo.Columns.Add("ITVR Doppler Rate", GetType(String))
        TableInfo.Columns.Add("ECVRIT Angle", GetType(String))
        TableInfo.Columns.Add("ECITVR Angle", GetType(String))
        ' The Elevation column is decided once, from the VTVRLink receiver. UpdateTables writes
        ' Elevation per link, based on that link's own receiver type.
        If SystemObj.VTVRLink.Receiver.PlayerType = "ES" Then
            TableInfo.Columns.Add("Elevation", GetType(String))
        End If
        TableInfo.Columns.Add("VRIT Angle - Gain", GetType(String))
        TableInfo.Columns.Add("ITVR Angle - Gain", GetType(String))

        GridControlINFO.DataSource = TableInfo

        GridViewINFO.PopulateColumns()

        '************************DATA TABLES ROW SETUP******************************

        Call InitializeTablesRows()

    End Sub

    ''' <summary>
    ''' TableBudget and TableInfo must be empty on entry, because their rows are addressed by the
    ''' loop index i. initForm starts with empty tables, and UpdateDisplay clears them before
    ''' calling here.
    ''' </summary>
    Private Sub InitializeTablesRows()
        Dim row As DataRow

        Dim sel_link As LinkCls = SystemObj.ITVRLink(SelectedInterferer)

        ' Adds one row per station to all three tables, with 1-based IDs, so row i of each table
        ' belongs to station i. UpdateTables later fills budget and info row i from
        ' MultipleLink(i).
        For i = 0 To SystemObj.ITVRLink(SelectedInterferer).Transmitter.MultipleStations.Count - 1
            'for each multiple station a new row is added
            TableGeometry.Rows.Add()
            row = TableGeometry.Rows(TableGeometry.Rows.Count - 1)
            With sel_link.Transmitter.MultipleStations(i)
                row("ID") = (i + 1).ToString
                ' With en-US culture the decimal separator is a dot and the unit is literal text:
                ' a position of 1234.56 becomes "1234.6 km".
                row("X") = .Position(0).ToString("#########0.0 km", FormatAndConstantModule.culture_enUS)
                row("Y") = .Position(1).ToString("#########0.0 km", FormatAndConstantModule.culture_enUS)
                row("Z") = .Position(2).ToString("#########0.0 km", FormatAndConstantModule.culture_enUS)
                row("Longitude") = .Longitude.ToString("###0.0 °", FormatAndConstantModule.culture_enUS)
                row("Latitude") = .Latitude.ToString("###0.0 °", FormatAndConstantModule.culture_enUS)
                row("Altitude") = .Altitude.ToString("#########0.0 km", FormatAndConstantModule.culture_enUS)
                row("Azimuth") = .Azimuth.ToString("###0.0 °", FormatAndConstantModule.culture_enUS)
                row("Elevation") = .Elevation.ToString("###0.0 °", FormatAndConstantModule.culture_enUS)
            End With

            TableBudget.Rows.Add()

            TableBudget.Rows(i).Item("ID") = (i + 1).ToString

            TableInfo.Rows.Add()

            TableInfo.Rows(i).Item("ID") = (i + 1).ToString

        Next
        GridViewGeometry.Columns(0).Width = 30
        GridViewBudget.Columns(0).Width = 30
        GridViewINFO.Columns(0).Width = 30

        ' Positions 8 and 9 are Fract. Interf. and Received Power. In this two-way, non-IFIC case
        ' each holds two values joined by spaces, so both are widened.
        If SystemObj.VTVRLink.isOneWay = False And SystemObj.VTVRLink.Receiver.IFICflag = False Then
            GridViewBudget.Columns(9).Width = 150
        End If
        If SystemObj.VTVRLink.isOneWay = False And SystemObj.VTVRLink.Receiver.IFICflag = False Then
            GridViewBudget.Columns(8).Width = 110
        End If

        ' The title names the transmitter of the selected link, so it changes when UpdateDisplay
        ' rebuilds the rows for another link.
        LabelTitle.Text = sel_link.Transmitter.PlayerID

    End Sub


    Sub UpdateDisplay(ByVal SelectedInterferer_ As Integer)

        ' On a new selection of a multiple link the rows are rebuilt because the station count may
        ' differ; a single link has no stations, so the last multiple link stays shown. Clear
        ' drops only rows, so the conditional columns still follow the state at initForm.
        If SelectedInterferer_ <> SelectedInterferer AndAlso SystemObj.ITVRLink(SelectedInterferer_).isMultipleLink Then
            SelectedInterferer = SelectedInterferer_
            TableGeometry.Clear()
            TableBudget.Clear()
            TableInfo.Clear()
            Call InitializeTablesRows()
            Call UpdateTables()
        Else
            Call UpdateTables()
        End If

    End Sub

    ''' <summary>
    ''' Needs at least as many budget and info rows as MultipleLink entries, since each entry i is
    ''' written to Rows(i) by position.
    ''' </summary>
    Private Sub UpdateTables()

        Dim dummy As DataRow
        Dim sel_link As LinkCls

        ' These strings are declared outside the loop, so any value a branch left unset would
        ' carry over from the previous station. Each branch below therefore sets every budget
        ' string that is later written.
        Dim Ass_Loss_str As String = ""
        Dim TXPower_str As String = " ", TxGain_str As String = " ", Space_loss_str As String = " "
        Dim TXPolarization_str As String = " ", RxPolarization_str As String = " ", RxGain_str As String = " "
        Dim Pol_Losses_str As String = " ", Fract_Interf_str As String = " ", Received_PWR_str As String = " "
        Dim Interference_density_str As String = ""
        Dim AngleECTXRX_str As String = " ", AngleECRXTX_str As String = " "
        Dim ElevationTXRX_ES_str As String = " "
        Dim TransmittedFrequency_str As String = "", ReceivedFrequency_str As String = "", Doppler_str As String = "", DopplerRate_str As String = ""
        Dim RangeTXRX_str As String = "", RangeRateTXRX_str As String = ""
        Dim InterferenceActive_str As String = ""

        For i = 0 To SystemObj.ITVRLink(SelectedInterferer).MultipleLink.Count - 1
            sel_link = SystemObj.ITVRLink(SelectedInterferer).MultipleLink(i)
            ' An inactive link shows blanks and NONE in its budget row; an active link gets
            ' formatted values and ACTIVE.
            If sel_link.InterferenceEventFlag = True Then
                TXPower_str = sel_link.Transmitter.TXPower.ToString("###0.00 dBW", FormatAndConstantModule.culture_enUS)
                TxGain_str = sel_link.TXGain.ToString("#0.00 dBi", FormatAndConstantModule.culture_enUS)
                Space_loss_str = sel_link.SpaceLoss.ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
                Ass_Loss_str = sel_link.Receiver.FeederLoss.ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
                ' Angles are held in radians and shown in degrees: 0.5 rad times 180/π gives
                ' 28.6479, displayed as "28.6 °".
                TXPolarization_str = (sel_link.TXCrossAngle * (180 / Math.PI)).ToString("###0.0 °", FormatAndConstantModule.culture_enUS)
                RxGain_str = sel_link.RXGain.ToString("#0.00 dBi", FormatAndConstantModule.culture_enUS)
                ' The displayed loss is the sum of the transmitter's environmental attenuation and
                ' its polarisation loss, both in dB.
                Pol_Losses_str = (sel_link.Transmitter.EnvAttenuation + sel_link.Transmitter.PolarisationLoss).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)

                If SystemObj.VTVRLink.isOneWay = True Or SystemObj.VTVRLink.Receiver.IFICflag = True Then
                    ' A linear fraction is converted to dB with 10·log10: 0.5 gives -3.01 dB and 1
                    ' gives 0.00 dB, while a zero fraction gives negative infinity.
                    Fract_Interf_str = (10.0 * Math.Log10(sel_link.DataLoopIntFraction)).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
                    Received_PWR_str = (sel_link.DataLoopIdB).ToString("##0.000 dBW", FormatAndConstantModule.culture_enUS)
                Else

                    ' In the two-way, non-IFIC case the carrier loop and data loop values go into
                    ' one cell, carrier first, separated by spaces.
                    Fract_Interf_str = (10.0 * Math.Log10(sel_link.CarrierLoopIntFraction)).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS) & "    " & (10.0 * Math.Log10(sel_link.DataLoopIntFraction)).ToString("##0.00 dB", FormatAndConstantModule.culture_enUS)
                    Received_PWR_str = (sel_link.CarrierLoopIdB).ToString("##0.000 dBW", FormatAndConstantModule.culture_enUS) & "   " & (sel_link.DataLoopIdB).ToString("###0.00 dBW", FormatAndConstantModule.culture_enUS)
                End If

                If SystemObj.VTVRLink.isOneWay = True Or SystemObj.VTVRLink.Receiver.IFICflag = True Then
                    Interference_density_str = sel_link.Io.ToString("#####0.00 dBW/kHz", FormatAndConstantModule.culture_enUS)
                End If

                InterferenceActive_str = "ACTIVE"

            Else
                TXPower_str = " "
                TxGain_str = " "
                Space_loss_str = " "
                Ass_Loss_str = " "
                TXPolarization_str = " "
                RxGain_str = " "
                Pol_Losses_str = " "
                Fract_Interf_str = " "
                Received_PWR_str = " "
                If SystemObj.VTVRLink.isOneWay = True Or SystemObj.VTVRLink.Receiver.IFICflag = True Then
                    Interference_density_str = " "
                End If
                InterferenceActive_str = "NONE"

            End If

            'updating budget lines
            dummy = TableBudget.Rows(i)

            dummy.Item("ID") = (i + 1).ToString
            dummy.Item("TX Power") = TXPower_str
            dummy.Item("ITVR Gain") = TxGain_str
            dummy.Item("Space Loss") = Space_loss_str
            dummy.Item("VR Feeder Loss") = Ass_Loss_str
            dummy.Item("VRIT Gain") = RxGain_str
            dummy.Item("IT Pol. Losses") = Pol_Losses_str
            dummy.Item("Fract. Interf.") = Fract_Interf_str
            dummy.Item("Received Power") = Received_PWR_str
            ' Uses the same test that created the Interference density column in initForm.
            If SystemObj.VTVRLink.isOneWay = True Or SystemObj.VTVRLink.Receiver.IFICflag = True Then
                dummy.Item("Interference density") = Interference_density_str
            End If

            dummy("INTERFERENCE") = InterferenceActive_str

            dummy = TableInfo.Rows(i)

            ' Received frequency, Doppler and the cross angles are blanked for inactive links.
            ' Range, range rate, nominal frequency and the EC angles below are written for every
            ' link.
            If sel_link.InterferenceEventFlag = True Then
                ReceivedFrequency_str = sel_link.ReceivedFrequency.ToString("##0.000000 GHz", FormatAndConstantModule.culture_enUS)

                Doppler_str = sel_link.Doppler.ToString("#######0.00 kHz", FormatAndConstantModule.culture_enUS)
                DopplerRate_str = sel_link.DopplerRate.ToString("#######0.00 kHz/s", FormatAndConstantModule.culture_enUS)
                RxPolarization_str = (sel_link.RXCrossAngle * (180 / Math.PI)).ToString("###0.0 °", FormatAndConstantModule.culture_enUS)

                TXPolarization_str = (sel_link.TXCrossAngle * (180 / Math.PI)).ToString("###0.0 °", FormatAndConstantModule.culture_enUS)
                If sel_link.Receiver.PlayerType = "ES" Then ElevationTXRX_ES_str = sel_link.TXElevationRX.ToString("###0.0 °", FormatAndConstantModule.culture_enUS)

            Else
                ReceivedFrequency_str = " "

                Doppler_str = " "
                DopplerRate_str = " "
                RxPolarization_str = " "

                TXPolarization_str = " "
                If sel_link.Receiver.PlayerType = "ES" Then ElevationTXRX_ES_str = " "
            End If
            RangeTXRX_str = sel_link.RangeTXRX.ToString("#########0.0 km", FormatAndConstantModule.culture_enUS)

            RangeRateTXRX_str = sel_link.RangeRateTXRX.ToString("#########0.0 km/s", FormatAndConstantModule.culture_enUS)

            TransmittedFrequency_str = sel_link.TransmittedFrequency.ToString("##0.000000 GHz", FormatAndConstantModule.culture_enUS)

            AngleECRXTX_str = (sel_link.AngleECRXTX * (180 / Math.PI)).ToString("###0.0 °", FormatAndConstantModule.culture_enUS)
            AngleECTXRX_str = (sel_link.AngleECTXRX * (180 / Math.PI)).ToString("###0.0 °", FormatAndConstantModule.culture_enUS)

            If sel_link.Receiver.PlayerType = "ES" Then dummy.Item("Elevation") = ElevationTXRX_ES_str

            dummy.Item("ITVR Range") = RangeTXRX_str
            dummy.Item("ITVR Range Rate") = RangeRateTXRX_str
            dummy.Item("ITVR Nominal Frequency") = TransmittedFrequency_str
            dummy.Item("ITVR Received Frequency") = ReceivedFrequency_str

            dummy.Item("ITVR Doppler") = Doppler_str

            dummy.Item("ITVR Doppler Rate") = DopplerRate_str

            dummy.Item("ECVRIT Angle") = AngleECRXTX_str

            dummy.Item("ECITVR Angle") = AngleECTXRX_str

            ' The gain strings were set in the budget part of this same iteration, so these lines
            ' must stay after it. For an inactive link both halves of the cell are blank.
            dummy.Item("VRIT Angle - Gain") = RxPolarization_str & "   " & RxGain_str

            dummy.Item("ITVR Angle - Gain") = TXPolarization_str & "   " & TxGain_str
        Next

    End Sub

    ''' <summary>
    ''' Only raises closeEvent with the name "MULTIPLE"; closing or hiding the window is left to
    ''' whoever handles the event.
    ''' </summary>
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        RaiseEvent closeEvent("MULTIPLE")
    End Sub

End Class
