' Builds the map form that shows a simulation's links on a DevExpress map control. The constructor
' sets the toolbar tooltips, and initDisplay does the rest in one pass. It stores the simulation
' and sets up the antenna-angle field from the receiver and interferer antennas. It then loads the
' icon list and adds the shapefile base maps, followed by one vector layer bound to each item
' storage field. Those storages are fields, so items that other methods put into them after
' initDisplay appear on the bound layers. getIconIndex turns a player-type string into a position
' in the icon list filled here.
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraMap
Imports System.ComponentModel
Imports System.Drawing


Partial Public Class MapDisplay

    Inherits DevExpress.XtraEditors.XtraForm

    Private adapterVT As New ListSourceDataAdapter()
    Private adapterVR As New ListSourceDataAdapter()
    Private adapterIT As New List(Of ListSourceDataAdapter)()
    Private adapterIR As New List(Of ListSourceDataAdapter)()
    ''' <summary>
    ''' Each storage is bound to its own layer in initDisplay. Items added to it later show on that
    ''' layer without rebinding.
    ''' </summary>
    Private PositionStorage As New MapItemStorage()
    Private ESPositionStorage As New MapItemStorage()
    Private MultiplePositionStorage As New MapItemStorage()
    Private VTVRSubTrackStorage As New MapItemStorage()
    ''' <summary>
    ''' Filled in initDisplay in step with one new layer per interferer, so entry i belongs to
    ''' interferer i.
    ''' </summary>
    Private ITIRSubTrackStorage As New List(Of MapItemStorage)()
    Private LineOfSightStorage As New MapItemStorage()
    Private ContourStorage As New MapItemStorage()

    Private AntennaFootPrintStorage As New MapItemStorage()
    Private VTVRPositionStorage As New MapItemStorage()
    Private RS2017 As New MapItemStorage
    Private ClearSubtrackFlag As Boolean = False
    Private ClearAntennaFootprintFlag As Boolean = False
    Private ChangeIDview As Boolean = True
    Private MaxSubTrackPoints As Integer = 300
    Private SWline As Integer = 2
    Private SWcontour As Integer = 2

    ''' <summary>
    ''' Icons are added in a fixed order in initDisplay, and getIconIndex returns positions in this
    ''' list, so the Add order and the index values must change together.
    ''' </summary>
    Private ImageCollection As New ImageCollection

    ''' <summary>
    ''' InitializeComponent must run first so that the Image and Print items exist before their
    ''' tooltips are set.
    ''' </summary>
    Public Sub New()


        InitializeComponent()
        Image.ToolTip = ExportImageTooltip
        Print.ToolTip = PrintChartTooltip

    End Sub

    ''' <summary>
    ''' Builds the whole layer stack without clearing anything first, so a second call would add
    ''' duplicate layers and icons.
    ''' </summary>
    Public Sub initDisplay(ByRef SimulationObj_ As SimulationCls)
        SimulationObj = SimulationObj_
        Dim VTVRLink = SimulationObj.SystemObj.VTVRLink
        Dim ITIRLink = SimulationObj.SystemObj.ITIRLink
        Dim VTVRSubTrackLayer As New VectorItemsLayer()
        Dim ITIRSubTrackLayer As New List(Of VectorItemsLayer)()

        Dim LineOfSightLayer As New VectorItemsLayer()
        ' The angle group starts hidden and is shown only for a PS receiver or when some
        ' interferer transmitter is EESS.
        LCGAntennaAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        SetFormat(AntennaAngle, "#0.0 deg")

        If VTVRLink.Receiver.PlayerType = "PS" Then
            LCGAntennaAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            ' A zero or negative half-power beamwidth is shown as 1. For example, HalfPowerBW 0
            ' gives the text "1".
            If VTVRLink.Receiver.AntennaObj.HalfPowerBW > 0 Then
                AntennaAngle.Text = VTVRLink.Receiver.AntennaObj.HalfPowerBW.ToString
            Else
                AntennaAngle.Text = 1.ToString()
            End If
        End If
        ' This loop writes AntennaAngle for every interferer, whatever its player type, so
        ' afterwards the field holds the last interferer's beamwidth (or 1) in place of the
        ' receiver value written above.
        For i As Integer = 0 To ITIRLink.Count - 1

            If ITIRLink(i).Transmitter.PlayerType = "EESS" Then 'To do the Footprint visible
                LCGAntennaAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If
            If ITIRLink(i).Transmitter.AntennaObj.HalfPowerBW > 0 Then
                AntennaAngle.Text = ITIRLink(i).Transmitter.AntennaObj.HalfPowerBW.ToString
            Else
                AntennaAngle.Text = 1.ToString()
            End If

        Next
        ' Every icon is scaled to 25 by 25 pixels. The order gives 0 AntennaIcon2, 1
        ' SatelliteIcon4, 2 SatelliteIcon3, 3 FSIcon and 4 Airship.
        ImageCollection.ImageSize = New Size(25, 25)
        ' These Bitmap loads sit outside any Try, so a missing icon file ends initDisplay with an
        ' exception before any layer is added.
        Dim img As New Bitmap(MapsFolder & "/AntennaIcon2.png")
        ImageCollection.Images.Add(img)
        img = New Bitmap(MapsFolder & "/SatelliteIcon4.png")
        ImageCollection.Images.Add(img)
        img = New Bitmap(MapsFolder & "/SatelliteIcon3.png")
        ImageCollection.Images.Add(img)
        img = New Bitmap(MapsFolder & "/FSIcon.png")
        ImageCollection.Images.Add(img)
        img = New Bitmap(MapsFolder & "/Airship.png")
        ImageCollection.Images.Add(img)


        MapSubTrack.EnableAnimation = False
        MapSubTrack.ShowToolTips = False
        MapSubTrack.MaxZoomLevel = 8
        MapSubTrack.RenderMode = RenderMode.Native
        MapSubTrack.ImageList = ImageCollection

        Dim FileNameShapeCountries As String = MapsFolder & "\ne_50m_admin_0_countries" & ".shp"
        Dim FileNameShapeBox As String = MapsFolder & "\ne_50m_wgs84_bounding_box" & ".shp"
        Dim FileNameShapeOcean As String = MapsFolder & "\ne_50m_ocean" & ".shp"
        Dim FileNameShapeGraticules As String = MapsFolder & "\ne_50m_graticules_15" & ".shp"

        ' The shapefile paths are resolved against the executable's location. An absolute
        ' MapsFolder path replaces that base entirely, and a relative one resolves against the
        ' executable's folder.
        Dim assembly As New Uri(System.Reflection.Assembly.GetEntryAssembly().Location)
        Dim adapter As ShapefileDataAdapter

        ' Each base shapefile gets its own Try, so a failed file only shows a message and the
        ' remaining layers are still built. The bare Catch takes every exception type.
        Try
            '#----------------Loading Shape Countries------------------------------
            ' Creates a new ShapefileDataAdapter instance, containing information about the spatial data source.

            adapter = New ShapefileDataAdapter With {
            .FileUri = New Uri(assembly, FileNameShapeCountries)
        }

            ' The GraphColorizer gives neighbouring country shapes different colours from the five
            ' listed in CreateColorizer.
            Dim CountriesLayer As New VectorItemsLayer With {
                    .Data = adapter,
                    .Colorizer = CreateColorizer()
            }
            CountriesLayer.ItemStyle.Stroke = Color.LightGoldenrodYellow
            CountriesLayer.ItemStyle.StrokeWidth = 1
            MapSubTrack.Layers.Add(CountriesLayer)
            CountriesLayer.EnableHighlighting = False
            CountriesLayer.EnableSelection = False

        Catch
            MsgBox("Error on loading Country Shapefile")

        End Try

        Try
            '#----------------Loading Shape Ocean------------------------------
            ' Creates a new ShapefileDataAdapter instance, containing information about the spatial data source.

            adapter = New ShapefileDataAdapter With {
            .FileUri = New Uri(assembly, FileNameShapeOcean)
        }

            Dim OceanLayer As New VectorItemsLayer With {
                        .Data = adapter}
            OceanLayer.ItemStyle.Fill = Color.LightBlue
            OceanLayer.ItemStyle.StrokeWidth = 1
            MapSubTrack.Layers.Add(OceanLayer)
            OceanLayer.EnableHighlighting = False
            OceanLayer.EnableSelection = False

        Catch
            MsgBox("Error on loading Ocean Shapefile")
        End Try
        Try
            '#----------------Loading Shape Graticules------------------------------
            ' Creates a new ShapefileDataAdapter instance, containing information about the spatial data source.

            adapter = New ShapefileDataAdapter With {
            .FileUri = New Uri(assembly, FileNameShapeGraticules)
        }

            Dim GraticulesLayer As New VectorItemsLayer With {
                        .Data = adapter}
            GraticulesLayer.ItemStyle.Stroke = Color.DarkGray
            GraticulesLayer.ItemStyle.StrokeWidth = 1
            MapSubTrack.Layers.Add(GraticulesLayer)
            GraticulesLayer.EnableHighlighting = False
            GraticulesLayer.EnableSelection = False

        Catch
            MsgBox("Error on loading Shapefile")
        End Try
        '#----------------Loading Vector Subtrack link VRVT------------------------------
        MapSubTrack.Layers.Add(VTVRSubTrackLayer)
        VTVRSubTrackLayer.Data = VTVRSubTrackStorage
        VTVRSubTrackLayer.EnableHighlighting = False
        VTVRSubTrackLayer.EnableSelection = False

        '#----------------Loading Vector Subtrack link ITIR------------------------------
        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
            ITIRSubTrackLayer.Add(New VectorItemsLayer())
            ITIRSubTrackStorage.Add(New MapItemStorage())
            MapSubTrack.Layers.Add(ITIRSubTrackLayer(i))
            ITIRSubTrackLayer(i).Data = ITIRSubTrackStorage(i)
            ITIRSubTrackLayer(i).EnableHighlighting = False
            ITIRSubTrackLayer(i).EnableSelection = False
        Next
        Dim AntennaFootPrintLayer As New VectorItemsLayer()

        AntennaFootPrintLayer.Data = AntennaFootPrintStorage
        AntennaFootPrintLayer.EnableHighlighting = False
        AntennaFootPrintLayer.EnableSelection = False
        MapSubTrack.Layers.Add(AntennaFootPrintLayer)
        ' Rewrites the receiver beamwidth. Here only a value of exactly 0 becomes 1, and only in
        ' that case is the field left editable, while a negative value is shown as it is.
        If VTVRLink.Receiver.PlayerType = "PS" Then
            AntennaAngle.Text = VTVRLink.Receiver.AntennaObj.HalfPowerBW.ToString
            If VTVRLink.Receiver.AntennaObj.HalfPowerBW = 0 Then
                AntennaAngle.Text = 1.ToString()
                AntennaAngle.ReadOnly = False
            End If
            ShowAFootprint.Text = "Sensor Footprint"
        End If

        ' This second pass touches only EESS transmitters. When any exist, the last one overrides
        ' the PS value written just above, and the checkbox label becomes "Sensor Footprint".
        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1
            If ITIRLink(i).Transmitter.PlayerType = "EESS" Then 'To do the Footprint visible
                LCGAntennaAngle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                AntennaAngle.Text = If(ITIRLink(i).Transmitter.AntennaObj.HalfPowerBW > 0, ITIRLink(i).Transmitter.AntennaObj.HalfPowerBW.ToString, 1.ToString())
                ShowAFootprint.Text = "Sensor Footprint"
            End If
        Next

        Dim ContourLayerLayer As New VectorItemsLayer()

        ContourLayerLayer.Data = ContourStorage
        ContourLayerLayer.EnableHighlighting = False
        ContourLayerLayer.EnableSelection = False
        MapSubTrack.Layers.Add(ContourLayerLayer)

        LineOfSightLayer.Data = LineOfSightStorage
        LineOfSightLayer.EnableHighlighting = False
        LineOfSightLayer.EnableSelection = False
        MapSubTrack.Layers.Add(LineOfSightLayer)
        'RS2017
        Dim RS2017Layer As New VectorItemsLayer()
        ' The RS2017 layer is added only for a PS receiver in RS2017 mode. InitRS2017 runs after
        ' the layer is already bound to its storage.
        If SimulationObj.SystemObj.VTVRLink.Receiver.PlayerType = "PS" And SimulationObj.SystemObj.VTVRLink.Receiver.RS2017Mode = True Then
            RS2017Layer.Data = RS2017
            RS2017Layer.EnableHighlighting = False
            RS2017Layer.EnableSelection = False
            MapSubTrack.Layers.Add(RS2017Layer)
            Call InitRS2017(SimulationObj.SystemObj.VTVRLink)

        End If
        '#----------------Loading Points------------------------------
        Dim PositionLayerLayer As New VectorItemsLayer()

        PositionLayerLayer.Data = PositionStorage
        PositionLayerLayer.EnableHighlighting = False
        PositionLayerLayer.EnableSelection = False
        MapSubTrack.Layers.Add(PositionLayerLayer)

        Dim ESPositionLayerLayer As New VectorItemsLayer()

        ESPositionLayerLayer.Data = ESPositionStorage
        ESPositionLayerLayer.EnableHighlighting = False
        ESPositionLayerLayer.EnableSelection = False
        MapSubTrack.Layers.Add(ESPositionLayerLayer)

        ' Counts multiple links so that the shared layer for MultiplePositionStorage is added only
        ' at the first one. Every later multiple link writes into that same storage.
        Dim numberofMultipleITIR As Integer = 0

        For i = 0 To SimulationObj.SystemObj.NumberofInterferer - 1

            If SimulationObj.SystemObj.ITVRLink(i).isMultipleLink Then
                numberofMultipleITIR += 1

                If numberofMultipleITIR = 1 Then
                    Dim MultiplePositionLayer As New VectorItemsLayer()
                    MultiplePositionLayer.Data = MultiplePositionStorage
                    MultiplePositionLayer.EnableHighlighting = False
                    MultiplePositionLayer.EnableSelection = False
                    MapSubTrack.Layers.Add(MultiplePositionLayer)
                End If
                ' The airship marker is placed at the receiver of ITIRLink(i), which relies on
                ' ITVRLink and ITIRLink sharing index i for the same interferer.
                InitMultiplePlayersPosition(SimulationObj.SystemObj.ITVRLink(i))

                'Adding the fix Haps Airship
                If SimulationObj.SystemObj.ITVRLink(i).Transmitter.PlayerType = "HAPS" Then

                    Dim customItem = New MapCustomElement()
                    customItem.Location = New GeoPoint(SimulationObj.SystemObj.ITIRLink(i).Receiver.Latitude,
                                                   SimulationObj.SystemObj.ITIRLink(i).Receiver.Longitude)

                    customItem.Text = "Airship"
                    ' "HAPS AIRSHIP" maps to index 4, the Airship icon. Plain "HAPS" would give 3.
                    customItem.ImageIndex = getIconIndex("HAPS AIRSHIP", SimulationObj.SystemObj.ITIRLink(i).LinkType)
                    MultiplePositionStorage.Items.Add(customItem)
                End If
            End If
        Next

        '-End Multiple link

        '#----------------Loading Shape Box------------------------------
        ' Creates a new ShapefileDataAdapter instance, containing information about the spatial data source.

        Try
            ' The bounding box is added last and has a transparent fill, so it outlines the world
            ' above every other layer without hiding them.
            adapter = New ShapefileDataAdapter With {
            .FileUri = New Uri(assembly, FileNameShapeBox)
        }

            Dim BoxLayer As New VectorItemsLayer With {
                    .Data = adapter}
            BoxLayer.ItemStyle.Stroke = Color.DarkSlateGray
            BoxLayer.ItemStyle.Fill = Color.Transparent
            BoxLayer.ItemStyle.StrokeWidth = 1
            MapSubTrack.Layers.Add(BoxLayer)
            BoxLayer.EnableHighlighting = False
            BoxLayer.EnableSelection = False
        Catch
            MsgBox("Error on loading Box layer Shapefile")

        End Try

        ' When printing, the map is stretched to the page size.
        MapSubTrack.PrintOptions.SizeMode = MapPrintSizeMode.Stretch

    End Sub

    ''' <summary>
    ''' Returns a fresh colorizer on each call with five pale land tones, used only for the
    ''' countries layer.
    ''' </summary>
    Private Function CreateColorizer() As MapColorizer
        Dim colorizer = New GraphColorizer()
        colorizer.ColorItems.AddRange(New List(Of ColorizerColorItem)() From {
            New ColorizerColorItem(Color.Moccasin),
            New ColorizerColorItem(Color.NavajoWhite),
            New ColorizerColorItem(Color.LightYellow),
            New ColorizerColorItem(Color.Beige),
            New ColorizerColorItem(Color.LightGoldenrodYellow)
        })
        Return colorizer
    End Function


    ''' <summary>
    ''' Matches the player type against the listed strings. Any other value, including an empty
    ''' string, falls through with 0, the antenna icon. For example, "GSO" gives 1 (SatelliteIcon4),
    ''' "AIRBORNE" gives 2 and "MOBILE" gives 3.
    ''' </summary>
    Private Function getIconIndex(playertype As String, linktype As String) As Integer
        ' I prefer strings to Enum because we have many link types, and moreover new link types may be added from UI
        Dim myindex As Integer = 0

        Select Case playertype

            Case "SAT", "GSO"
                myindex = 1

            Case "PS"
                myindex = 2 ' stazione mobile coerentemente con Simple Map, si era scambiato le icone

            Case "EXT"
                myindex = 1

            Case "ES"
                myindex = 0

            Case "RADAR"
                myindex = 0

            Case "FSS"
                myindex = 0

            Case "EESS"
                myindex = 1

            Case "FS"
                myindex = 3

            Case "MOBILE"
                myindex = 3

            Case "HAPS"
                myindex = 3

            Case "HAPS AIRSHIP"
                myindex = 4

            Case "AIRPLANE", "AIRBORNE"
                myindex = 2

        End Select

        Return myindex
    End Function


End Class
