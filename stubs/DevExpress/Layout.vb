' Stand-in for DevExpress.XtraLayout (LayoutControl, LayoutControlGroup, LayoutControlItem, EmptySpaceItem and their
' options) and DevExpress.XtraLayout.Utils (Padding, LayoutVisibility), written from the program's callers.
' The layout control keeps each control where the designer placed it, closing up rows and columns where the program hides
' or resizes items; it shows or hides controls as items' and groups' Visibility change, and paints the group frames and each item's
' caption in the room the designer left beside its control.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace Global.DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility
        Always
        Never
    End Enum

    ''' <summary>Item padding or group spacing: left, right, top, bottom.</summary>
    Public Class Padding
        Friend ReadOnly Left, Right, Top, Bottom As Integer
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
    End Class
End Namespace

Namespace Global.DevExpress.XtraLayout
    Public Enum SizeConstraintsType
        Custom
    End Enum

    Public Enum TextAlignModeGroup
        AlignWithChildren
    End Enum

    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public Class OptionsItemText
        Friend Distance As Integer?
        Public Property TextAlignMode As TextAlignModeGroup

        ''' <summary>Room between the captions and the controls of the group's items, unless an item sets its own.</summary>
        Public Property TextToControlDistance As Integer
            Get
                Return Distance.GetValueOrDefault(5)
            End Get
            Set(value As Integer)
                Distance = value
            End Set
        End Property
    End Class

    ''' <summary>What LayoutControl.OptionsView holds.</summary>
    Public Class LayoutOptionsView
        Public Property UseParentAutoScaleFactor As Boolean
        Public Property AllowGlyphSkinning As Boolean
    End Class

    ''' <summary>What LayoutControl.Appearance holds.</summary>
    Public Class LayoutAppearance
        Public ReadOnly Property Control As New AppearanceObject()
    End Class

    ''' <summary>What LayoutControlItem.ImageOptions holds.</summary>
    Public Class ItemImageOptions
        Public Property ImageToTextDistance As Integer
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property Alignment As ContentAlignment
    End Class

    ''' <summary>What LayoutControlGroup.CaptionImageOptions holds; the image is painted in the group's header.</summary>
    Public Class GroupCaptionImageOptions
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property Image As Image
        Public Property Padding As Utils.Padding
    End Class

    ''' <summary>What LayoutControlGroup.OptionsTableLayoutItem holds.</summary>
    Public Class TableLayoutItemOptions
        Public Property RowIndex As Integer
        Public Property ColumnIndex As Integer
    End Class

    Public Class LayoutGroupItemCollection
        Friend ReadOnly List As New List(Of BaseLayoutItem)
        Private ReadOnly _group As LayoutControlGroup
        Friend Sub New(group As LayoutControlGroup)
            _group = group
        End Sub
        Public Sub AddRange(items As BaseLayoutItem())
            For Each it In items
                List.Add(it)
                it.Parent = _group
                it.ShowState()
            Next
        End Sub
    End Class

    ''' <summary>Common part of layout items and groups: place, size, caption and visibility.</summary>
    Public Class BaseLayoutItem
        Implements ISupportInitialize
        Friend Parent As LayoutControlGroup
        ''' <summary>The designer's place and size of the item.</summary>
        Friend Designed As RectangleF
        ''' <summary>Where the last arrange put the item in its group, its size and narrowing then.</summary>
        Friend X, Y, W, H, Narrowed As Single
        ''' <summary>How far the item's control has been moved from the designer's place, and narrowed.</summary>
        Friend OffsetX, OffsetY, Cut As Single
        Private _text As String = ""
        Private _textVisible As Boolean = True
        Private _visibility As Utils.LayoutVisibility

        Public Sub New()
            AddHandler AppearanceItemCaption.Changed, AddressOf Repaint
        End Sub

        Friend Sub Repaint(sender As Object, e As EventArgs)
            Owner?.Invalidate()
        End Sub

        Public Property Name As String
        Public Property CustomizationFormText As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property Padding As New Utils.Padding(5, 5, 5, 5)
        Public Property Spacing As New Utils.Padding(0, 0, 0, 0)
        Public Property TextSize As Size
        Public Property TextLocation As Locations
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Owner?.Invalidate()
            End Set
        End Property

        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(value As Boolean)
                _textVisible = value
                Owner?.Invalidate()
            End Set
        End Property

        Public Property Visibility As Utils.LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As Utils.LayoutVisibility)
                _visibility = value
                ShowState()
                Owner?.Arrange()
            End Set
        End Property

        ''' <summary>Widens or narrows the item; an item's control follows.</summary>
        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Dim delta = value - Size.Width
                Size = New Size(value, Size.Height)
                Resized(delta)
                Owner?.Arrange()
            End Set
        End Property

        ''' <summary>The layout control this item belongs to, through its groups up to the root.</summary>
        Friend ReadOnly Property Owner As LayoutControl
            Get
                Dim g = If(TryCast(Me, LayoutControlGroup), Parent)
                While g IsNot Nothing AndAlso g.Parent IsNot Nothing
                    g = g.Parent
                End While
                Return g?.OwnerControl
            End Get
        End Property

        ''' <summary>True when this item and all the groups holding it are visible.</summary>
        Friend ReadOnly Property Shown As Boolean
            Get
                Return _visibility = Utils.LayoutVisibility.Always AndAlso (Parent Is Nothing OrElse Parent.Shown)
            End Get
        End Property

        ''' <summary>Shows or hides the controls under this item as its visibility says.</summary>
        Friend Overridable Sub ShowState()
        End Sub

        Friend Overridable Sub Resized(delta As Integer)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
        Public Property AllowHotTrack As Boolean
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Private _control As System.Windows.Forms.Control
        Private _enabled As Boolean = True
        Private _distance As Integer?

        Public Sub New()
            AddHandler AppearanceItemCaptionDisabled.Changed, AddressOf Repaint
        End Sub

        Public Event Click As EventHandler
        Public Property ControlAlignment As ContentAlignment
        Public Property TextAlignMode As TextAlignModeItem

        ''' <summary>Room between caption and control: the item's own, else the nearest group's setting.</summary>
        Public Property TextToControlDistance As Integer
            Get
                If _distance.HasValue Then Return _distance.Value
                Dim g = Parent
                While g IsNot Nothing AndAlso Not g.OptionsItemText.Distance.HasValue
                    g = g.Parent
                End While
                Return If(g Is Nothing, 5, g.OptionsItemText.TextToControlDistance)
            End Get
            Set(value As Integer)
                _distance = value
            End Set
        End Property
        Public ReadOnly Property AppearanceItemCaptionDisabled As New AppearanceObject()
        Public ReadOnly Property ImageOptions As New ItemImageOptions()

        Public Property Control As System.Windows.Forms.Control
            Get
                Return _control
            End Get
            Set(value As System.Windows.Forms.Control)
                _control = value
                If value Is Nothing Then Return
                If Not Shown Then value.Visible = False
                If Not _enabled Then value.Enabled = False
            End Set
        End Property

        ''' <summary>Enables or disables the item's control; the caption turns to its disabled appearance.</summary>
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If _control IsNot Nothing Then _control.Enabled = value
                Owner?.Invalidate()
            End Set
        End Property

        Friend Overrides Sub ShowState()
            If _control IsNot Nothing Then _control.Visible = Shown
        End Sub

        Friend Overrides Sub Resized(delta As Integer)
            If _control IsNot Nothing Then _control.Width += CInt(delta * If(Owner?.Scaling.Width, 1))
        End Sub

        Friend Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Friend OwnerControl As LayoutControl

        Public Sub New()
            Items = New LayoutGroupItemCollection(Me)
            AddHandler AppearanceGroup.Changed, AddressOf Repaint
        End Sub

        Public ReadOnly Property Items As LayoutGroupItemCollection
        Public Property AllowBorderColorBlending As Boolean
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property GroupBordersVisible As Boolean = True
        Public Property Tag As String
        Public ReadOnly Property AppearanceGroup As New AppearanceObject()
        Public ReadOnly Property CaptionImageOptions As New GroupCaptionImageOptions()
        Public ReadOnly Property OptionsItemText As New OptionsItemText()
        Public ReadOnly Property OptionsTableLayoutItem As New TableLayoutItemOptions()

        Friend Overrides Sub ShowState()
            For Each it In Items.List
                it.ShowState()
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A container whose controls stay where the designer put them, rows and columns closed up over hidden items. It paints the
    ''' frames and captions of its groups and each shown item's caption beside its control, and raises an item's Click
    ''' when its caption is clicked.
    ''' </summary>
    Public Class LayoutControl
        Inherits Control
        Implements ISupportInitialize
        Private _root As LayoutControlGroup
        Private _scale As New SizeF(1, 1)
        Private _ready As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Appearance As New LayoutAppearance()
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property OptionsView As New LayoutOptionsView()

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                If _root IsNot Nothing Then _root.OwnerControl = Nothing
                _root = value
                If value IsNot Nothing Then value.OwnerControl = Me : value.ShowState()
                Invalidate()
            End Set
        End Property

        ''' <summary>Lays the items out again, closed up.</summary>
        Public Sub BestFit()
            Arrange()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Ready()
        End Sub

        ''' <summary>
        ''' Once the designer has set everything: where its view was scrolled (controls placed at negative positions, the
        ''' content larger than the control less the designer's 17-pixel scroll bars), the controls move back to the
        ''' unscrolled place; then the items are arranged.
        ''' </summary>
        Private Sub Ready()
            If _ready OrElse _root Is Nothing Then Return
            _ready = True
            For Each it In AllItems(_root)
                it.Designed = New RectangleF(it.Location, it.Size)
            Next
            Dim shift As New System.Drawing.Size()
            If Controls.Cast(Of Control)().Any(Function(c) c.Left < 0) Then shift.Width = Math.Max(0, _root.Size.Width - CInt(Width / _scale.Width) + 17)
            If Controls.Cast(Of Control)().Any(Function(c) c.Top < 0) Then shift.Height = Math.Max(0, _root.Size.Height - CInt(Height / _scale.Height) + 17)
            If Not shift.IsEmpty Then
                For Each c As Control In Controls
                    c.Location += shift
                Next
            End If
            Arrange()
        End Sub

        ''' <summary>
        ''' Lays the items out again, closed up, and moves each control with its item. In each group the items are cut
        ''' into rows where no item straddles the cut, else into columns, and so on down to single items, as the designer
        ''' put them; a hidden item, or a row or column whose items are all hidden, gives up its room, so the rows below
        ''' it move up and the columns on its right move left, and a group shrinks by what its items gave up. Items keep
        ''' their widths (a widened item pushes its neighbours on); a row wider than its room narrows its widest items
        ''' that can narrow.
        ''' </summary>
        Friend Sub Arrange()
            If Not _ready OrElse _root Is Nothing OrElse ClientSize.Width <= 0 Then Return
            Dim inset = ItemsOrigin(_root)
            LayGroup(_root, ClientSize.Width / _scale.Width - 2 * If(inset.HasValue, Math.Max(0, inset.Value.X), 0))
            Follow(_root, 0, 0)
            Invalidate()
        End Sub

        ''' <summary>Lays out a group's items within room, their places kept relative to the group; returns their size.</summary>
        Private Function LayGroup(g As LayoutControlGroup, room As Single) As SizeF
            If g.Items.List.Count = 0 Then Return SizeF.Empty
            Dim s = Lay(g.Items.List, room)
            Dim o = Corner(g.Items.List)
            Shift(g.Items.List, o.X, o.Y)
            Return s
        End Function

        ''' <summary>
        ''' Lays out items that fill a rectangle of the designer's, from (0, 0) at its top left; returns the size they
        ''' take. Items take none when all of them, or all those that are no empty space, are hidden.
        ''' </summary>
        Private Function Lay(items As List(Of BaseLayoutItem), room As Single) As SizeF
            Dim content = items.Where(Function(i) Not TypeOf i Is EmptySpaceItem).ToList()
            If If(content.Count = 0, items, content).All(Function(i) i.Visibility <> Utils.LayoutVisibility.Always) Then
                Shift(items, -items.Min(Function(i) i.X), -items.Min(Function(i) i.Y))
                Return SizeF.Empty
            End If
            If items.Count = 1 Then Return Leaf(items(0), room)
            Dim o = Corner(items)
            For Each across In {True, False}
                Dim parts = Slice(items, across)
                If parts.Count < 2 Then Continue For
                Dim starts = parts.Select(Function(p) Corner(p)).ToList()
                Dim gaps As New List(Of Single)
                Dim last = If(across, o.Y, o.X)
                For k = 0 To parts.Count - 1
                    gaps.Add(If(across, starts(k).Y, starts(k).X) - last)
                    last = parts(k).Max(Function(i) If(across, i.Designed.Bottom, i.Designed.Right))
                Next
                Dim sizes = parts.Select(Function(p, k) Lay(p, If(across, room - (starts(k).X - o.X), Single.PositiveInfinity))).ToList()
                If Not across Then Narrow(parts, sizes, room - gaps.Sum())
                Dim pos = 0!, ext = 0!
                For k = 0 To parts.Count - 1
                    pos += gaps(k)
                    Dim cross = If(across, starts(k).X - o.X, starts(k).Y - o.Y)
                    If across Then Shift(parts(k), cross, pos) Else Shift(parts(k), pos, cross)
                    pos += If(across, sizes(k).Height, sizes(k).Width)
                    ext = Math.Max(ext, cross + If(across, sizes(k).Width, sizes(k).Height))
                Next
                Return If(across, New SizeF(ext, pos), New SizeF(pos, ext))
            Next
            ' No cut goes through: the items keep the designer's places.
            Dim size As SizeF
            For Each it In items
                Dim s = Leaf(it, room - (it.Designed.X - o.X))
                Shift({it}, it.Designed.X - o.X, it.Designed.Y - o.Y)
                If it.Visibility = Utils.LayoutVisibility.Always Then size = New SizeF(Math.Max(size.Width, it.X + s.Width), Math.Max(size.Height, it.Y + s.Height))
            Next
            Return size
        End Function

        ''' <summary>Narrows the widest columns of a row that can narrow until the row fits its room.</summary>
        Private Sub Narrow(parts As List(Of List(Of BaseLayoutItem)), sizes As List(Of SizeF), room As Single)
            Dim over = sizes.Sum(Function(s) s.Width) - room
            For Each k In Enumerable.Range(0, parts.Count).OrderByDescending(Function(i) sizes(i).Width).ToList()
                If over < 1 Then Return
                Dim s = Lay(parts(k), sizes(k).Width - over)
                If s.Width < sizes(k).Width Then
                    over -= sizes(k).Width - s.Width
                    sizes(k) = s
                Else
                    Lay(parts(k), Single.PositiveInfinity)
                End If
            Next
        End Sub

        ''' <summary>Lays out one item at (0, 0): a group around its items, an item narrowed to room where it can.</summary>
        Private Function Leaf(it As BaseLayoutItem, room As Single) As SizeF
            it.X = 0 : it.Y = 0
            Dim g = TryCast(it, LayoutControlGroup)
            If g Is Nothing OrElse g.Items.List.Count = 0 Then
                it.Narrowed = If(g Is Nothing, Math.Max(0, Math.Min(Spare(it), it.Size.Width - room)), 0)
                it.W = it.Size.Width - it.Narrowed
                it.H = it.Size.Height
            Else
                Dim d = Extent(g.Items.List)
                Dim s = LayGroup(g, Math.Min(room, it.Size.Width) - it.Size.Width + d.Width)
                it.W = it.Size.Width - d.Width + s.Width
                it.H = it.Size.Height - d.Height + s.Height
            End If
            Return New SizeF(it.W, it.H)
        End Function

        ''' <summary>
        ''' Moves and narrows each shown item's control by what its item moved and narrowed since last time. A label shorter
        ''' than a line of its font grows to it, as far as its item's bottom padding allows: mono draws no line it cannot fit.
        ''' </summary>
        Private Sub Follow(g As LayoutControlGroup, dx As Single, dy As Single)
            For Each it In g.Items.List.Where(Function(i) i.Visibility = Utils.LayoutVisibility.Always)
                Dim ox = dx + it.X - it.Designed.X, oy = dy + it.Y - it.Designed.Y
                Dim c = TryCast(it, LayoutControlItem)?.Control
                If c IsNot Nothing Then
                    Dim h = If(TypeOf c Is Label, Math.Min(TextRenderer.MeasureText("Ag", c.Font).Height, Py(it.Size.Height - it.Padding.Top)), 0)
                    c.Bounds = New Rectangle(c.Left + Px(ox) - Px(it.OffsetX), c.Top + Py(oy) - Py(it.OffsetY),
                                             c.Width - Px(it.Narrowed) + Px(it.Cut), Math.Max(c.Height, h))
                End If
                it.OffsetX = ox : it.OffsetY = oy : it.Cut = it.Narrowed
                If TypeOf it Is LayoutControlGroup Then Follow(CType(it, LayoutControlGroup), ox, oy)
            Next
        End Sub

        ''' <summary>The items cut into rows (across) or columns where no item straddles the cut, in order.</summary>
        Private Shared Function Slice(items As List(Of BaseLayoutItem), across As Boolean) As List(Of List(Of BaseLayoutItem))
            Dim parts As New List(Of List(Of BaseLayoutItem))
            Dim last = Single.NegativeInfinity
            For Each it In items.OrderBy(Function(i) If(across, i.Designed.Y, i.Designed.X))
                Dim r = it.Designed
                If If(across, r.Y, r.X) >= last Then parts.Add(New List(Of BaseLayoutItem))
                parts(parts.Count - 1).Add(it)
                last = Math.Max(last, If(across, r.Bottom, r.Right))
            Next
            Return parts
        End Function

        Private Shared Function Corner(items As IEnumerable(Of BaseLayoutItem)) As PointF
            Return New PointF(items.Min(Function(i) i.Designed.X), items.Min(Function(i) i.Designed.Y))
        End Function

        Private Shared Function Extent(items As IEnumerable(Of BaseLayoutItem)) As SizeF
            Dim o = Corner(items)
            Return New SizeF(items.Max(Function(i) i.Designed.Right) - o.X, items.Max(Function(i) i.Designed.Bottom) - o.Y)
        End Function

        Private Shared Sub Shift(items As IEnumerable(Of BaseLayoutItem), dx As Single, dy As Single)
            For Each it In items
                it.X += dx : it.Y += dy
            Next
        End Sub

        ''' <summary>How much narrower an item can be: groups and items whose control has no fixed width, down to 30.</summary>
        Private Shared Function Spare(it As BaseLayoutItem) As Single
            Dim c = TryCast(it, LayoutControlItem)?.Control
            If TypeOf it Is EmptySpaceItem OrElse it.MaxSize.Width > 0 OrElse
               (c IsNot Nothing AndAlso (c.AutoSize OrElse c.MinimumSize.Width > 0 OrElse c.MaximumSize.Width > 0)) Then Return 0
            Return Math.Max(0, it.Size.Width - Math.Max(it.MinSize.Width, 30))
        End Function

        Private Function Px(v As Single) As Integer
            Return CInt(Math.Round(v * _scale.Width))
        End Function

        Private Function Py(v As Single) As Integer
            Return CInt(Math.Round(v * _scale.Height))
        End Function

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Arrange()
        End Sub

        ' The items keep the designer's sizes; when the form scales its controls to the font, the items scale with them.
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            _scale = New SizeF(_scale.Width * factor.Width, _scale.Height * factor.Height)
            MyBase.ScaleControl(factor, specified)
        End Sub

        Friend ReadOnly Property Scaling As SizeF
            Get
                Return _scale
            End Get
        End Property

        Private Function ToPixels(r As RectangleF) As Rectangle
            Return Rectangle.Round(New RectangleF(r.X * _scale.Width, r.Y * _scale.Height, r.Width * _scale.Width, r.Height * _scale.Height))
        End Function

        ''' <summary>Where a control is, in the designer's units.</summary>
        Private Function Placed(c As Control) As RectangleF
            Return New RectangleF(c.Left / _scale.Width, c.Top / _scale.Height, c.Width / _scale.Width, c.Height / _scale.Height)
        End Function

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Ready()
        End Sub

        Private Iterator Function AllItems(g As LayoutControlGroup) As IEnumerable(Of BaseLayoutItem)
            If g Is Nothing Then Return
            Yield g
            For Each it In g.Items.List
                Dim inner = TryCast(it, LayoutControlGroup)
                If inner Is Nothing Then
                    Yield it
                Else
                    For Each s In AllItems(inner)
                        Yield s
                    Next
                End If
            Next
        End Function

        ''' <summary>The first of item, its groups upward, whose appearance uses the value; Nothing when none does.</summary>
        Private Shared Function Look(Of T)(it As BaseLayoutItem, pick As Func(Of AppearanceObject, T),
                                           used As Func(Of AppearanceOptions, Boolean), group As Boolean) As Object
            While it IsNot Nothing
                Dim a = If(group, TryCast(it, LayoutControlGroup)?.AppearanceGroup, it.AppearanceItemCaption)
                If a IsNot Nothing AndAlso used(a.Options) Then Return pick(a)
                it = it.Parent
            End While
            Return Nothing
        End Function

        ''' <summary>
        ''' Where an item's caption goes, in the designer's units: beside its control on the side where the designer
        ''' left room for it (the item's TextLocation when room is there), at the item's text-to-control distance or
        ''' nearer when the room is short. Empty when the item has no caption.
        ''' </summary>
        Private Function CaptionBounds(it As LayoutControlItem, ByRef side As Locations) As RectangleF
            If it.Control Is Nothing OrElse Not it.TextVisible Then Return RectangleF.Empty
            Dim c = Placed(it.Control)
            Dim ts As SizeF = it.TextSize
            If ts.Width <= 0 OrElse ts.Height <= 0 Then
                Dim m = TextRenderer.MeasureText(it.Text, Font)
                ts = New SizeF(m.Width / _scale.Width, m.Height / _scale.Height)
            End If
            If ts.Width <= 0 Then Return RectangleF.Empty
            Dim p = it.Padding
            Dim roomX = it.Size.Width - p.Left - p.Right - c.Width
            Dim roomY = it.Size.Height - p.Top - p.Bottom - c.Height
            Dim fitsX = roomX * 2 >= ts.Width, fitsY = roomY * 2 >= ts.Height
            side = If(it.TextLocation = Locations.Default, Locations.Left, it.TextLocation)
            If side = Locations.Top AndAlso Not fitsY AndAlso fitsX Then side = Locations.Left
            If side <> Locations.Top AndAlso Not fitsX AndAlso fitsY Then side = Locations.Top
            Dim gap = Math.Max(0, Math.Min(it.TextToControlDistance, If(side = Locations.Top, roomY - ts.Height, roomX - ts.Width)))
            Select Case side
                Case Locations.Top
                    Return New RectangleF(c.Left, c.Top - gap - ts.Height, Math.Max(c.Width, ts.Width), ts.Height)
                Case Locations.Right
                    Return New RectangleF(c.Right + gap, c.Top, ts.Width, c.Height)
                Case Else
                    Return New RectangleF(c.Left - gap - ts.Width, c.Top, ts.Width, c.Height)
            End Select
        End Function

        ''' <summary>Where a group's items start, in the designer's units, found from the controls placed in them.</summary>
        Private Function ItemsOrigin(g As LayoutControlGroup) As PointF?
            Dim votes As New Dictionary(Of Point, Integer)
            Dim items = g.Items.List.OfType(Of LayoutControlItem)().Where(Function(i) i.Control IsNot Nothing).ToList()
            If items.Any(Function(i) i.Visibility = Utils.LayoutVisibility.Always) Then items.RemoveAll(Function(i) i.Visibility <> Utils.LayoutVisibility.Always)
            For Each ci In items
                Dim side As Locations
                Dim r = CaptionBounds(ci, side)
                Dim c = Placed(ci.Control)
                Dim dx = ci.Padding.Left + If(Not r.IsEmpty AndAlso side = Locations.Left, c.Left - r.Left, 0)
                Dim dy = ci.Padding.Top + If(Not r.IsEmpty AndAlso side = Locations.Top, c.Top - r.Top, 0)
                Dim o = Point.Round(New PointF(c.Left - dx - ci.Location.X - ci.OffsetX + g.OffsetX, c.Top - dy - ci.Location.Y - ci.OffsetY + g.OffsetY))
                votes(o) = If(votes.ContainsKey(o), votes(o), 0) + 1
            Next
            If votes.Count > 0 Then Return votes.OrderByDescending(Function(v) v.Value).First().Key
            For Each sg In g.Items.List.OfType(Of LayoutControlGroup)()
                If sg.GroupBordersVisible Then Continue For
                Dim o = ItemsOrigin(sg)
                If o.HasValue Then Return New PointF(o.Value.X - sg.Location.X - sg.OffsetX + g.OffsetX, o.Value.Y - sg.Location.Y - sg.OffsetY + g.OffsetY)
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _root Is Nothing OrElse Not _root.Shown Then Return
            PaintGroup(e.Graphics, _root, New RectangleF(0, 0, ClientSize.Width / _scale.Width, ClientSize.Height / _scale.Height))
            For Each ci In AllItems(_root).OfType(Of LayoutControlItem)()
                Dim side As Locations
                Dim rd = CaptionBounds(ci, side)
                If rd.IsEmpty OrElse Not ci.Shown OrElse ci.Text.Length = 0 Then Continue For
                Dim r = ToPixels(rd)
                Dim back = Look(ci, Function(a) a.BackColor, Function(o) o.UseBackColor, False)
                If back IsNot Nothing Then Using b As New SolidBrush(CType(back, Color)) : e.Graphics.FillRectangle(b, r) : End Using
                Dim fore = Look(ci, Function(a) a.ForeColor, Function(o) o.UseForeColor, False)
                If Not ci.Enabled Then
                    Dim dis = ci.AppearanceItemCaptionDisabled
                    fore = If(dis.Options.UseForeColor, dis.ForeColor, SystemColors.GrayText)
                End If
                Dim align = Look(ci, Function(a) a.TextOptions?.HAlignment, Function(o) o.UseTextOptions, False)
                Dim font = If(CType(Look(ci, Function(a) a.Font, Function(o) o.UseFont, False), Font), Me.Font)
                ' A font wider than the designer's (mono's substitutes) gets a smaller size where the caption has no room.
                Dim room = If(side = Locations.Top, Math.Max(r.Width, Px(ci.Size.Width - ci.Cut - ci.Padding.Left - ci.Padding.Right)), r.Width)
                Dim w = e.Graphics.MeasureString(ci.Text, font).Width
                Using small = If(w > room, New Font(font.FontFamily, font.Size * Math.Max(0.8!, room / w), font.Style, font.Unit), Nothing)
                    If small IsNot Nothing Then w = e.Graphics.MeasureString(ci.Text, small).Width
                    If side = Locations.Left AndAlso w > r.Width Then r = New Rectangle(r.Right - CInt(Math.Ceiling(w)), r.Y, CInt(Math.Ceiling(w)), r.Height)
                    DrawText(e.Graphics, ci.Text, If(small, font), If(fore Is Nothing, ForeColor, CType(fore, Color)), r,
                             If(align Is Nothing, HorzAlignment.Near, CType(align, HorzAlignment)),
                             If(side = Locations.Top, StringAlignment.Far, StringAlignment.Center))
                End Using
            Next
        End Sub

        ''' <summary>Paints a group's back, border and header (outer in the designer's units), then its inner groups.</summary>
        Private Sub PaintGroup(g As Graphics, grp As LayoutControlGroup, outer As RectangleF)
            If Not grp.Shown Then Return
            Dim s = grp.Spacing
            Dim frameD As New RectangleF(outer.X + s.Left, outer.Y + s.Top, outer.Width - s.Left - s.Right, outer.Height - s.Top - s.Bottom)
            Dim origin = ItemsOrigin(grp)
            If Not origin.HasValue Then
                origin = If(grp.GroupBordersVisible, New PointF(frameD.X + 3, frameD.Y + If(grp.TextVisible, 20, 3)), frameD.Location)
            End If
            Dim frame = ToPixels(frameD)
            Dim back = Look(grp, Function(a) a.BackColor, Function(o) o.UseBackColor, True)
            If back IsNot Nothing Then Using b As New SolidBrush(CType(back, Color)) : g.FillRectangle(b, frame) : End Using
            If grp.GroupBordersVisible AndAlso frame.Width > 1 AndAlso frame.Height > 1 Then
                Dim border = Look(grp, Function(a) a.BorderColor, Function(o) o.UseBorderColor, True)
                Using pen As New Pen(If(border Is Nothing, SystemColors.ControlDark, CType(border, Color)))
                    g.DrawRectangle(pen, frame.X, frame.Y, frame.Width - 1, frame.Height - 1)
                End Using
                Dim header As New Rectangle(frame.X + 4, frame.Y, frame.Width - 8, CInt((origin.Value.Y - frameD.Y) * _scale.Height))
                If grp.TextVisible AndAlso header.Height > 4 Then
                    Dim img = grp.CaptionImageOptions.Image
                    If img IsNot Nothing Then
                        g.DrawImage(img, header.X, header.Y + (header.Height - img.Height) \ 2, img.Width, img.Height)
                        header = New Rectangle(header.X + img.Width + 4, header.Y, header.Width - img.Width - 4, header.Height)
                    End If
                    Dim fore = Look(grp, Function(a) a.ForeColor, Function(o) o.UseForeColor, True)
                    DrawText(g, grp.Text, If(CType(Look(grp, Function(a) a.Font, Function(o) o.UseFont, True), Font), Font),
                             If(fore Is Nothing, ForeColor, CType(fore, Color)), header, HorzAlignment.Near, StringAlignment.Center)
                End If
            End If
            For Each sg In grp.Items.List.OfType(Of LayoutControlGroup)()
                PaintGroup(g, sg, New RectangleF(origin.Value.X + sg.Location.X + sg.OffsetX - grp.OffsetX,
                                                 origin.Value.Y + sg.Location.Y + sg.OffsetY - grp.OffsetY, sg.W, sg.H))
            Next
        End Sub

        Private Shared Sub DrawText(g As Graphics, text As String, font As Font, color As Color, r As Rectangle,
                                    align As HorzAlignment, lineAlign As StringAlignment)
            Using f As New StringFormat(StringFormatFlags.NoWrap Or StringFormatFlags.NoClip), b As New SolidBrush(color)
                f.Alignment = If(align = HorzAlignment.Center, StringAlignment.Center, If(align = HorzAlignment.Far, StringAlignment.Far, StringAlignment.Near))
                f.LineAlignment = lineAlign
                g.DrawString(text, font, b, r, f)
            End Using
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each ci In AllItems(_root).OfType(Of LayoutControlItem)()
                Dim side As Locations
                If ci.Shown AndAlso ToPixels(CaptionBounds(ci, side)).Contains(e.Location) Then ci.OnClick() : Exit For
            Next
        End Sub
    End Class
End Namespace
