' Rebuilds the map's drawn layers on each display refresh from the simulation's link objects:
' player markers, subtrack points, lines of sight, contours, and antenna and sensor footprints.
' UpdateMapDisplay drives the refresh. It opens a batch update on each item storage and clears the
' storages that are redrawn every time. It then calls the per-link helpers for the VTVR link and
' for each interferer link, and closes the batches. The form flags ChangeIDview, ClearSubtrackFlag
' and ClearAntennaFootprintFlag decide which storages get cleared, and they are reset at the end,
' so each one acts for a single refresh. InitMultiplePlayersPosition and InitRS2017 only add items
' and never clear their storages.
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraMap
Imports DevExpress.Map
Imports System.Resources


Partial Public Class MapDisplay
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Every BeginUpdate opened here is matched by an EndUpdate before returning. ESPositionStorage
    ''' is opened and closed under the same ChangeIDview test, so that flag must not change between
    ''' those two points; UpdatePlayersPosition only reads it.
    ''' </summary>
    Sub UpdateMapDisplay()

        UpdateLabelINFO()

        ' Only the VTVR trail length is checked, but the flag clears every subtrack storage,
        ' interferers included. For example, with MaxSubTrackPoints = 500 and 501 stored points,
        ' the flag becomes True and all trails restart this refresh.
        If VTVRSubTrackStorage.Items.Count > MaxSubTrackPoints Then ClearSubtrackFlag = True

        ' Rendering stays suspended until every storage batch below has been closed.
        MapSubTrack.SuspendRender()

        PositionStorage.Items.BeginUpdate()
        ' Markers for moving players are rebuilt from nothing on every refresh, while subtrack
        ' points accumulate.
        PositionStorage.Items.Clear()

        ' ES-type markers are cleared and re-added only when ChangeIDview is set. Otherwise the
        ' previous markers stay, and UpdatePlayersPosition adds none for those player types.
        If ChangeIDview Then
            ESPositionStorage.Items.BeginUpdate()
            ESPositionStorage.Items.Clear()
        End If

        ' The VTVR link is passed index 0, and interferers are passed 1 through N, which feeds
        ' their label numbering.
        UpdatePlayersPosition(SimulationObj.SystemObj.VTVRLink, 0)

        VTVRSubTrackStorage.Items.BeginUpdate()
        ' Subtrack points persist across refreshes and are removed only when ClearSubtrackFlag is
        ' set.
        If ClearSubtrackFlag Then
            VTVRSubTrackStorage.Items.Clear()
        End If

        UpdateLinkSubTrack(SimulationObj.SystemObj.VTVRLink, VTVRSubTrackStorage, ColorVT, ColorVR)
        VTVRSubTrackStorage.Items.EndUpdate()

        ' This batch stays open through the interferer loop, because that loop adds ITIR and ITVR
        ' lines to the same storage.
        LineOfSightStorage.Items.BeginUpdate()
        LineOfSightStorage.Items.Clear()
        UpdateLinkLineOfSight(SimulationObj.SystemObj.VTVRLink, LineOfSightStorage)

        ' This batch is also left open for the contours the interferer loop adds.
        ContourStorage.Items.BeginUpdate()
        ContourStorage.Items.Clear()
        UpdateLinkContour(SimulationObj.SystemObj.VTVRLink, ColorVT, ColorVR)

        AntennaFootPrintStorage.Items.BeginUpdate()
        ' While AKeepTrack is checked, footprints accumulate across refreshes unless
        ' ClearAntennaFootprintFlag forces one clear.
        If Not AKeepTrack.Checked Then AntennaFootPrintStorage.Items.Clear()
        If ClearAntennaFootprintFlag Then AntennaFootPrintStorage.Items.Clear()
        ' Each end's footprint is given the opposite end's position, and the angle is read from
        ' the AntennaAngle text box through TextBoxToDouble on every call.
        UpdateAntennaFootPrint(SimulationObj.SystemObj.VTVRLink.Receiver, SimulationObj.SystemObj.VTVRLink.Transmitter.Position, ColorVR, TextBoxToDouble(AntennaAngle.Text))
        UpdateAntennaFootPrint(SimulationObj.SystemObj.VTVRLink.Transmitter, SimulationObj.SystemObj.VTVRLink.Receiver.Position, ColorVT, TextBoxToDouble(AntennaAngle.Text))

        ' The receiver's sensor footprint uses FakeTXPosition and is drawn dark green when
        ' LinkTransmission is True.
        If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True Then
            UpdateSensorFootPrint(SimulationObj.SystemObj.VTVRLink.Receiver, SimulationObj.SystemObj.VTVRLink.Receiver.FakeTXPosition, Color.DarkGreen, TextBoxToDouble(AntennaAngle.Text))
        End If

        ' With the previous test, this covers the False case in dark red, so exactly one sensor
        ' footprint is added per refresh.
        If SimulationObj.SystemObj.VTVRLink.LinkTransmission = False Then
            UpdateSensorFootPrint(SimulationObj.SystemObj.VTVRLink.Receiver, SimulationObj.SystemObj.VTVRLink.Receiver.FakeTXPosition, Color.DarkRed, TextBoxToDouble(AntennaAngle.Text))
        End If

        ' With NumberofInterferer at 0 the loop body never runs. Interferer i uses ITIRLink(i),
        ' ITVRLink(i), ITIRSubTrackStorage(i) and getColor(i) for both ends.
        For i As Integer = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

            ' Passing i + 1 makes the first interferer's labels IT1 and IR1 when there is more
            ' than one interferer.
            UpdatePlayersPosition(SimulationObj.SystemObj.ITIRLink(i), i + 1)

            ITIRSubTrackStorage(i).Items.BeginUpdate()
            If ClearSubtrackFlag Then
                ITIRSubTrackStorage(i).Items.Clear()
            End If

            ' Both ends of an interferer trail share one color.
            UpdateLinkSubTrack(SimulationObj.SystemObj.ITIRLink(i), ITIRSubTrackStorage(i), getColor(i), getColor(i))
            ITIRSubTrackStorage(i).Items.EndUpdate()

            UpdateLinkLineOfSight(SimulationObj.SystemObj.ITIRLink(i), LineOfSightStorage)
            ' The ITVR link contributes only a line of sight here, with no markers, trail or
            ' contour.
            UpdateLinkLineOfSight(SimulationObj.SystemObj.ITVRLink(i), LineOfSightStorage)

            ' The interferer transmitter's sensor footprint uses FakeRXPosition and is always dark
            ' green, whatever the link's transmission state.
            UpdateSensorFootPrint(SimulationObj.SystemObj.ITIRLink(i).Transmitter, SimulationObj.SystemObj.ITIRLink(i).Transmitter.FakeRXPosition, Color.DarkGreen, TextBoxToDouble(AntennaAngle.Text))

            UpdateLinkContour(SimulationObj.SystemObj.ITIRLink(i), getColor(i), getColor(i))
        Next

        ' These close the batches opened before the loop, after every link has added its items.
        ContourStorage.Items.EndUpdate()
        LineOfSightStorage.Items.EndUpdate()

        AntennaFootPrintStorage.Items.EndUpdate()
        PositionStorage.Items.EndUpdate()

        MapSubTrack.ResumeRender()
        ' Resetting both flags limits each forced clear to one refresh.
        ClearAntennaFootprintFlag = False
        ClearSubtrackFlag = False
        ' The ES batch is closed under the same condition that opened it. ChangeIDview is then
        ' reset, so ES markers stay frozen until the flag is set again.
        If ChangeIDview Then
            ESPositionStorage.Items.EndUpdate()
            ChangeIDview = False
        End If

    End Sub

    ''' <summary>
    ''' Adds one marker per entry of MultipleLink at that entry's transmitter location, then a blue
    ''' rectangle built from the main transmitter's latitude and longitude bounds. Nothing is
    ''' cleared, so each call adds another full set of items.
    ''' </summary>
    Private Sub InitMultiplePlayersPosition(LinkObj As LinkCls)

        Dim MapCustomElement1 As MapCustomElement

        For i As Integer = 0 To LinkObj.MultipleLink.Count - 1

            MapCustomElement1 = New MapCustomElement()

            MapCustomElement1.Location = New GeoPoint(LinkObj.MultipleLink(i).Transmitter.Latitude, LinkObj.MultipleLink(i).Transmitter.Longitude)

            ' The icon comes from the parent link's transmitter type and link type, so every
            ' marker added in this loop gets the same image.
            MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Transmitter.PlayerType, LinkObj.LinkType)

            MultiplePositionStorage.Items.Add(MapCustomElement1)

        Next

        ' These four segments trace lower-left, upper-left, upper-right, lower-right and back to
        ' lower-left, closing the rectangle.
        MultiplePositionStorage.Items.Add(New MapLine() With {.Point1 = New GeoPoint(LinkObj.Transmitter.LatitudeLower, LinkObj.Transmitter.LongitudeLeft), .Point2 = New GeoPoint(LinkObj.Transmitter.LatitudeUpper, LinkObj.Transmitter.LongitudeLeft), .Stroke = Color.Blue, .StrokeWidth = 1})
        MultiplePositionStorage.Items.Add(New MapLine() With {.Point1 = New GeoPoint(LinkObj.Transmitter.LatitudeUpper, LinkObj.Transmitter.LongitudeLeft), .Point2 = New GeoPoint(LinkObj.Transmitter.LatitudeUpper, LinkObj.Transmitter.LongitudeRight), .Stroke = Color.Blue, .StrokeWidth = 1})
        MultiplePositionStorage.Items.Add(New MapLine() With {.Point1 = New GeoPoint(LinkObj.Transmitter.LatitudeUpper, LinkObj.Transmitter.LongitudeRight), .Point2 = New GeoPoint(LinkObj.Transmitter.LatitudeLower, LinkObj.Transmitter.LongitudeRight), .Stroke = Color.Blue, .StrokeWidth = 1})
        MultiplePositionStorage.Items.Add(New MapLine() With {.Point1 = New GeoPoint(LinkObj.Transmitter.LatitudeLower, LinkObj.Transmitter.LongitudeRight), .Point2 = New GeoPoint(LinkObj.Transmitter.LatitudeLower, LinkObj.Transmitter.LongitudeLeft), .Stroke = Color.Blue, .StrokeWidth = 1})

    End Sub

    ''' <summary>
    ''' Draws the receiver's latitude and longitude bounds as a green-yellow rectangle in RS2017,
    ''' using the same corner order as InitMultiplePlayersPosition. Items are only added, never
    ''' removed.
    ''' </summary>
    Private Sub InitRS2017(LinkObj As LinkCls)

        RS2017.Items.Add(New MapLine() With {.Point1 = New GeoPoint(LinkObj.Receiver.LatitudeLower, LinkObj.Receiver.LongitudeLeft), .Point2 = New GeoPoint(LinkObj.Receiver.LatitudeUpper, LinkObj.Receiver.LongitudeLeft), .Stroke = Color.GreenYellow, .StrokeWidth = 1})
        RS2017.Items.Add(New MapLine() With {.Point1 = New GeoPoint(LinkObj.Receiver.LatitudeUpper, LinkObj.Receiver.LongitudeLeft), .Point2 = New GeoPoint(LinkObj.Receiver.LatitudeUpper, LinkObj.Receiver.LongitudeRight), .Stroke = Color.GreenYellow, .StrokeWidth = 1})
        RS2017.Items.Add(New MapLine() With {.Point1 = New GeoPoint(LinkObj.Receiver.LatitudeUpper, LinkObj.Receiver.LongitudeRight), .Point2 = New GeoPoint(LinkObj.Receiver.LatitudeLower, LinkObj.Receiver.LongitudeRight), .Stroke = Color.GreenYellow, .StrokeWidth = 1})
        RS2017.Items.Add(New MapLine() With {.Point1 = New GeoPoint(LinkObj.Receiver.LatitudeLower, LinkObj.Receiver.LongitudeRight), .Point2 = New GeoPoint(LinkObj.Receiver.LatitudeLower, LinkObj.Receiver.LongitudeLeft), .Stroke = Color.GreenYellow, .StrokeWidth = 1})

    End Sub

    ''' <summary>
    ''' Adds a marker for each end of the link, chosen by link type and then by player type. Players
    ''' of moving types go to PositionStorage on every call. ES, GSO, FSS and RADAR players go to
    ''' ESPositionStorage only while ChangeIDview is True, matching the clear done in
    ''' UpdateMapDisplay. Link types other than VTVR and ITIR, and player types not listed, add no
    ''' marker. The index i is used only in ITIR labels.
    ''' </summary>
    Private Sub UpdatePlayersPosition(LinkObj As LinkCls, i As Integer)

        Dim PlayerName As String
        PlayerName = ""

        Dim MapCustomElement1 As MapCustomElement

        Select Case LinkObj.LinkType

            Case "VTVR"

                Select Case LinkObj.Transmitter.PlayerType

                    Case "SAT", "EXT"

                        PlayerName = "VT"
                        ' The label is "VT", or "VT - " followed by the player ID when
                        ' ShowPlayerID is checked.
                        If ShowPlayerID.Checked Then PlayerName = "VT - " & LinkObj.Transmitter.PlayerID

                        MapCustomElement1 = New MapCustomElement()
                        MapCustomElement1.Location = New GeoPoint(LinkObj.Transmitter.Latitude, LinkObj.Transmitter.Longitude)
                        MapCustomElement1.Text = PlayerName

                        MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Transmitter.PlayerType, LinkObj.LinkType)
                        PositionStorage.Items.Add(MapCustomElement1)

                    Case "ES", "GSO"

                        If ChangeIDview = True Then
                            PlayerName = "VT"
                            If ShowPlayerID.Checked Then PlayerName += " - " & LinkObj.Transmitter.PlayerID

                            MapCustomElement1 = New MapCustomElement()
                            MapCustomElement1.Location = New GeoPoint(LinkObj.Transmitter.Latitude, LinkObj.Transmitter.Longitude)
                            MapCustomElement1.Text = PlayerName

                            MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Transmitter.PlayerType, LinkObj.LinkType)
                            ESPositionStorage.Items.Add(MapCustomElement1)
                        End If

                End Select

                Select Case LinkObj.Receiver.PlayerType

                    ' The receiver branch accepts more moving types than the transmitter branch,
                    ' so PS and airborne receivers get a marker in PositionStorage.
                    Case "SAT", "EXT", "PS", "AIRPLANE", "AIRBORNE"

                        PlayerName = "VR"
                        If ShowPlayerID.Checked Then PlayerName = "VR - " & LinkObj.Receiver.PlayerID

                        MapCustomElement1 = New MapCustomElement()
                        MapCustomElement1.Location = New GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude)
                        MapCustomElement1.Text = PlayerName

                        MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Receiver.PlayerType, LinkObj.LinkType)
                        PositionStorage.Items.Add(MapCustomElement1)

                    Case "ES", "FSS", "RADAR", "GSO"

                        If ChangeIDview = True Then
                            PlayerName = "VR"
                            If ShowPlayerID.Checked Then PlayerName += " - " & LinkObj.Receiver.PlayerID

                            MapCustomElement1 = New MapCustomElement()
                            MapCustomElement1.Location = New GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude)
                            MapCustomElement1.Text = PlayerName

                            MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Receiver.PlayerType, LinkObj.LinkType)
                            ESPositionStorage.Items.Add(MapCustomElement1)
                        End If

                End Select

            Case "ITIR"

                Select Case LinkObj.Receiver.PlayerType

                    Case "SAT", "EXT"

                        ' With several interferers the index is appended, so i = 2 gives "IR2", or
                        ' "IR2 - " followed by the ID. With exactly one interferer the label is
                        ' plain "IR". With zero neither test matches, and the name keeps its
                        ' earlier value.
                        If SimulationObj.SystemObj.NumberofInterferer > 1 Then PlayerName = "IR" & i.ToString
                        If SimulationObj.SystemObj.NumberofInterferer = 1 Then PlayerName = "IR"
                        If ShowPlayerID.Checked Then
                            If SimulationObj.SystemObj.NumberofInterferer > 1 Then PlayerName = "IR" & i.ToString & " - " & LinkObj.Receiver.PlayerID
                            If SimulationObj.SystemObj.NumberofInterferer = 1 Then PlayerName = "IR - " & LinkObj.Receiver.PlayerID
                        End If

                        MapCustomElement1 = New MapCustomElement()
                        MapCustomElement1.Location = New GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude)
                        MapCustomElement1.Text = PlayerName

                        MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Receiver.PlayerType, LinkObj.LinkType)
                        PositionStorage.Items.Add(MapCustomElement1)

                    Case "ES", "GSO"

                        ' The naming follows the moving-player case, but the marker is added only
                        ' when ES markers are being rebuilt.
                        If ChangeIDview = True Then
                            If SimulationObj.SystemObj.NumberofInterferer > 1 Then PlayerName = "IR" & i.ToString
                            If SimulationObj.SystemObj.NumberofInterferer = 1 Then PlayerName = "IR"
                            If ShowPlayerID.Checked Then
                                If SimulationObj.SystemObj.NumberofInterferer > 1 Then PlayerName = "IR" & i.ToString & " - " & LinkObj.Receiver.PlayerID
                                If SimulationObj.SystemObj.NumberofInterferer = 1 Then PlayerName = "IR - " & LinkObj.Receiver.PlayerID
                            End If

                            MapCustomElement1 = New MapCustomElement()
                            MapCustomElement1.Location = New GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude)
                            MapCustomElement1.Text = PlayerName

                            MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Receiver.PlayerType, LinkObj.LinkType)
                            ESPositionStorage.Items.Add(MapCustomElement1)
                        End If
                End Select

                ' In ITIR links the transmitter is handled after the receiver, and PlayerName is
                ' fully reassigned for it.
                Select Case LinkObj.Transmitter.PlayerType

                    Case "SAT", "EXT"

                        If SimulationObj.SystemObj.NumberofInterferer > 1 Then PlayerName = "IT" & i.ToString
                        If SimulationObj.SystemObj.NumberofInterferer = 1 Then PlayerName = "IT"
                        If ShowPlayerID.Checked Then
                            If SimulationObj.SystemObj.NumberofInterferer > 1 Then PlayerName = "IT" & i.ToString & " - " & LinkObj.Transmitter.PlayerID
                            If SimulationObj.SystemObj.NumberofInterferer = 1 Then PlayerName = "IT - " & LinkObj.Transmitter.PlayerID
                        End If

                        MapCustomElement1 = New MapCustomElement()
                        MapCustomElement1.Location = New GeoPoint(LinkObj.Transmitter.Latitude, LinkObj.Transmitter.Longitude)
                        MapCustomElement1.Text = PlayerName

                        MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Transmitter.PlayerType, LinkObj.LinkType)
                        PositionStorage.Items.Add(MapCustomElement1)

                    Case "ES", "GSO"

                        If ChangeIDview = True Then
                            If SimulationObj.SystemObj.NumberofInterferer > 1 Then PlayerName = "IT" & i.ToString
                            If SimulationObj.SystemObj.NumberofInterferer = 1 Then PlayerName = "IT"
                            If ShowPlayerID.Checked Then
                                If SimulationObj.SystemObj.NumberofInterferer > 1 Then PlayerName = "IT" & i.ToString & " - " & LinkObj.Transmitter.PlayerID
                                If SimulationObj.SystemObj.NumberofInterferer = 1 Then PlayerName = "IT - " & LinkObj.Transmitter.PlayerID
                            End If

                            MapCustomElement1 = New MapCustomElement()
                            MapCustomElement1.Location = New GeoPoint(LinkObj.Transmitter.Latitude, LinkObj.Transmitter.Longitude)
                            MapCustomElement1.Text = PlayerName

                            MapCustomElement1.ImageIndex = getIconIndex(LinkObj.Transmitter.PlayerType, LinkObj.LinkType)
                            ESPositionStorage.Items.Add(MapCustomElement1)
                        End If
                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Adds at most one size-1 bubble per link end on each call, so a trail grows by up to two
    ''' points per refresh until the caller clears the storage. When ShowSubTrack is unchecked
    ''' nothing is added, and existing points stay.
    ''' </summary>
    Private Sub UpdateLinkSubTrack(LinkObj As LinkCls, Storage As MapItemStorage, colorTX As Color, colorRX As Color)

        If Not ShowSubTrack.Checked Then
            Exit Sub
        End If

        ' The transmitter point is skipped for one-way links and for ES transmitters. And does not
        ' short-circuit, so both conditions are always evaluated.
        If Not LinkObj.isOneWay And LinkObj.Transmitter.PlayerType <> "ES" Then Storage.Items.Add(New MapBubble() With {
                .Location = New GeoPoint(LinkObj.Transmitter.Latitude, LinkObj.Transmitter.Longitude),
                .Stroke = colorTX, .Size = 1})

        ' Receivers of type ES, FSS or RADAR get no trail point, while a GSO receiver still gets
        ' one.
        If (LinkObj.Receiver.PlayerType <> "ES" And LinkObj.Receiver.PlayerType <> "FSS" And LinkObj.Receiver.PlayerType <> "RADAR") Then Storage.Items.Add(New MapBubble() With {.Location = New GeoPoint(LinkObj.Receiver.Latitude, LinkObj.Receiver.Longitude),
                .Stroke = colorRX, .Size = 1})
    End Sub
End Class
