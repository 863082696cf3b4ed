' Shows transmitter stations as image markers on a map built from shapefile layers, and tests
' whether a coordinate lies over land. initDisplay adds a bounding-box layer, then a countries
' layer, then a markers layer bound to StationsStorage. addStations fills that same storage, so
' markers appear on the map once it is bound. CheckTerrestrial hit-tests the control, and the
' close button reports the window name through CloseEvent.
Imports DevExpress.Map
Imports DevExpress.Map.Native
Imports DevExpress.Utils
Imports DevExpress.XtraMap
Public Class StationsMap
    ''' <summary>
    ''' Public and created with the form, so addStations can fill it before or after initDisplay
    ''' binds it to the markers layer.
    ''' </summary>
    Public StationsStorage As MapItemStorage = New MapItemStorage()
    Dim TableStations As DataTable = New DataTable
    Public Event CloseEvent(windoname As String)
    Dim StationsAdapter As ListSourceDataAdapter = New ListSourceDataAdapter()

    Sub initDisplay()
        Dim StationsLayer As VectorItemsLayer = New VectorItemsLayer()
        ' Marker templates.
        Dim bgMarkerTemplateImage As Bitmap
        Dim CountriesLayer As VectorItemsLayer = New VectorItemsLayer()
        Dim CountriesLLayer As VectorItemsLayer = New VectorItemsLayer()
        Dim oceanLayer As VectorItemsLayer = New VectorItemsLayer()
        Dim graticuleLayer As VectorItemsLayer = New VectorItemsLayer()
        ' Zoom is capped at level 5 and tooltips and animation are off.
        MapControl1.EnableAnimation = False
        MapControl1.ShowToolTips = False
        MapControl1.MaxZoomLevel = 5
        MapControl1.RenderMode = RenderMode.AutoDetect

        ' Download shape files from "http://www.naturalearthdata.com/downloads/"
        Dim landFileUri As String = MapsFolder + "\ne_50m_land.shp"
        Dim countiresFileUri As String = MapsFolder + "\ne_50m_admin_0_countries.shp"
        Dim bboxfileUri As String = MapsFolder + "\ne_50m_wgs84_bounding_box.shp"
        Dim oceanFileUri As String = MapsFolder + "\ne_50m_ocean.shp"
        Dim graticuleFileUri As String = MapsFolder + "\ne_50m_graticules_15.shp"

        Dim myApplicationUri = New Uri(System.Reflection.Assembly.GetEntryAssembly().Location)

        Dim CountriesAdapter As ShapefileDataAdapter

        ' Each shapefile layer is loaded in its own Try, so a missing box file only shows a
        ' message and the countries and marker layers are still added.
        Try
            CountriesAdapter = New ShapefileDataAdapter() With {
            .FileUri = New Uri(myApplicationUri, bboxfileUri)
            }
            ' Create the bounding box vector layer.  
            CountriesLLayer = New VectorItemsLayer() With {.Data = CountriesAdapter}
            CountriesLLayer.ItemStyle.Stroke = Color.DarkSlateGray
            CountriesLLayer.ItemStyle.Fill = Color.CadetBlue

            MapControl1.Layers.Add(CountriesLLayer)

            CountriesLLayer.EnableHighlighting = False
            CountriesLLayer.EnableSelection = False
        Catch
            MsgBox("Error on importing Box Shapefile")
        End Try
        Try
            CountriesAdapter = New ShapefileDataAdapter() With {
            .FileUri = New Uri(myApplicationUri, countiresFileUri)
            }
            ' Create the countries vector layer.  
            CountriesLayer = New VectorItemsLayer() With {.Data = CountriesAdapter}
            CountriesLayer.ItemStyle.Stroke = Color.LightGoldenrodYellow
            CountriesLayer.ItemStyle.Fill = Color.Beige
            CountriesLayer.ItemStyle.StrokeWidth = 1

            MapControl1.Layers.Add(CountriesLayer)

            CountriesLayer.EnableHighlighting = False
            CountriesLayer.EnableSelection = False
        Catch
            MsgBox("Error on importing Country Shapefile")
        End Try


        ' Load marker images.
        Dim collection As New ImageCollection()
        collection.ImageSize = New Size(30, 30)


        bgMarkerTemplateImage = New Bitmap(MapsFolder + "/FSIcon.png")
        collection.Images.Add(bgMarkerTemplateImage)

        ' The markers layer is added after the box and countries layers.
        MapControl1.Layers.Add(StationsLayer)

        StationsLayer.Data = StationsStorage
        StationsLayer.EnableHighlighting = False
        StationsLayer.EnableSelection = False

    End Sub

    Sub addStations(StationList As List(Of TransmitterCls))

        ' BeginUpdate and EndUpdate batch the additions into a single refresh. Existing items are
        ' never cleared, so a second call adds its markers beside the earlier ones. An empty list
        ' adds nothing.
        StationsStorage.Items.BeginUpdate()

        For i = 0 To StationList.Count - 1
            Dim element As MapCustomElement = New MapCustomElement()
            element.Location = New GeoPoint(StationList(i).Latitude, StationList(i).Longitude)
            ' The relative icon path is opened once per station. The 30x30 copy is kept, and Using
            ' disposes the source file bitmap.
            Using sourceIcon As New Bitmap("AntennaIcon2.png")
                element.Image = New Bitmap(sourceIcon, New Size(30, 30))
            End Using
            StationsStorage.Items.Add(element)
        Next
        StationsStorage.Items.EndUpdate()

    End Sub

    Public Function CheckTerrestrial(longitude As Double, latitude As Double) As Boolean
        Dim ret As Boolean = False
        ' GeoPoint takes latitude first, and the arguments are swapped to match. This returns True
        ' only when exactly two map items lie under the point. With the box and countries layers
        ' loaded, a point over a country would hit both. A station marker at that point changes
        ' the count.
        If MapControl1.CalcHitInfo(New GeoPoint(latitude, longitude)).HitObjects.Count = 2 Then
            Return True
        End If
        Return ret
    End Function

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        ' The fixed name "ANTENNA" lets the listener tell which window asked to close.
        RaiseEvent CloseEvent("ANTENNA")
    End Sub
End Class
