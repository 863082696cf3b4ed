' Draws a world-map subtrack for the simulation and wires the form's buttons to the owning
' simulation. UpdatePlayersPosition stamps one pixel per selected victim or interferer endpoint
' onto the background bitmap BGBmp. Because BGBmp is not cleared there, successive calls build up
' ground tracks until RefreshChart replaces it with a fresh white map. Pixel colours come from
' GetVictimColor and GetInterfererColor, which read the link state flags. Horizon and elevation
' contours go into a separate overlay bitmap Bmp, rebuilt on every update, and LonLatToXY is the
' projection all plotting shares. Buttons raise CloseEvent and Interaction to the owner, and can
' export or print the background.
Imports System.Drawing.Drawing2D

Partial Public Class SubtrackDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    ' CLOSE SIMULATION EVENT
    Public Delegate Sub CloseEventEventHandler(ByVal windoname As String)

    'MANAGE SIMULATION EVENT
    Public Delegate Sub InteractionEventHandler(ByVal interactionName As String)
#Region "Position Functions"
    'CONVERT AN ELEMENT POSITION (LONG LATITUDE) TO COORDINATE XY 
    Public Function LonLatToXY(ByVal Longitude As Double, ByVal Latitude As Double) As Integer()
        ' GEOGRAPHIC PROJECTION 
        Dim Postion(1) As Integer
        ' Equirectangular projection of longitude onto the X axis. For example, with Xrange = 360,
        ' longitude 90 gives 90*359/360 + 180 = 269.75, which CInt rounds to 270.
        Postion(0) = CInt(Longitude * (Xrange - 1) / 360 + Xrange / 2)
        ' Latitude is negated because bitmap Y grows downward, so north lands above the centre
        ' row. For example, with Yrange = 180, latitude 45 gives -44.75 + 90 = 45.25, which rounds
        ' to 45.
        Postion(1) = CInt(-Latitude * (Yrange - 1) / 180 + Yrange / 2)
        ' BORDER AND GRID OFFSET
        Postion(0) = Postion(0) + Xoffset
        ' Shifts the point past the border and grid margin into the plotted area.
        Postion(1) = Postion(1) + Yoffset

        'BORDI
        If Postion(1) = PointDownLeft(1) Then
            ' A point that falls exactly on the row of PointDownLeft is moved up one pixel, so it
            ' is never drawn on that row.
            Postion(1) = Postion(1) - 1
        End If

        ' No other clamping is done, and callers pass the result straight to SetPixel.
        Return Postion
    End Function
