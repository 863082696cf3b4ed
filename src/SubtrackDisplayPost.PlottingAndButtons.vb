' Draws the simulated players' tracks onto a shared bitmap map and lets the user refresh, save or
' print it. RefreshChart builds a new white Bmp with its Graphics, draws the background layers,
' and then calls UpdatePlayersPosition. That method walks the simulation steps, converts each
' stored XYZ position to longitude/latitude and then to pixel coordinates, and colours that pixel
' by link status through GetVictimColor or GetInterfererColor. Bmp is the state shared by
' plotting, PictureBox1, the save button and the print handler, and DaysToPlot sets how many steps
' are drawn.
Imports System.Math
Imports DevExpress.XtraCharts
Imports System.Drawing.Drawing2D

Partial Public Class SubtrackDisplayPost
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub UpdatePlayersPosition()

        Dim Link As LinkCls = SimulationObj.SystemObj.VTVRLink

        Dim PosEci(2) As Double 'INIT
        Dim PosEcf(2) As Double 'INIT
        Dim xy(1) As Integer 'INIT
        Dim ix As Integer

        LCIProgressBar.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        Dim Longitude As Double
        Dim Latitude As Double
        Dim Altitude As Double
        ' Days are turned into a step count through 86400 per day, so 2 days with a SimulationStep
        ' of 60 gives 2 × 86400 / 60 = 2880 steps, with CInt rounding any fraction.
        Dim StepMax As Integer = CInt(FormatAndConstantModule.TextBoxToDouble(DaysToPlot.Text) * 86400 / SimulationObj.SimulationStep)

        ProgressBarControl1.Position = 0
        ProgressBarControl1.Refresh()

        ' When the requested span needs more steps than were simulated, no track is drawn, but the
        ' bar is still hidden and the picture refreshed below.
        If StepMax <= SimulationObj.NumberOfStep Then

            For Counter = 0 To StepMax - 1

                ' Progress is rounded by CInt and the bar moves only at the exact marks 20, 40,
                ' 60, 80 and 100, so it is redrawn at most five times rather than at each step;
                ' with StepMax 2880, step 576 gives 20.
                Dim Progress As Integer = CInt(Counter / StepMax * 100)
                If Progress = 20 Then
                    ProgressBarControl1.Position = 20
                    ProgressBarControl1.Refresh()
                End If

                If Progress = 40 Then
                    ProgressBarControl1.Position = 40
                    ProgressBarControl1.Refresh()
                End If

                If Progress = 60 Then
                    ProgressBarControl1.Position = 60
                    ProgressBarControl1.Refresh()
                End If

                If Progress = 80 Then
                    ProgressBarControl1.Position = 80
                    ProgressBarControl1.Refresh()
                End If

                If Progress = 100 Then
                    ProgressBarControl1.Position = 100
                    ProgressBarControl1.Refresh()
                End If


                'display VTVR STATUS 
                If VictimRX.Checked Then
                    ' Only the listed moving receiver types are plotted from PositionAllRX, and an
                    ' "FX" receiver draws nothing here.
                    Select Case Link.Receiver.PlayerType
                        Case "SAT", "PS", "EXT", "AIRPLANE", "AIRBORNE"

                            PosEci(0) = Link.StatisticObj.PositionAllRX(Counter)(0)
                            PosEci(1) = Link.StatisticObj.PositionAllRX(Counter)(1)
                            PosEci(2) = Link.StatisticObj.PositionAllRX(Counter)(2)
                            DynamicPropagationModule.ConvertXYZLonLat(PosEci, Altitude, Longitude, Latitude)

                            xy = LonLatToXY(Longitude, Latitude)

                            ' A colour picker set to Transparent hides that status, because its
                            ' pixels are skipped and keep whatever lies beneath.
                            If GetVictimColor(Counter) <> Color.Transparent Then
                                Bmp.SetPixel(xy(0), xy(1), GetVictimColor(Counter))
                            End If

                        Case "FX"
                            'not plotted

                    End Select
                End If


                If VictimTX.Checked Then
                    ' The victim transmitter is drawn only for two-way links and only for "SAT" or
                    ' "EXT" players, a narrower set than the receiver cases.
                    If Link.isOneWay = False Then
                        Select Case Link.Transmitter.PlayerType
                            Case "SAT", "EXT"

                                PosEci(0) = Link.StatisticObj.PositionAllTX(Counter)(0)
                                PosEci(1) = Link.StatisticObj.PositionAllTX(Counter)(1)
                                PosEci(2) = Link.StatisticObj.PositionAllTX(Counter)(2)
                                DynamicPropagationModule.ConvertXYZLonLat(PosEci, Altitude, Longitude, Latitude)

                                xy = LonLatToXY(Longitude, Latitude)

                                If GetVictimColor(Counter) <> Color.Transparent Then
                                    Bmp.SetPixel(xy(0), xy(1), GetVictimColor(Counter))
                                End If

                        End Select
                    End If
                End If


                Dim Linki As LinkCls

                ' Interferer tracks are drawn after the victim's, so where they share a pixel the
                ' interferer colour wins.
                For ix = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

                    Linki = SimulationObj.SystemObj.ITIRLink(ix)


                    'interf solo
                    If ChooseInterferer.SelectedIndex = 0 Or ChooseInterferer.SelectedIndex = ix + 1 Then

                        If InterfTX.Checked Then
                            Select Case Linki.Transmitter.PlayerType
                                Case "SAT", "EESS", "EXT"

                                    PosEci(0) = Linki.StatisticObj.PositionAllTX(Counter)(0)
                                    PosEci(1) = Linki.StatisticObj.PositionAllTX(Counter)(1)
                                    PosEci(2) = Linki.StatisticObj.PositionAllTX(Counter)(2)
                                    DynamicPropagationModule.ConvertXYZLonLat(PosEci, Altitude, Longitude, Latitude)

                                    xy = LonLatToXY(Longitude, Latitude)

                                    If GetInterfererColor(ix, Counter) <> Color.Transparent Then
                                        Bmp.SetPixel(xy(0), xy(1), GetInterfererColor(ix, Counter))
                                    End If
                            End Select
                        End If

                        If InterfRX.Checked Then
                            If Linki.isOneWay = False Then
                                Select Case Linki.Receiver.PlayerType
                                    Case "SAT", "EXT"

                                        PosEci(0) = Linki.StatisticObj.PositionAllRX(Counter)(0)
                                        PosEci(1) = Linki.StatisticObj.PositionAllRX(Counter)(1)
                                        PosEci(2) = Linki.StatisticObj.PositionAllRX(Counter)(2)
                                        DynamicPropagationModule.ConvertXYZLonLat(PosEci, Altitude, Longitude, Latitude)

                                        xy = LonLatToXY(Longitude, Latitude)

                                        If GetInterfererColor(ix, Counter) <> Color.Transparent Then
                                            Bmp.SetPixel(xy(0), xy(1), GetInterfererColor(ix, Counter))
                                        End If
                                End Select
                            End If
                        End If
                    End If

                Next
            Next
        End If

        PictureBox1.Refresh()

        LCIProgressBar.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never


    End Sub

    Public Function GetVictimColor(ByVal istep As Integer) As System.Drawing.Color

        Dim val As Byte

        ' LightGray is kept for any status byte outside 0 to 4.
        GetVictimColor = Color.LightGray
        'linkstatus
        'of Victim RX
        '0 : no link
        '1 : LOS
        '2 : TX
        '3 : Interf
        '4 : Excess
        val = SimulationObj.SystemObj.VTVRLink.StatisticObj.LinkStatus(istep)

        If val = 0 Then GetVictimColor = ColorVTVRNo.Color
        If val = 1 Then GetVictimColor = ColorVTVRVisible.Color
        If val = 2 Then GetVictimColor = ColorVTVRLink.Color
        If val = 3 Then GetVictimColor = ColorVTVRINTERF.Color
        If val = 4 Then GetVictimColor = ColorVTVRExcess.Color

    End Function

    ''' <summary>
    ''' index picks the interferer link and i the step; status 0 maps to ColorITIRNO, 1 to
    ''' ColorITIRNoTX, 2 to ColorITIRTX, and any other value stays LightGray.
    ''' </summary>
    Public Function GetInterfererColor(ByVal index As Integer, ByVal i As Integer) As System.Drawing.Color

        Dim val As Byte

        'linkstatus
        ' of interfererlink Is Propagator Tx
        '0 IO Link
        '2 Link On
        'of interfererlink Is Propagator Rx
        '0 IO Link
        '1 NoTX

        val = SimulationObj.SystemObj.ITIRLink(index).StatisticObj.LinkStatus(i)
        GetInterfererColor = Color.LightGray

        If val = 0 Then GetInterfererColor = ColorITIRNO.Color
        If val = 2 Then GetInterfererColor = ColorITIRTX.Color
        If val = 1 Then GetInterfererColor = ColorITIRNoTX.Color

    End Function

    Public Sub RefreshChart()

        ' The old Graphics is released before a new one is bound to the new bitmap, but the old
        ' bitmap is kept in OldBmp because PictureBox1 still shows it during plotting.
        GraphicsBmp.Dispose()
        Dim OldBmp As Bitmap = Bmp
        Bmp = Nothing
        Bmp = New Bitmap(ImgWidth, ImgHeight, Imaging.PixelFormat.Format32bppArgb)
        GraphicsBmp = Graphics.FromImage(Bmp)

        ' Every pixel is set to white one at a time, giving the blank base that the later layers
        ' draw over.
        For ix = 0 To ImgWidth - 1
            For iy = 0 To ImgHeight - 1
                Bmp.SetPixel(ix, iy, Color.White)
            Next iy
        Next ix

        ' Layer order matters: earth, grid, legend and fixed players come first, so the track
        ' pixels drawn last overwrite them.
        DrawEarth()
        DrawGrid()
        DrawLegend()

        InitFixedPlayers()
        UpdatePlayersPosition()
        PictureBox1.Image = Bmp
        ' The old bitmap is disposed only after PictureBox1 points at the new one, because
        ' UpdatePlayersPosition refreshes the box while it still displays OldBmp.
        OldBmp.Dispose()

    End Sub

    Private Sub RefreshViewBtn_Click(sender As Object, e As EventArgs) Handles RefreshViewBtn.Click
        RefreshChart()
    End Sub


    Private Sub IMG_Click(sender As Object, e As EventArgs) Handles Image.Click

        ' The map is saved as SetupName followed by "_2DMAP.bmp" in the output folder; if that
        ' folder does not exist, nothing is saved and no message appears.
        Dim img_name As String = SimulationObj.SetupName & "_2DMAP.bmp"

        If IO.Directory.Exists(SimulationObj.OutputFolderPath) = True Then
            Bmp.Save(SimulationObj.OutputFolderPath & "/" & img_name, Imaging.ImageFormat.Bmp)
            Dim MsgPopup As New MsgPopUp(img_name & vbNewLine & "succesfully created")
            MsgPopup.ShowDialog()
            If MsgPopup.DialogResult = DialogResult.Yes Then
                MsgPopup.Dispose()
                MsgPopup = Nothing
            End If
            ' This covers any dialog result other than Yes, so the popup is disposed in every
            ' case.
            If MsgPopup IsNot Nothing Then MsgPopup.Dispose()
        end if

    End Sub

    Private Sub Print_Click(sender As Object, e As EventArgs) Handles Print.Click

        ' Printing goes through printDoc, whose PrintPage handler draws the current Bmp.
        PrintDialog1.Document = printDoc
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            printDoc.Print()
        End If

    End Sub

    Private Sub document_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles printDoc.PrintPage
        ' The bitmap is drawn unscaled at the page origin.
        e.Graphics.DrawImage(Bmp, 0, 0)
    End Sub

    Private Sub DaysToPlot_Leave(sender As Object, e As EventArgs) Handles DaysToPlot.Leave
        ' A negative day count is reset to 1, and one above SimulationDuration is clamped to it;
        ' for example, -2 becomes 1.
        If FormatAndConstantModule.TextBoxToDouble(DaysToPlot.Text) < 0 Then
            DaysToPlot.Text = 1.ToString
        End If
        If FormatAndConstantModule.TextBoxToDouble(DaysToPlot.Text) > SimulationObj.SimulationDuration Then
            DaysToPlot.Text = SimulationObj.SimulationDuration.ToString
        End If
    End Sub
End Class
