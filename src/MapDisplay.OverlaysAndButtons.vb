' Draws the simulation overlays on the map form and handles its toolbar buttons and check boxes.
' Link lines, horizon and elevation contours, and antenna or sensor footprints are built as
' DevExpress map lines or polylines. Each is added to its own item storage (LineOfSightStorage,
' ContourStorage, AntennaFootPrintStorage) and is gated by its own check box. Contours and
' footprints use the same method: points computed by MapProjectionModule are walked in order, the
' polyline is split wherever neighbouring points jump across the antimeridian or a pole, and the
' ring is closed back to its first point when possible. Button handlers set clear flags or raise
' the CloseEvent and Interaction events, and toggles redraw through UpdateMapDisplay only while
' the SingleStep button reads "CONTINUOS"; image and print output need SimulationObj.SingleStep,
' while BGExportImage does not check it.
Imports System.Math
Partial Public Class MapDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    '****************************************************************
    'DO NOT CHANGE NOTHING IN THIS INITIALIZATION BLOCK UNLESS YOU KNOW
    '****************************************************************
    '****************************************************************

    Public Delegate Sub CloseEventEventHandler(ByVal windoname As String)
    ''' <summary>
    ''' Interaction is raised below with one of the fixed strings "NEXT", "CONTINUOS" or "SINGLE
    ''' STEP", and CloseEvent is raised with "MAP", so listeners must compare against exactly these
    ''' strings.
    ''' </summary>
    Public Delegate Sub InteractionEventHandler(ByVal interactionName As String)

    ''' <summary>
    ''' Adds the line-of-sight overlay for one link, choosing what to draw by LinkType; nothing is
    ''' drawn unless ShowLink is checked, link types other than the three below draw nothing, and
    ''' every line goes into Me.LineOfSightStorage.
    ''' </summary>
    Private Sub UpdateLinkLineOfSight(ByVal LinkObj As LinkCls,
                                      ByVal LineOfSight As DevExpress.XtraMap.MapItemStorage)
        If ShowLink.Checked = True Then
            Select Case LinkObj.LinkType
                ' Victim link: drawn only for two-way links that are currently visible; light
                ' green means visible without transmission, dark green means the link is
                ' transmitting.
                Case "VTVR"
                    'plot A-B-C
                    If LinkObj.isOneWay Then Exit Sub
                    If LinkObj.LinkVisibility = False Then Exit Sub
                    Dim LineColor As Color = Color.LightGreen
                    If LinkObj.LinkTransmission = True Then LineColor = Color.DarkGreen
                    With Me.LineOfSightStorage.Items
                        .Add(New DevExpress.XtraMap.MapLine With {
                             .Point1 = New DevExpress.XtraMap.GeoPoint(LinkObj.Transmitter.Latitude, LinkObj.Transmitter.Longitude),
                             .Point2 = New DevExpress.XtraMap.GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude),
                             .Stroke = LineColor,
                             .StrokeWidth = SWline})
                    End With

                    Exit Sub
                ' Interfering link: drawn only when its transmitter is an EESS player or transmits
                ' continuously, otherwise the case ends with no line; the colour rule is the same
                ' as for VTVR.
                Case "ITIR"
                    If (LinkObj.Transmitter.PlayerType = "EESS" Or
                        LinkObj.Transmitter.TransmContinuos = True) Then
                        If LinkObj.LinkVisibility = False Then Exit Sub
                        Dim LineColor As Color = Color.LightGreen
                        If LinkObj.LinkTransmission = True Then LineColor = Color.DarkGreen
                        With Me.LineOfSightStorage.Items
                            .Add(New DevExpress.XtraMap.MapLine With {
                                         .Point1 = New DevExpress.XtraMap.GeoPoint(LinkObj.Transmitter.Latitude, LinkObj.Transmitter.Longitude),
                                         .Point2 = New DevExpress.XtraMap.GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude),
                                         .Stroke = LineColor,
                                         .StrokeWidth = SWline})
                        End With

                        Exit Sub
                    End If
                ' Interferer-to-victim link: drawn in red, and only while its interference flag is
                ' set.
                Case "ITVR"
                    If LinkObj.InterferenceEventFlag = True Then
                        'plot C-D
                        'example of link event manage
                        'HERE IS PLACED A BRUTEFORCE METHOD TO FINDF IF ONE OF THE MULTIPLE EXT-VR LINKS
                        'HAS GENERATE INTERFEARNCE IF YES ALL THE SET OF LINK IS CONSIDERED INTERFERED!
                        'THIS MEANS THAT THE PLAYER OF VICTIM IS IMPACTED!!
                        If LinkObj.isMultipleLink = False Then
                            Dim LineColor As Color = Color.Red
                            With Me.LineOfSightStorage.Items
                                .Add(New DevExpress.XtraMap.MapLine With {
                                                           .Point1 = New DevExpress.XtraMap.GeoPoint(LinkObj.Transmitter.Latitude, LinkObj.Transmitter.Longitude),
                                                           .Point2 = New DevExpress.XtraMap.GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude),
                                                           .Stroke = LineColor,
                                                           .StrokeWidth = SWline})
                            End With

                            Exit Sub
                        Else
                            'PLOT ALL THE INTERFERING LINKS!
                            For ij As Integer = 0 To LinkObj.MultipleLink.Count - 1
                                ' Each sub-link whose own interference flag is set gets a red line
                                ' from its own transmitter to the parent link's receiver, so
                                ' several interferers converge on one victim receiver; sub-links
                                ' without the flag are skipped.
                                If LinkObj.MultipleLink.Item(ij).InterferenceEventFlag = True Then
                                    Dim LineColor As Color = Color.Red
                                    With Me.LineOfSightStorage.Items
                                        .Add(New DevExpress.XtraMap.MapLine With {
                                                                   .Point1 = New DevExpress.XtraMap.GeoPoint(LinkObj.MultipleLink.Item(ij).Transmitter.Latitude, LinkObj.MultipleLink.Item(ij).Transmitter.Longitude),
                                                                   .Point2 = New DevExpress.XtraMap.GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude),
                                                                   .Stroke = LineColor,
                                                                   .StrokeWidth = SWline})
                                    End With

                                End If
                            Next
                        End If
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws visibility contours for both ends of a link. A SAT, EXT or GSO end gets its horizon
    ''' (elevation 0) when ShowHorizon is checked. When the other end is an ES player and
    ''' ShowElevation is checked, it also gets a second contour at that ES player's minimum
    ''' elevation. An EESS transmitter or a PS receiver gets only its horizon, and other types draw
    ''' nothing.
    ''' </summary>
    Private Sub UpdateLinkContour(ByVal LinkObj As LinkCls, ByVal ColorObjTX As Color, ByVal ColorObjRX As Color)
        Select Case LinkObj.Transmitter.PlayerType
            Case "SAT", "EXT", "GSO"
                If ShowHorizon.Checked = True Then
                    UpdateObjContour(LinkObj.Transmitter, ColorObjTX, 0)
                End If
                If (LinkObj.Receiver.PlayerType = "ES" And ShowElevation.Checked = True) Then
                    UpdateObjContour(LinkObj.Transmitter, ColorObjTX, LinkObj.Receiver.MinimumElevation)
                End If
            Case "EESS"
                If (ShowHorizon.Checked = True) Then
                    UpdateObjContour(LinkObj.Transmitter, ColorObjTX, 0)
                End If
        End Select
        Select Case LinkObj.Receiver.PlayerType
            Case "SAT", "EXT", "GSO"
                If ShowHorizon.Checked = True Then
                    UpdateObjContour(LinkObj.Receiver, ColorObjRX, 0)
                End If
                If (LinkObj.Transmitter.PlayerType = "ES" And ShowElevation.Checked = True) Then
                    UpdateObjContour(LinkObj.Receiver, ColorObjRX, LinkObj.Transmitter.MinimumElevation)
                End If
            Case "PS"
                If ShowHorizon.Checked = True Then
                    UpdateObjContour(LinkObj.Receiver, ColorObjRX, 0)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Builds one player's contour at the given elevation and adds it to ContourStorage, as one
    ''' polyline or as several pieces.
    ''' </summary>
    Private Sub UpdateObjContour(ByVal PlayerObj As PlayerCls, ByVal ColorObj As Color, ByVal Elevation As Double)
        Dim Points(,) As Double = Nothing
        ' CreateElevationsContour fills Points; the loop reads 360 rows, with latitude in column 0
        ' and longitude in column 1, so the array must have at least 360 rows.
        Call MapProjectionModule.CreateElevationsContour(PlayerObj.Altitude, PlayerObj.Longitude, PlayerObj.Latitude, Elevation, Points)
        Dim Contour As New DevExpress.XtraMap.MapPolyline With {.Stroke = ColorObj, .StrokeWidth = SWcontour}
        Dim lon As Double
        Dim lat As Double
        ' The previous-point values start at 0, so the first point is compared with (0, 0).
        Dim Pre_lon As Double
        Dim pre_lat As Double
        Dim SkipSegment As Boolean = False
        For i As Integer = 0 To 359
            lon = Points(i, 1)
            lat = Points(i, 0)
            'check if a line has to be skipped 
            If Abs(lon - Pre_lon) > 180 Then
                SkipSegment = True
            End If
            If Abs(lat - pre_lat) > 90 Then
                SkipSegment = True
            End If
            If SkipSegment = True Then
                ContourStorage.Items.Add(Contour)
                Contour = Nothing
                Contour = New DevExpress.XtraMap.MapPolyline With {.Stroke = ColorObj, .StrokeWidth = SWcontour}
                SkipSegment = False
            End If
            ' GeoPoint takes latitude first, the reverse of the order in which the two columns are
            ' read above.
            Contour.Points.Add(New DevExpress.XtraMap.GeoPoint(lat, lon))
            Pre_lon = lon
            pre_lat = lat
        Next
        ' Closing step: the first point is compared with the last one. If no break lies between
        ' them, the first point is appended to close the ring; otherwise the last piece is stored
        ' open.
        lon = Points(0, 1)
        lat = Points(0, 0)
        If Abs(lon - Pre_lon) > 180 Or Abs(lat - pre_lat) > 90 Then
            ContourStorage.Items.Add(Contour)
            Contour = Nothing

            Exit Sub
        End If
        Contour.Points.Add(New DevExpress.XtraMap.GeoPoint(lat, lon))
        ContourStorage.Items.Add(Contour)
        Contour = Nothing
    End Sub
    ''' <summary>
    ''' Footprint for SAT and EXT players only, drawn only while ShowAFootprint is checked.
    ''' AntennaFootprintComputation fills matching longitude and latitude lists from the player
    ''' position, beam centre, cone angle and antenna pointing. The lists are split and closed
    ''' exactly as in UpdateObjContour, and the pieces are added to AntennaFootPrintStorage.
    ''' </summary>
    Private Sub UpdateAntennaFootPrint(ByVal PlayerObj As PlayerCls, ByVal BeamCentre() As Double, ByVal ColorObj As Color, ByVal ConeAngle As Double)
        Try
            Dim lon As Double
            Dim lat As Double
            Dim Pre_lon As Double
            Dim pre_lat As Double
            Dim SkipSegment As Boolean = False

            Dim lon_list As New List(Of Double)
            Dim lat_list As New List(Of Double)
            'This code is to plot the footprint of satellite or space antenna an elevated one over the Earth
            If PlayerObj.PlayerType = "SAT" Or PlayerObj.PlayerType = "EXT" Then
                If ShowAFootprint.Checked Then
                    'this is plotted only if the visibility button is checked 
                    Call MapProjectionModule.AntennaFootprintComputation(PlayerObj.Position, BeamCentre, ConeAngle, PlayerObj.AntennaObj.PointingToEC, lon_list, lat_list)
                    Dim FootprintSet As New DevExpress.XtraMap.MapPolyline With {.Stroke = ColorObj, .StrokeWidth = SWcontour}
                    For i As Integer = 0 To lon_list.Count - 1
                        lon = lon_list(i)
                        lat = lat_list(i)
                        'check if a line has to be skipped 
                        If Abs(lon - Pre_lon) > 180 Then
                            SkipSegment = True
                        End If
                        If Abs(lat - pre_lat) > 90 Then
                            SkipSegment = True
                        End If
                        If SkipSegment = True Then
                            AntennaFootPrintStorage.Items.Add(FootprintSet)
                            FootprintSet = Nothing
                            FootprintSet = New DevExpress.XtraMap.MapPolyline With {.Stroke = ColorObj, .StrokeWidth = SWcontour}
                            SkipSegment = False
                        End If
                        FootprintSet.Points.Add(New DevExpress.XtraMap.GeoPoint(lat, lon))
                        Pre_lon = lon
                        pre_lat = lat
                    Next
                    ' With empty lists this index throws. The Catch below swallows that and every
                    ' other exception, so the method ends silently, and any pieces already added
                    ' stay on the map.
                    lon = lon_list(0)
                    lat = lat_list(0)
                    If Abs(lon - Pre_lon) > 180 Or Abs(lat - pre_lat) > 90 Then
                        AntennaFootPrintStorage.Items.Add(FootprintSet)
                        Exit Sub
                    End If
                    FootprintSet.Points.Add(New DevExpress.XtraMap.GeoPoint(lat, lon))
                    AntennaFootPrintStorage.Items.Add(FootprintSet)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same procedure as UpdateAntennaFootPrint, but for PS and EESS players, and it writes into
    ''' the same AntennaFootPrintStorage.
    ''' </summary>
    Private Sub UpdateSensorFootPrint(ByVal PlayerObj As PlayerCls, ByVal BeamCentre() As Double, ByVal ColorObj As Color, ByVal ConeAngle As Double)
        Try
            Dim lon As Double
            Dim lat As Double
            Dim Pre_lon As Double
            Dim pre_lat As Double
            Dim SkipSegment As Boolean = False

            Dim lon_list As New List(Of Double)
            Dim lat_list As New List(Of Double)
            'This code is to plot the footprint of satellite or space antenna an elevated one over the Earth
            If ConeAngle <= 0 Then ConeAngle = 1
            If PlayerObj.PlayerType = "PS" Or PlayerObj.PlayerType = "EESS" Then
                If ShowAFootprint.Checked = True Then
                    'this is plotted only if the visibility button is checked 
                    Call MapProjectionModule.AntennaFootprintComputation(PlayerObj.Position, BeamCentre, ConeAngle, PlayerObj.AntennaObj.PointingToEC, lon_list, lat_list)
                    Dim FootprintSet As New DevExpress.XtraMap.MapPolyline With {.Stroke = ColorObj, .StrokeWidth = SWcontour}
                    For i As Integer = 0 To lon_list.Count - 1
                        lon = lon_list(i)
                        lat = lat_list(i)
                        'check if a line has to be skipped 
                        If Abs(lon - Pre_lon) > 180 Then
                            SkipSegment = True
                        End If
                        If Abs(lat - pre_lat) > 90 Then
                            SkipSegment = True
                        End If
                        If SkipSegment = True Then
                            AntennaFootPrintStorage.Items.Add(FootprintSet)
                            FootprintSet = Nothing
                            FootprintSet = New DevExpress.XtraMap.MapPolyline With {.Stroke = ColorObj, .StrokeWidth = SWcontour}
                            SkipSegment = False
                        End If
                        FootprintSet.Points.Add(New DevExpress.XtraMap.GeoPoint(lat, lon))
                        Pre_lon = lon
                        pre_lat = lat
                    Next
                    lon = lon_list(0)
                    lat = lat_list(0)
                    If Abs(lon - Pre_lon) > 180 Or Abs(lat - pre_lat) > 90 Then
                        AntennaFootPrintStorage.Items.Add(FootprintSet)
                        Exit Sub
                    End If
                    FootprintSet.Points.Add(New DevExpress.XtraMap.GeoPoint(lat, lon))
                    AntennaFootPrintStorage.Items.Add(FootprintSet)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Only sets ClearSubtrackFlag; no map item is removed here and no redraw is started.
    ''' </summary>
    Private Sub ClearSubtrackButton_Click(sender As Object, e As EventArgs) Handles ClearSubtrackButton.Click
        ClearSubtrackFlag = True
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        RaiseEvent CloseEvent("MAP")
    End Sub

    Private Sub NextStep_Click(sender As Object, e As EventArgs) Handles NextStep.Click
        RaiseEvent Interaction("NEXT")
    End Sub

    ''' <summary>
    ''' Raises Interaction with the button's current caption. Any other caption raises nothing, so
    ''' these strings must match the caption exactly, including the spelling "CONTINUOS".
    ''' </summary>
    Private Sub SingleStep_Click(sender As Object, e As EventArgs) Handles SingleStep.Click
        If SingleStep.Text = "CONTINUOS" Then
            RaiseEvent Interaction("CONTINUOS")
        End If
        If SingleStep.Text = "SINGLE STEP" Then
            RaiseEvent Interaction("SINGLE STEP")
        End If
    End Sub

    ''' <summary>
    ''' This handler and ShowAFootprint_CheckedChanged both handle ShowAFootprint.CheckedChanged, so
    ''' each toggle runs both; this one only syncs the clear button and may redraw.
    ''' </summary>
    Private Sub ShowFootprint_CheckedChanged(sender As Object, e As EventArgs) Handles ShowAFootprint.CheckedChanged
        If Not ShowAFootprint.Checked Then
            Me.AClearFootprint.Enabled = False
        End If
        If ShowAFootprint.Checked Then
            Me.AClearFootprint.Enabled = True
        End If
        ' The immediate redraw happens only while SingleStep reads "CONTINUOS"; in any other state
        ' nothing is redrawn here.
        If SingleStep.Text = "CONTINUOS" Then
            Call UpdateMapDisplay()
        End If
    End Sub


    ''' <summary>
    ''' Unchecking also sets ClearSubtrackFlag, the same request the clear button makes, and the
    ''' clear button is disabled while the track is hidden.
    ''' </summary>
    Private Sub ShowSubTrack_CheckedChanged(sender As Object, e As EventArgs) Handles ShowSubTrack.CheckedChanged
        If Not ShowSubTrack.Checked Then
            ClearSubtrackFlag = True
            Me.ClearSubtrackButton.Enabled = False
        End If
        If ShowSubTrack.Checked Then
            Me.ClearSubtrackButton.Enabled = True
        End If
        If SingleStep.Text = "CONTINUOS" Then
            Call UpdateMapDisplay()
        End If
    End Sub

    Private Sub ShowLink_CheckedChanged(sender As Object, e As EventArgs) Handles ShowLink.CheckedChanged
        If SingleStep.Text = "CONTINUOS" Then
            Call UpdateMapDisplay()
        End If
    End Sub

    Private Sub ShowHorizon_CheckedChanged(sender As Object, e As EventArgs) Handles ShowHorizon.CheckedChanged
        If SingleStep.Text = "CONTINUOS" Then
            Call UpdateMapDisplay()
        End If
    End Sub

    Private Sub ShowElevation_CheckedChanged(sender As Object, e As EventArgs) Handles ShowElevation.CheckedChanged
        If SingleStep.Text = "CONTINUOS" Then
            Call UpdateMapDisplay()
        End If
    End Sub

    ''' <summary>
    ''' Sets the status banner text and colour from the system state, and the first match wins. An
    ''' ongoing interference (dark red) outranks everything else. Otherwise the victim link is
    ''' reported as visible without transmission (light green), transmitting (dark green) or not
    ''' visible (dark orange).
    ''' </summary>
    Private Sub UpdateLabelINFO()
        If SimulationObj.SystemObj.InterferenceEventFlag = True Then
            LCStatus.Text = "INTERFERENCE ON GOING"
            LCStatus.BackColor = Color.DarkRed
            Exit Sub
        End If
        If SimulationObj.SystemObj.InterferenceEventFlag = False Then
            If SimulationObj.SystemObj.VTVRLink.LinkVisibility = True Then
                If SimulationObj.SystemObj.VTVRLink.LinkTransmission = False Then
                    LCStatus.Text = "VICTIM TX is VISIBLE by VICTIM RX  - NO TRANSMISSION"
                    LCStatus.BackColor = Color.LightGreen
                    Exit Sub
                Else
                    If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True Then
                        LCStatus.Text = "VICTIM TX is TRANSMITTING to VICTIM RX - NO INTERFERENCE"
                        LCStatus.BackColor = Color.DarkGreen
                        Exit Sub
                    End If
                End If
            ElseIf SimulationObj.SystemObj.VTVRLink.LinkVisibility = False Then
                LCStatus.Text = "VICTIM TX is NOT VISIBLE by VICTIM RX"
                LCStatus.BackColor = Color.DarkOrange
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other handler on this event, unchecking here also sets ClearAntennaFootprintFlag.
    ''' </summary>
    Private Sub ShowAFootprint_CheckedChanged(sender As Object, e As EventArgs) Handles ShowAFootprint.CheckedChanged
        If Not ShowAFootprint.Checked Then
            ClearAntennaFootprintFlag = True
            Me.AClearFootprint.Enabled = False
        End If
        If ShowAFootprint.Checked Then
            Me.AClearFootprint.Enabled = True
        End If
        If SingleStep.Text = "CONTINUOS" Then
            Call UpdateMapDisplay()
        End If
    End Sub

    ''' <summary>
    ''' Sets ClearAntennaFootprintFlag and, in the same caption state as the toggles, redraws at
    ''' once.
    ''' </summary>
    Private Sub AClearFootprint_Click(sender As Object, e As EventArgs) Handles AClearFootprint.Click
        ClearAntennaFootprintFlag = True
        If SingleStep.Text = "CONTINUOS" Then
            Call UpdateMapDisplay()
        End If
    End Sub

    Private Sub ShowPlayerID_CheckedChanged(sender As Object, e As EventArgs) Handles ShowPlayerID.CheckedChanged
        ' ChangeIDview is set on every toggle, before the redraw, even when no redraw follows.
        ChangeIDview = True
        If SingleStep.Text = "CONTINUOS" Then
            Call UpdateMapDisplay()
        End If
    End Sub

    ''' <summary>
    ''' Exports the map as a PNG, but only when the simulation is in single-step mode.
    ''' </summary>
    Private Sub Image_Click(sender As Object, e As EventArgs) Handles Image.Click
        If SimulationObj.SingleStep Then
            ' The file name is built from the setup name and the step number; for example, setup
            ' "Run1" at iStep 12 gives Run1_Map_12.png inside OutputFolderPath, so exporting the
            ' same step twice targets the same path.
            Dim Path As String = SimulationObj.OutputFolderPath + "\" + SimulationObj.SetupName + "_Map_" + SimulationObj.iStep.ToString + ".png"
            Try
                MapSubTrack.ExportToImage(Path, Drawing.Imaging.ImageFormat.Png)
                Dim Popup_Message As New MsgPopUp_ExportFile
                Popup_Message.addFile(Path)
                Popup_Message.ShowDialog()
                Popup_Message.Dispose()
            Catch ex As Exception
                ' Any failure, whether in the export or in the success popup, shows this generic
                ' message without the exception details.
                Dim Popup_Message_Error As New MsgPopUp("EXPORT FAILED!")
                Popup_Message_Error.ShowDialog()
                Popup_Message_Error.Dispose()
            End Try
        End If
    End Sub

    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print.Click
        ' Print preview opens only in single-step mode, and any exception it throws is ignored.
        If SimulationObj.SingleStep Then
            Try
                MapSubTrack.ShowRibbonPrintPreview()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike Image_Click, this exports without checking single-step mode and without a Try, so
    ''' export errors reach the caller; the file name follows the same pattern.
    ''' </summary>
    Public Sub BGExportImage()
        Dim ShortFile As String = SimulationObj.SetupName + "_Map_" + SimulationObj.iStep.ToString + ".png"
        ' Forcing these boxes on runs their CheckedChanged handlers whenever the state actually
        ' changes, which can set ChangeIDview and redraw before the export; the boxes stay checked
        ' afterwards.
        Me.ShowPlayerID.Checked = True
        Me.ShowHorizon.Checked = True
        MapSubTrack.ExportToImage((SimulationObj.OutputFolderPath + "\" + ShortFile), Drawing.Imaging.ImageFormat.Png)
    End Sub

End Class