#End Region
#Region "PLOT Functions"

    ''' <summary>
    ''' Adds the current positions to BGBmp as single pixels, so earlier pixels stay and form a
    ''' trail. The contour overlay is regenerated afterwards if either contour toggle is on.
    ''' </summary>
    Public Sub UpdatePlayersPosition()
        Dim VisibilityLink As LinkCls = SimulationObj.SystemObj.VTVRLink
        Dim VictimRXPositionArray(2) As Double
        Dim VictimTXPositionArray(2) As Double
        Dim position(1) As Integer
        ' The status label is refreshed from the same link flags that drive the pixel colours.
        UpdateLabelINFO()

        Dim LinkInterferer As LinkCls


        ' Only the listed player types are plotted for the victim receiver; any other type is
        ' skipped here.
        If VictimRX.Checked = True Then
            Select Case VisibilityLink.Receiver.PlayerType
                Case = "SAT", "PS", "EXT", "AIRPLANE", "AIRBORNE"
                    position = LonLatToXY(VisibilityLink.Receiver.Longitude, VisibilityLink.Receiver.Latitude)
                    ' A transparent colour means "do not draw", so the pixel is left untouched
                    ' rather than painted invisible.
                    If GetVictimColor() <> Color.Transparent Then
                        BGBmp.SetPixel(position(0), position(1), GetVictimColor())
                    End If
            End Select
        End If

        If VictimTX.Checked = True Then
            ' For a one-way link the victim transmitter is not plotted.
            If VisibilityLink.isOneWay = False Then

                Select Case VisibilityLink.Transmitter.PlayerType
                    Case = "SAT", "EXT"
                        position = LonLatToXY(VisibilityLink.Transmitter.Longitude, VisibilityLink.Transmitter.Latitude)
                        If GetVictimColor() <> Color.Transparent Then
                            BGBmp.SetPixel(position(0), position(1), GetVictimColor())
                        End If
                End Select
            End If
        End If

        ' ChooseInterferer index 0 shows every interferer, and index k shows only interferer k-1.
        ' For example, SelectedIndex 2 plots only i = 1.
        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1


            LinkInterferer = SimulationObj.SystemObj.ITIRLink(i)
            'Check Selected Interferer
            If ChooseInterferer.SelectedIndex = 0 Or ChooseInterferer.SelectedIndex = i + 1 Then
                'IF SELECTED PRINT 

                If InterfTX.Checked = True Then
                    ' Unlike the victim, an interferer transmitter of type EESS is also plotted.
                    Select Case LinkInterferer.Transmitter.PlayerType
                        Case = "SAT", "EESS", "EXT"
                            position = LonLatToXY(LinkInterferer.Transmitter.Longitude, LinkInterferer.Transmitter.Latitude)
                            If GetInterfererColor(i) <> Color.Transparent Then
                                BGBmp.SetPixel(position(0), position(1), GetInterfererColor(i))
                            End If
                    End Select
                End If

                'RX
                If InterfRX.Checked = True Then
                    ' The interferer receiver is drawn only for two-way links, mirroring the
                    ' victim rule.
                    If LinkInterferer.isOneWay = False Then
                        Select Case LinkInterferer.Receiver.PlayerType
                            Case = "SAT", "EXT"
                                position = LonLatToXY(LinkInterferer.Receiver.Longitude, LinkInterferer.Receiver.Latitude)
                                If GetInterfererColor(i) <> Color.Transparent Then
                                    BGBmp.SetPixel(position(0), position(1), GetInterfererColor(i))
                                End If
                        End Select
                    End If
                End If
            End If
        Next

        'AGGIORNA SE SELEZIONATO CONTOUR PER LA PIATAFORMA SELEZIONATA
        If HorizonBtn.Checked = True Or ElevationBtn.Checked = True Then

            ' Rebuilds the whole overlay, so contours follow the players' current positions.
            UpdateContour()
        End If


        ' REFRESH
        PictureBox1.Refresh()

    End Sub


    ''' <summary>
    ''' The colour is chosen in priority order. Not visible gives ColorVTVRNo. Visible without
    ''' transmission gives ColorVTVRVisible. Transmitting with no interference event gives
    ''' ColorVTVRLink. Transmitting during an interference event gives ColorVTVRExcess if the excess
    ''' flag is set, otherwise ColorVTVRINTERF.
    ''' </summary>
    Public Function GetVictimColor() As Color

        Dim ColorToReturn As Color = Color.LightGray

        If SimulationObj.SystemObj.VTVRLink.LinkVisibility = False Then
            ColorToReturn = Me.ColorVTVRNo.Color
        End If
        If SimulationObj.SystemObj.VTVRLink.LinkVisibility = True Then
            If SimulationObj.SystemObj.VTVRLink.LinkTransmission = False Then
                ColorToReturn = Me.ColorVTVRVisible.Color
            End If
            If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True And SimulationObj.SystemObj.InterferenceEventFlag = False Then
                ColorToReturn = Me.ColorVTVRLink.Color
            End If
            If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True And SimulationObj.SystemObj.InterferenceEventFlag = True Then

                'IF NO EXCEES
                If SimulationObj.SystemObj.InterferenceExcessFlag = False Then
                    ColorToReturn = Me.ColorVTVRINTERF.Color
                End If

                If SimulationObj.SystemObj.InterferenceExcessFlag = True Then
                    ColorToReturn = Me.ColorVTVRExcess.Color
                End If
            End If
        End If

        Return ColorToReturn
    End Function
    ''' <summary>
    ''' Uses only the interferer's own ITIR link: not visible gives ColorITIRNO, otherwise the
    ''' colour depends on whether that link is transmitting.
    ''' </summary>
    Public Function GetInterfererColor(ByVal index As Integer) As Color

        Dim LinkInterferer As LinkCls = SimulationObj.SystemObj.ITIRLink(index)
        Dim LinkVictim As LinkCls = SimulationObj.SystemObj.ITVRLink(index)
        Dim ColorToReturn As Color
        ColorToReturn = Color.LightGray

        'SE NON VISIBI
        If LinkInterferer.LinkVisibility = False Then

            ColorToReturn = Me.ColorITIRNO.Color

        Else
            If LinkInterferer.LinkTransmission = True Then
                ColorToReturn = Me.ColorITIRTX.Color
            End If

            If LinkInterferer.LinkTransmission = False Then
                ColorToReturn = Me.ColorITIRNoTX.Color
            End If


        End If
        Return ColorToReturn
    End Function
    ''' <summary>
    ''' Builds a new overlay each time, so contours never accumulate the way BGBmp pixels do. The
    ''' old bitmap and its Graphics are disposed only after the new bitmap is assigned to
    ''' PictureBox1.Image, so the control never holds a disposed image.
    ''' </summary>
    Private Sub UpdateContour()

        Dim OldBmp As System.Drawing.Image = Bmp
        Dim OldGraphicsBmp As Graphics = GraphicsBmp
        Bmp = Nothing
        ' A new 32bpp ARGB bitmap starts fully transparent, so the background map shows through
        ' everywhere except the contour pixels.
        Bmp = New System.Drawing.Bitmap(ImgWidth, ImgHeight, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        GraphicsBmp = Graphics.FromImage(Bmp)

        Dim LinkVictim As LinkCls = SimulationObj.SystemObj.VTVRLink
        Dim LinkInterferer As LinkCls

        ' Space-type victim transmitters get a horizon contour at elevation 0. When the partner is
        ' an earth station, they also get a contour at that station's minimum elevation.
        Select Case LinkVictim.Transmitter.PlayerType
            Case = "SAT", "EXT", "GSO"

                If HorizonBtn.Checked = True Then
                    UpdateObjContour(LinkVictim.Transmitter, GetVictimColor(), 0)
                End If

                If LinkVictim.Receiver.PlayerType = "ES" And ElevationBtn.Checked = True Then

                    ' The elevation comes from the opposite end (the ES receiver), not from the
                    ' plotted object.
                    UpdateObjContour(LinkVictim.Transmitter, GetVictimColor(), LinkVictim.Receiver.MinimumElevation)

                End If

        End Select


        Select Case LinkVictim.Receiver.PlayerType
            Case = "SAT", "EXT", "GSO"

                If HorizonBtn.Checked = True Then
                    UpdateObjContour(LinkVictim.Receiver, GetVictimColor(), 0)
                End If

                If LinkVictim.Transmitter.PlayerType = "ES" And ElevationBtn.Checked = True Then

                    UpdateObjContour(LinkVictim.Receiver, GetVictimColor(), LinkVictim.Transmitter.MinimumElevation)

                End If
            ' A PS receiver gets only the horizon contour, never an elevation contour.
            Case = "PS"

                If HorizonBtn.Checked = True Then
                    UpdateObjContour(LinkVictim.Receiver, GetVictimColor(), 0)
                End If

        End Select


        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

            LinkInterferer = SimulationObj.SystemObj.ITIRLink(i)

            'Check Selected Interferer
            If ChooseInterferer.SelectedIndex = 0 Or ChooseInterferer.SelectedIndex = i + 1 Then
                Select Case LinkInterferer.Transmitter.PlayerType
                    Case = "SAT", "EXT", "GSO"

                        If HorizonBtn.Checked = True Then
                            UpdateObjContour(LinkInterferer.Transmitter, GetInterfererColor(i), 0)
                        End If

                        If LinkInterferer.Receiver.PlayerType = "ES" And ElevationBtn.Checked = True Then
                            UpdateObjContour(LinkInterferer.Transmitter, GetInterfererColor(i), LinkInterferer.Receiver.MinimumElevation)
                        End If


                    ' An EESS transmitter gets only the horizon contour, even when the other end
                    ' is an ES.
                    Case = "EESS"   ' FOR SCHEDULER PURPOSE!!
                        If HorizonBtn.Checked = True Then
                            UpdateObjContour(LinkInterferer.Transmitter, GetInterfererColor(i), 0)
                        End If
                End Select


                Select Case LinkInterferer.Receiver.PlayerType
                    Case = "SAT", "EXT", "GSO"

                        If HorizonBtn.Checked = True Then
                            UpdateObjContour(LinkInterferer.Receiver, GetInterfererColor(i), 0)
                        End If

                        If LinkInterferer.Transmitter.PlayerType = "ES" And ElevationBtn.Checked = True Then
                            UpdateObjContour(LinkInterferer.Receiver, GetInterfererColor(i), LinkInterferer.Transmitter.MinimumElevation)
                        End If


                End Select
            End If
        Next

        'ASSIGN TO PICTUREBOX
        PictureBox1.Image = Bmp
        If OldGraphicsBmp IsNot Nothing Then OldGraphicsBmp.Dispose()
        If OldBmp IsNot Nothing Then OldBmp.Dispose()

    End Sub
    ''' <summary>
    ''' Asks CreateElevationsContour to fill contournArray for the given elevation, then plots 360
    ''' points, one per row, onto the overlay Bmp. The array must therefore hold at least 360 rows.
    ''' </summary>
    Private Sub UpdateObjContour(ByVal PlayerObj As PlayerCls, ByVal ColorObj As Color, ByVal Elevation As Double)

        Dim contournArray(,) As Double = Nothing
        Dim Lon As Double
        Dim Lat As Double
        Dim position(1) As Integer

        Call CreateElevationsContour(PlayerObj.Altitude, _
                                 PlayerObj.Longitude, _
                                 PlayerObj.Latitude, Elevation, contournArray)

        For i As Integer = 0 To 359

            ' Column order is latitude in column 0 and longitude in column 1, the reverse of
            ' LonLatToXY's argument order.
            Lon = contournArray(i, 1)
            Lat = contournArray(i, 0)

            position = LonLatToXY(Lon, Lat)
            Bmp.SetPixel(position(0), position(1), ColorObj)
        Next i

    End Sub

#End Region
#Region "Buttons Functions"

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        ' Identifies this window to the owner as "SUBTRACK".
        RaiseEvent CloseEvent("SUBTRACK")

    End Sub
    Private Sub NextStep_Click(sender As Object, e As EventArgs) Handles NextStep.Click

        RaiseEvent Interaction("NEXT")

    End Sub
    Private Sub SingleStep_Click(sender As Object, e As EventArgs) Handles SingleStep.Click

        ' The requested mode is taken from the button caption, which must match exactly, including
        ' the spelling "CONTINUOS". A caption matching neither string raises nothing.
        If SingleStep.Text = "CONTINUOS" Then
            RaiseEvent Interaction("CONTINUOS")
        End If
        If SingleStep.Text = "SINGLE STEP" Then
            RaiseEvent Interaction("SINGLE STEP")
        End If

    End Sub

    ''' <summary>
    ''' An interference event takes priority over every other state. Otherwise the label reflects
    ''' victim-link visibility and transmission.
    ''' </summary>
    Private Sub UpdateLabelINFO()
        'CHECK EXCEES

        If SimulationObj.SystemObj.InterferenceEventFlag = True Then

            LCStatus.Text = "INTERFERENCE ON GOING"
            LCStatus.BackColor = Color.DarkRed

        End If

        If SimulationObj.SystemObj.InterferenceEventFlag = False Then

            'Check Visibility
            If SimulationObj.SystemObj.VTVRLink.LinkVisibility = True Then

                'Check Transmission
                If SimulationObj.SystemObj.VTVRLink.LinkTransmission = False Then
                    LCStatus.Text = "VICTIM TX is VISIBLE by VICTIM RX  - NO TRANSMISSION"
                    LCStatus.BackColor = Color.LightGreen

                End If
                'Check Interference
                If SimulationObj.SystemObj.VTVRLink.LinkTransmission = True Then
                    LCStatus.Text = "VICTIM TX is TRANSMITTING to VICTIM RX - NO INTERFERENCE"
                    LCStatus.BackColor = Color.DarkGreen

                End If

            Else
                If SimulationObj.SystemObj.VTVRLink.LinkVisibility = False Then
                    LCStatus.Text = "VICTIM TX is NOT VISIBLE by VICTIM RX"
                    LCStatus.BackColor = Color.DarkOrange

                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Replaces BGBmp with an all-white bitmap, which also wipes the accumulated tracks.
    ''' GraphicsBGBmp is recreated for the new bitmap before the drawing routines run, and the old
    ''' bitmap is disposed only after the PictureBox points at the new one.
    ''' </summary>
    Public Sub RefreshChart()

        'REFRESH - INIT BACKGROUND AND BMP
        Dim OldBGBmp As System.Drawing.Image = BGBmp
        Dim OldGraphicsBGBmp As Graphics = GraphicsBGBmp
        BGBmp = Nothing
        BGBmp = New System.Drawing.Bitmap(ImgWidth, ImgHeight, System.Drawing.Imaging.PixelFormat.Format32bppArgb)

        For i As Integer = 0 To ImgWidth - 1
            For j As Integer = 0 To ImgHeight - 1
                BGBmp.SetPixel(i, j, Color.White)
            Next j

        Next i

        GraphicsBGBmp = Graphics.FromImage(BGBmp)
        PictureBox1.BackgroundImage = BGBmp
        If OldGraphicsBGBmp IsNot Nothing Then OldGraphicsBGBmp.Dispose()
        If OldBGBmp IsNot Nothing Then OldBGBmp.Dispose()

        ' DRAW BACKGROUND ELEMENT (GRID, COAST, EARTH, FIXEDPLAYERS AND LEGEND'
        DrawEarth()
        DrawGrid()
        DrawLegend()
        InitFixedPlayers()
    End Sub
    Private Sub RefreshViewBtn_Click(sender As Object, e As EventArgs) Handles RefreshViewBtn.Click
        RefreshChart()
    End Sub
    Private Sub Image_Click(sender As Object, e As EventArgs) Handles Image.Click

        ' Export is allowed only in single-step mode, and the file is named after the current
        ' step. For example, step 12 gives OutputFolderPath/SetupName_Subtrack_12.bmp. Only the
        ' background is saved, not the contour overlay. Any exception shows "EXPORT FAILED!".
        If SimulationObj.SingleStep = True Then

            Try
                Dim ImageFileName As String = SimulationObj.OutputFolderPath & "/" & _
                                         SimulationObj.SetupName & "_" & _
                                        "Subtrack" & "_" & SimulationObj.iStep.ToString & ".bmp"


                PictureBox1.BackgroundImage.Save(ImageFileName, System.Drawing.Imaging.ImageFormat.Bmp)

                Dim MsgPopUpObj As MsgPopUp_ExportFile = New MsgPopUp_ExportFile
                MsgPopUpObj.addFile(ImageFileName)

                MsgPopUpObj.ShowDialog()
                MsgPopUpObj.Dispose()

            Catch ex As Exception
                Dim MsgPopUpObj As MsgPopUp = New MsgPopUp("EXPORT FAILED!")
                MsgPopUpObj.ShowDialog()
                MsgPopUpObj.Dispose()

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Printing runs only if the dialog returns OK, and the document's PrintPage handler supplies
    ''' the content.
    ''' </summary>
    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print.Click

        PrintDialog1.Document = Me.printDoc
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.printDoc.Print()
        End If


    End Sub

    Private Sub document_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDoc.PrintPage
        ' Draws BGBmp at the page origin at its native size, on a single page, without the contour
        ' overlay.
        e.Graphics.DrawImage(Me.BGBmp, 0, 0)

    End Sub
#End Region
End Class
