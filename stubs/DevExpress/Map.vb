' Stand-in for DevExpress.XtraMap (the DevExpress map control), written from the program's callers:
' MapDisplay (the live world map) and StationsMap (the hidden land/sea test of TransmitterCls).
' MapControl draws its vector layers in the plain latitude/longitude (equirectangular) projection:
' shapefile polygons and lines read from the real .shp file, and the lines, polylines, bubbles and
' image elements the program adds. CalcHitInfo hit-tests a geographic point against the polygons.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO

Namespace Global.DevExpress.XtraMap

    Public Class GeoPoint
        ''' <summary>
        ''' Latitude and Longitude are read-only Friend fields in this stub, so code outside this
        ''' namespace can neither read nor change them, unlike DevExpress's GeoPoint, where both are
        ''' public settable properties.
        ''' </summary>
        Friend ReadOnly Latitude As Double
        Friend ReadOnly Longitude As Double

        Public Sub New(latitude As Double, longitude As Double)
            Me.Latitude = latitude
            Me.Longitude = longitude
        End Sub
    End Class

    ''' <summary>Plain latitude/longitude coordinates: the only projection this control draws.</summary>
    Public Class EPSG4326Projection
    End Class

    Public Class GeoMapCoordinateSystem
        Public Property Projection As EPSG4326Projection = New EPSG4326Projection()
    End Class

    Public Enum RenderMode
        AutoDetect
        Native
    End Enum

    Public Enum MapPrintSizeMode
        Normal
        Stretch
    End Enum

    Public Class MapPrintOptions
        Public Property SizeMode As MapPrintSizeMode
    End Class

    ''' <summary>Fill, stroke and text colour of a layer's items or of a navigation panel part.</summary>
    Public Class MapElementStyle
        Public Property Fill As Color
        Public Property Stroke As Color
        Public Property StrokeWidth As Integer = 1
        Public Property TextColor As Color
    End Class

    ''' <summary>Colours of the navigation panel; kept, the panel itself is not drawn.</summary>
    Public Class NavigationPanelOptions
        Public ReadOnly Property BackgroundStyle As New MapElementStyle()
        Public ReadOnly Property CoordinatesStyle As New MapElementStyle()
        Public ReadOnly Property HotTrackedItemStyle As New MapElementStyle()
        Public ReadOnly Property ItemStyle As New MapElementStyle()
        Public ReadOnly Property PressedItemStyle As New MapElementStyle()
        Public ReadOnly Property ScaleStyle As New MapElementStyle()
    End Class

    ''' <summary>Maps latitude/longitude to pixels of the world rectangle being drawn.</summary>
    Friend NotInheritable Class MapView
        Friend ReadOnly World As RectangleF
        Friend ReadOnly Map As MapControl

        Friend Sub New(world As RectangleF, map As MapControl)
            Me.World = world
            Me.Map = map
        End Sub

        Friend Function ToScreen(longitude As Double, latitude As Double) As PointF
            Return New PointF(CSng(World.X + (longitude + 180) / 360 * World.Width), CSng(World.Y + (90 - latitude) / 180 * World.Height))
        End Function

        Friend Function ToScreen(p As GeoPoint) As PointF
            Return ToScreen(p.Longitude, p.Latitude)
        End Function

        Friend Shared Function StrokePen(own As Color, ownWidth As Integer, style As MapElementStyle) As Pen
            Dim c As Color = If(own.IsEmpty, style.Stroke, own)
            If c.IsEmpty Then c = Color.Gray
            Return New Pen(c, Math.Max(1, If(ownWidth > 0, ownWidth, style.StrokeWidth)))
        End Function
    End Class

    Public MustInherit Class MapItem
        Friend MustOverride Sub Draw(g As Graphics, view As MapView, style As MapElementStyle, fill As Color)

        Friend Overridable Function Contains(p As GeoPoint) As Boolean
            Return False
        End Function
    End Class

    ''' <summary>A polygon (with holes, even-odd) or polyline record read from a shapefile.</summary>
    Friend NotInheritable Class ShapeItem
        Inherits MapItem
        Friend ReadOnly Parts As New List(Of PointF())   ' X longitude, Y latitude
        Friend IsArea As Boolean
        Friend Bounds As RectangleF

        Friend Overrides Sub Draw(g As Graphics, view As MapView, style As MapElementStyle, fill As Color)
            Using path As New GraphicsPath(FillMode.Alternate), p = MapView.StrokePen(Color.Empty, 0, style)
                For Each part In Parts
                    Dim pts = part.Select(Function(pt) view.ToScreen(pt.X, pt.Y)).ToArray()
                    If IsArea Then
                        path.AddPolygon(pts)
                    Else
                        path.StartFigure()
                        path.AddLines(pts)
                    End If
                Next
                If IsArea AndAlso fill.A > 0 Then
                    Using b As New SolidBrush(fill)
                        g.FillPath(b, path)
                    End Using
                End If
                If p.Color.A > 0 Then g.DrawPath(p, path)
            End Using
        End Sub

        Friend Overrides Function Contains(p As GeoPoint) As Boolean
            If Not IsArea OrElse Not Bounds.Contains(CSng(p.Longitude), CSng(p.Latitude)) Then Return False
            Dim inside As Boolean = False
            For Each part In Parts
                Dim j = part.Length - 1
                For i = 0 To part.Length - 1
                    If (part(i).Y > p.Latitude) <> (part(j).Y > p.Latitude) AndAlso
                       p.Longitude < (part(j).X - part(i).X) * (p.Latitude - part(i).Y) / (part(j).Y - part(i).Y) + part(i).X Then
                        inside = Not inside
                    End If
                    j = i
                Next
            Next
            Return inside
        End Function
    End Class

    Public Class MapLine
        Inherits MapItem
        Public Property Point1 As GeoPoint
        Public Property Point2 As GeoPoint
        Public Property Stroke As Color
        Public Property StrokeWidth As Integer

        Friend Overrides Sub Draw(g As Graphics, view As MapView, style As MapElementStyle, fill As Color)
            If Point1 Is Nothing OrElse Point2 Is Nothing Then Return
            Using p = MapView.StrokePen(Stroke, StrokeWidth, style)
                g.DrawLine(p, view.ToScreen(Point1), view.ToScreen(Point2))
            End Using
        End Sub
    End Class

    Public Class MapPolyline
        Inherits MapItem
        Public ReadOnly Property Points As New List(Of GeoPoint)
        Public Property Stroke As Color
        Public Property StrokeWidth As Integer

        Friend Overrides Sub Draw(g As Graphics, view As MapView, style As MapElementStyle, fill As Color)
            If Points.Count < 2 Then Return
            Using p = MapView.StrokePen(Stroke, StrokeWidth, style)
                g.DrawLines(p, Points.Select(Function(pt) view.ToScreen(pt)).ToArray())
            End Using
        End Sub
    End Class

    ''' <summary>A circle of Size pixels at Location, outlined in Stroke.</summary>
    Public Class MapBubble
        Inherits MapItem
        Public Property Location As GeoPoint
        Public Property Size As Double
        Public Property Stroke As Color

        Friend Overrides Sub Draw(g As Graphics, view As MapView, style As MapElementStyle, fill As Color)
            If Location Is Nothing Then Return
            Dim c = view.ToScreen(Location)
            Dim r = CSng(Size / 2)
            Using p = MapView.StrokePen(Stroke, 0, style)
                g.DrawEllipse(p, c.X - r, c.Y - r, 2 * r, 2 * r)
            End Using
        End Sub
    End Class

    ''' <summary>An image (its own, or ImageIndex in the map's ImageList) centred on Location, Text beneath it.</summary>
    Public Class MapCustomElement
        Inherits MapItem
        Public Property Image As Bitmap
        Public Property ImageIndex As Integer = -1
        Public Property Location As GeoPoint
        Public Property Text As String

        Friend Overrides Sub Draw(g As Graphics, view As MapView, style As MapElementStyle, fill As Color)
            If Location Is Nothing Then Return
            Dim c = view.ToScreen(Location)
            Dim img As Image = Image
            Dim imgSize As Size = If(img Is Nothing, System.Drawing.Size.Empty, img.Size)
            Dim list = view.Map.ImageList
            If img Is Nothing AndAlso list IsNot Nothing AndAlso ImageIndex >= 0 AndAlso ImageIndex < list.Images.Count Then
                img = CType(list.Images(ImageIndex), Image)
                imgSize = If(list.ImageSize.IsEmpty, img.Size, list.ImageSize)
            End If
            If img IsNot Nothing Then g.DrawImage(img, c.X - imgSize.Width / 2.0F, c.Y - imgSize.Height / 2.0F, imgSize.Width, imgSize.Height)
            If Not String.IsNullOrEmpty(Text) Then
                Dim textSize = g.MeasureString(Text, view.Map.Font)
                Using b As New SolidBrush(view.Map.ForeColor)
                    g.DrawString(Text, view.Map.Font, b, c.X - textSize.Width / 2, c.Y + imgSize.Height / 2.0F)
                End Using
            End If
        End Sub
    End Class

    Public Class MapItemCollection
        Inherits Collection(Of MapItem)
        Private updating As Integer
        Friend Event Changed()

        Public Sub BeginUpdate()
            updating += 1
        End Sub

        Public Sub EndUpdate()
            If updating > 0 Then updating -= 1
            If updating = 0 Then RaiseEvent Changed()
        End Sub

        Private Sub Notify()
            If updating = 0 Then RaiseEvent Changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As MapItem)
            MyBase.InsertItem(index, item)
            Notify()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As MapItem)
            MyBase.SetItem(index, item)
            Notify()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Notify()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Notify()
        End Sub
    End Class

    Public Class MapItemStorage
        Public ReadOnly Property Items As New MapItemCollection()
    End Class

    ''' <summary>Reads the polygons and polylines of the ESRI shapefile (.shp) named by FileUri into Items.</summary>
    Public Class ShapefileDataAdapter
        Inherits MapItemStorage
        Private uri As Uri

        Public Property FileUri As Uri
            Get
                Return uri
            End Get
            Set(value As Uri)
                uri = value
                Items.Clear()
                If value IsNot Nothing Then Load(If(value.IsFile, value.LocalPath, value.OriginalString))
            End Set
        End Property

        Private Shared Function ReadBigEndian(r As BinaryReader) As Integer
            Dim b = r.ReadBytes(4)
            Array.Reverse(b)
            Return BitConverter.ToInt32(b, 0)
        End Function

        Private Sub Load(path As String)
            ' Only the geometry in the .shp file is read. No attribute table (.dbf) is loaded, so
            ' the items carry no attributes, unlike the DevExpress adapter, which attaches each
            ' record's attributes to its item.
            Using r As New BinaryReader(File.OpenRead(path))
                If ReadBigEndian(r) <> 9994 Then Throw New InvalidDataException("Not a shapefile: " & path)
                r.BaseStream.Position = 100
                Dim shapes As New List(Of MapItem)
                While r.BaseStream.Position + 8 <= r.BaseStream.Length
                    ReadBigEndian(r)
                    Dim length = ReadBigEndian(r) * 2
                    Dim next_ = r.BaseStream.Position + length
                    Dim type = r.ReadInt32()
                    ' 3/13/23 polyline, 5/15/25 polygon (Z and M variants keep X,Y first); other shapes are skipped
                    If type Mod 10 = 3 OrElse type Mod 10 = 5 Then
                        Dim shape As New ShapeItem With {.IsArea = (type Mod 10 = 5)}
                        Dim xmin = r.ReadDouble(), ymin = r.ReadDouble(), xmax = r.ReadDouble(), ymax = r.ReadDouble()
                        shape.Bounds = RectangleF.FromLTRB(CSng(xmin), CSng(ymin), CSng(xmax), CSng(ymax))
                        Dim numParts = r.ReadInt32(), numPoints = r.ReadInt32()
                        Dim starts(numParts) As Integer
                        For i = 0 To numParts - 1
                            starts(i) = r.ReadInt32()
                        Next
                        starts(numParts) = numPoints
                        For i = 0 To numParts - 1
                            Dim pts(starts(i + 1) - starts(i) - 1) As PointF
                            For k = 0 To pts.Length - 1
                                pts(k) = New PointF(CSng(r.ReadDouble()), CSng(r.ReadDouble()))
                            Next
                            If pts.Length > 1 Then shape.Parts.Add(pts)
                        Next
                        shapes.Add(shape)
                    End If
                    r.BaseStream.Position = next_
                End While
                Items.BeginUpdate()
                For Each s In shapes
                    Items.Add(s)
                Next
                Items.EndUpdate()
            End Using
        End Sub
    End Class

    ''' <summary>Binds map items to a list data source; the program creates these but binds none.</summary>
    Public Class ListSourceDataAdapter
    End Class

    Public Class ColorizerColorItem
        Friend ReadOnly Color As Color

        Public Sub New(color As Color)
            Me.Color = color
        End Sub
    End Class

    Public MustInherit Class MapColorizer
        Friend MustOverride Function ColorsFor(items As MapItemCollection) As Color()
    End Class

    ''' <summary>Gives each polygon one of ColorItems so that polygons sharing a border vertex differ where the colours allow.</summary>
    Public Class GraphColorizer
        Inherits MapColorizer
        Public ReadOnly Property ColorItems As New List(Of ColorizerColorItem)
        Private cachedItems As MapItemCollection
        Private cachedColors As Color()

        Friend Overrides Function ColorsFor(items As MapItemCollection) As Color()
            If cachedItems Is items AndAlso cachedColors.Length = items.Count Then Return cachedColors
            Dim owners As New Dictionary(Of Long, List(Of Integer))
            Dim neighbours(items.Count - 1) As HashSet(Of Integer)
            For i = 0 To items.Count - 1
                neighbours(i) = New HashSet(Of Integer)
                Dim shape = TryCast(items(i), ShapeItem)
                If shape Is Nothing Then Continue For
                For Each part In shape.Parts
                    For Each p In part
                        Dim key = (CLng(Math.Round(p.X * 100000.0)) << 32) Xor (CLng(Math.Round(p.Y * 100000.0)) And &HFFFFFFFFL)
                        Dim list As List(Of Integer) = Nothing
                        If Not owners.TryGetValue(key, list) Then
                            list = New List(Of Integer)
                            owners.Add(key, list)
                        End If
                        If Not list.Contains(i) Then list.Add(i)
                    Next
                Next
            Next
            For Each list In owners.Values
                For Each a In list
                    For Each b In list
                        If a <> b Then neighbours(a).Add(b)
                    Next
                Next
            Next
            Dim index(items.Count - 1) As Integer
            Dim colors(items.Count - 1) As Color
            For i = 0 To items.Count - 1
                ' the first colour no coloured neighbour has; else the one fewest neighbours have
                Dim uses(Math.Max(ColorItems.Count, 1) - 1) As Integer
                For Each n In neighbours(i)
                    If n < i Then uses(index(n)) += 1
                Next
                index(i) = Array.IndexOf(uses, uses.Min())
                colors(i) = If(ColorItems.Count = 0, Color.Empty, ColorItems(index(i)).Color)
            Next
            cachedItems = items
            cachedColors = colors
            Return colors
        End Function
    End Class

    Public Class VectorItemsLayer
        Private storage As MapItemStorage
        Friend Map As MapControl
        Public Property Colorizer As MapColorizer
        ''' <summary>
        ''' EnableHighlighting and EnableSelection are kept, but nothing reads them. Items are never
        ''' highlighted or selected here, unlike DevExpress, where these switch on highlighting and
        ''' selection of the layer's items under the mouse.
        ''' </summary>
        Public Property EnableHighlighting As Boolean
        Public Property EnableSelection As Boolean
        Public ReadOnly Property ItemStyle As New MapElementStyle()

        Public Property Data As MapItemStorage
            Get
                Return storage
            End Get
            Set(value As MapItemStorage)
                If storage IsNot Nothing Then RemoveHandler storage.Items.Changed, AddressOf DataChanged
                storage = value
                If storage IsNot Nothing Then AddHandler storage.Items.Changed, AddressOf DataChanged
                DataChanged()
            End Set
        End Property

        Private Sub DataChanged()
            If Map IsNot Nothing Then Map.LayerChanged(Me)
        End Sub

        Friend Sub Draw(g As Graphics, view As MapView)
            If storage Is Nothing Then Return
            Dim fills As Color() = If(Colorizer Is Nothing, Nothing, Colorizer.ColorsFor(storage.Items))
            For i = 0 To storage.Items.Count - 1
                storage.Items(i).Draw(g, view, ItemStyle, If(fills Is Nothing, ItemStyle.Fill, fills(i)))
            Next
        End Sub
    End Class

    Public Class LayerCollection
        Inherits Collection(Of VectorItemsLayer)
        Private ReadOnly owner As MapControl

        Friend Sub New(owner As MapControl)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As VectorItemsLayer)
            MyBase.InsertItem(index, item)
            item.Map = owner
            owner.Redraw()
        End Sub
    End Class

    Public Class MapHitInfo
        Public ReadOnly Property HitObjects As New List(Of MapItem)
    End Class

    ''' <summary>
    ''' Draws the whole world, its layers in the order they were added, fitted in the control at the
    ''' 2:1 aspect of the latitude/longitude projection.
    ''' </summary>
    Public Class MapControl
        Inherits Control
        Implements ISupportInitialize

        Private renderSuspended As Integer
        Private cache As Bitmap
        Private cachedLayers As Integer
        Public Property CoordinateSystem As GeoMapCoordinateSystem = New GeoMapCoordinateSystem()
        Public Property EnableAnimation As Boolean
        Public Property ImageList As DevExpress.Utils.ImageCollection
        Public Property InitialMapSize As Size
        ''' <summary>
        ''' MaxZoomLevel, EnableAnimation, RenderMode and ShowToolTips are stored only. This stub
        ''' always draws the whole world, with no zooming, panning, animation or tool tips, all of
        ''' which the DevExpress control provides.
        ''' </summary>
        Public Property MaxZoomLevel As Integer
        Public Property RenderMode As RenderMode
        Public Property ShowToolTips As Boolean
        Public ReadOnly Property Layers As LayerCollection
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property NavigationPanelOptions As New NavigationPanelOptions()
        Public ReadOnly Property PrintOptions As New MapPrintOptions()

        Public Sub New()
            Layers = New LayerCollection(Me)
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Sub Redraw()
            If renderSuspended = 0 Then Invalidate()
        End Sub

        Public Sub SuspendRender()
            renderSuspended += 1
        End Sub

        Public Sub ResumeRender()
            If renderSuspended > 0 Then renderSuspended -= 1
            Redraw()
        End Sub

        ''' <summary>Drops the cached drawing of the bottom layers when one of them changes.</summary>
        Friend Sub LayerChanged(layer As VectorItemsLayer)
            If Layers.IndexOf(layer) < cachedLayers AndAlso cache IsNot Nothing Then
                cache.Dispose()
                cache = Nothing
            End If
            Redraw()
        End Sub

        Private Sub DrawLayers(g As Graphics, bounds As Rectangle, first As Integer, last As Integer)
            Dim w = Math.Min(bounds.Width, bounds.Height * 2.0F)
            Dim world As New RectangleF(bounds.X + (bounds.Width - w) / 2, bounds.Y + (bounds.Height - w / 2) / 2, w, w / 2)
            Dim view As New MapView(world, Me)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.SetClip(world)
            For i = first To last
                Layers(i).Draw(g, view)
            Next
            g.ResetClip()
        End Sub

        ''' <summary>
        ''' The shapefile layers at the bottom do not change once read, so they are drawn once per
        ''' size into a cached bitmap; the layers above them are drawn over it each time.
        ''' </summary>
        Private Sub DrawMap(g As Graphics, bounds As Rectangle)
            If bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
            Dim fixedLayers = 0
            While fixedLayers < Layers.Count AndAlso TypeOf Layers(fixedLayers).Data Is ShapefileDataAdapter
                fixedLayers += 1
            End While
            If cache Is Nothing OrElse cache.Size <> bounds.Size OrElse cachedLayers <> fixedLayers Then
                If cache IsNot Nothing Then cache.Dispose()
                cache = New Bitmap(bounds.Width, bounds.Height)
                cachedLayers = fixedLayers
                Using cg = Graphics.FromImage(cache), b As New SolidBrush(BackColor)
                    cg.FillRectangle(b, 0, 0, bounds.Width, bounds.Height)
                    DrawLayers(cg, New Rectangle(Point.Empty, bounds.Size), 0, fixedLayers - 1)
                End Using
            End If
            g.DrawImageUnscaled(cache, bounds.Location)
            DrawLayers(g, bounds, fixedLayers, Layers.Count - 1)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            DrawMap(e.Graphics, ClientRectangle)
            MyBase.OnPaint(e)
        End Sub

        ''' <summary>Lists the polygons, of every layer, that contain the point.</summary>
        Public Function CalcHitInfo(point As GeoPoint) As MapHitInfo
            ' Only shapefile polygons can be hit, because MapLine, MapPolyline, MapBubble and
            ' MapCustomElement keep the base Contains, which returns False. The point is
            ' geographic here, whereas DevExpress's CalcHitInfo takes a point in control pixels.
            Dim info As New MapHitInfo()
            For Each layer In Layers
                If layer.Data Is Nothing Then Continue For
                For Each item In layer.Data.Items
                    If item.Contains(point) Then info.HitObjects.Add(item)
                Next
            Next
            Return info
        End Function

        Private Function RenderImage() As Bitmap
            Dim size = If(ClientSize.Width > 0 AndAlso ClientSize.Height > 0, ClientSize, InitialMapSize)
            Dim bmp As New Bitmap(Math.Max(size.Width, 1), Math.Max(size.Height, 1))
            Using g = Graphics.FromImage(bmp)
                DrawMap(g, New Rectangle(Point.Empty, bmp.Size))
            End Using
            Return bmp
        End Function

        Public Sub ExportToImage(fileName As String, format As ImageFormat)
            Using bmp = RenderImage(), stream = File.Create(fileName)
                bmp.Save(stream, format)
            End Using
        End Sub

        ''' <summary>Previews and prints the drawn map through a PrintDocument, stretched to the page margins in Stretch mode.</summary>
        Public Sub ShowRibbonPrintPreview()
            ' The preview is the plain Windows Forms PrintPreviewDialog showing one page of the
            ' rendered bitmap, not the DevExpress ribbon print preview window.
            Using bmp = RenderImage(), doc As New PrintDocument(), dlg As New PrintPreviewDialog()
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        If PrintOptions.SizeMode = MapPrintSizeMode.Stretch Then
                            e.Graphics.DrawImage(bmp, e.MarginBounds)
                        Else
                            e.Graphics.DrawImage(bmp, e.MarginBounds.Location)
                        End If
                    End Sub
                dlg.Document = doc
                dlg.ShowDialog(FindForm())
            End Using
        End Sub
    End Class
End Namespace
