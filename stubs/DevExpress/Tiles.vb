' Stand-in for the tile menu of the DevExpress.XtraEditors namespace of the DevExpress WinForms suite (TileControl,
' TileGroup, TileItem, TileItemElement): a control that draws its visible tiles group after group, rows left to right,
' and raises ItemClick with the clicked tile.
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils

Namespace Global.DevExpress.XtraEditors

    ' Value 0 (not named) is the default: a medium tile, a centred element.
    Public Enum TileItemSize
        Medium = 1
        Wide = 2
    End Enum

    Public Enum TileItemContentAlignment
        MiddleCenter = 1
        TopCenter = 2
    End Enum

    Public Class TileItemAppearances
        Friend Sub New(changed As EventHandler)
            Normal = New AppearanceObject
            Hovered = New AppearanceObject
            Pressed = New AppearanceObject
            Selected = New AppearanceObject
            For Each a As AppearanceObject In {Normal, Hovered, Pressed, Selected}
                AddHandler a.Changed, changed
            Next
        End Sub

        Public ReadOnly Property Normal As AppearanceObject
        Public ReadOnly Property Hovered As AppearanceObject
        Public ReadOnly Property Pressed As AppearanceObject
        Public ReadOnly Property Selected As AppearanceObject
    End Class

    ''' <summary>A text of a tile: placed by TextAlignment and TextLocation, or below (or left of) the element it is anchored to.</summary>
    Public Class TileItemElement
        Public Property Text As String = ""
        Public Property TextAlignment As TileItemContentAlignment
        Public Property TextLocation As Point
        Public Property AnchorElementIndex As Integer = -1
        Public Property AnchorAlignment As AnchorAlignment
        Public Property AnchorIndent As Integer
        Public Property AnchorOffset As Point
    End Class

    Public Class TileItemElementCollection
        Inherits Collection(Of TileItemElement)
    End Class

    Public Class TileItem
        Private _visible As Boolean = True

        Public Sub New()
            AppearanceItem = New TileItemAppearances(Sub(s, e) Refresh())
        End Sub

        Friend Property Group As TileGroup

        Public ReadOnly Property AppearanceItem As TileItemAppearances
        Public ReadOnly Property Elements As New TileItemElementCollection
        Public Property Id As Integer
        Public Property ItemSize As TileItemSize
        Public Property Name As String

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Refresh()
            End Set
        End Property

        Private Sub Refresh()
            If Group IsNot Nothing AndAlso Group.Control IsNot Nothing Then Group.Control.Invalidate()
        End Sub
    End Class

    Public Class TileItemCollection
        Inherits Collection(Of TileItem)

        Private ReadOnly _group As TileGroup

        Friend Sub New(group As TileGroup)
            _group = group
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TileItem)
            item.Group = _group
            MyBase.InsertItem(index, item)
            If _group.Control IsNot Nothing Then _group.Control.Invalidate()
        End Sub
    End Class

    Public Class TileGroup
        Public Sub New()
            Items = New TileItemCollection(Me)
        End Sub

        Friend Property Control As TileControl
        Public ReadOnly Property Items As TileItemCollection
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class TileGroupCollection
        Inherits Collection(Of TileGroup)

        Private ReadOnly _control As TileControl

        Friend Sub New(control As TileControl)
            _control = control
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TileGroup)
            item.Control = _control
            MyBase.InsertItem(index, item)
            _control.Invalidate()
        End Sub
    End Class

    Public Class TileItemEventArgs
        Inherits EventArgs

        Public Sub New(item As TileItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As TileItem
    End Class

    ''' <summary>
    ''' Tiles of ItemSize pixels (a wide tile is two tiles and an indent wide), in rows that wrap at the control's
    ''' width; each group starts a new row. A tile is drawn with its own appearance over the control's AppearanceItem,
    ''' in the hovered (AllowItemHover) and pressed states too.
    ''' </summary>
    Public Class TileControl
        Inherits Control

        Private _hot, _pressed As TileItem

        Public Event ItemClick As EventHandler(Of TileItemEventArgs)

        Public Sub New()
            AppearanceItem = New TileItemAppearances(Sub(s, e) Invalidate())
            Groups = New TileGroupCollection(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property AppearanceItem As TileItemAppearances
        Public ReadOnly Property Groups As TileGroupCollection
        Public Property AllowItemHover As Boolean
        Public Property ItemSize As Integer = 120
        Public Property IndentBetweenItems As Integer = 8
        Public Property IndentBetweenGroups As Integer = 56
        Public Property MaxId As Integer

        ''' <summary>The bounds of every visible tile.</summary>
        Private Function TileBounds() As List(Of KeyValuePair(Of TileItem, Rectangle))
            ' Groups are stacked downward here, each starting a new row, and there is no
            ' scrolling, so tiles below the client area are cut off. With its default horizontal
            ' orientation, the DevExpress TileControl places groups side by side and scrolls
            ' sideways.
            Dim result As New List(Of KeyValuePair(Of TileItem, Rectangle))
            Dim area As Rectangle = ClientRectangle
            area = New Rectangle(area.Left + Padding.Left, area.Top + Padding.Top, area.Width - Padding.Horizontal, area.Height - Padding.Vertical)
            Dim s As Integer = ItemSize
            Dim x As Integer = area.Left, y As Integer = area.Top
            For Each grp As TileGroup In Groups
                Dim any As Boolean = False
                For Each item As TileItem In grp.Items
                    If Not item.Visible Then Continue For
                    Dim w As Integer = If(item.ItemSize = TileItemSize.Wide, 2 * s + IndentBetweenItems, s)
                    If x > area.Left AndAlso x + w > area.Right Then
                        x = area.Left
                        y += s + IndentBetweenItems
                    End If
                    result.Add(New KeyValuePair(Of TileItem, Rectangle)(item, New Rectangle(x, y, w, s)))
                    x += w + IndentBetweenItems
                    any = True
                Next
                If any Then
                    x = area.Left
                    y += s + IndentBetweenGroups
                End If
            Next
            Return result
        End Function

        Private Function TileAt(p As Point) As TileItem
            For Each t As KeyValuePair(Of TileItem, Rectangle) In TileBounds()
                If t.Value.Contains(p) Then Return t.Key
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            Dim hit As TileItem = If(AllowItemHover, TileAt(e.Location), Nothing)
            If hit IsNot _hot Then
                _hot = hit
                Invalidate()
            End If
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hot = Nothing
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then _pressed = TileAt(e.Location)
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            Dim hit As TileItem = TileAt(e.Location)
            Dim clicked As Boolean = hit IsNot Nothing AndAlso hit Is _pressed
            _pressed = Nothing
            Invalidate()
            MyBase.OnMouseUp(e)
            If clicked Then OnItemClick(New TileItemEventArgs(hit))
        End Sub

        Protected Overridable Sub OnItemClick(e As TileItemEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            For Each t As KeyValuePair(Of TileItem, Rectangle) In TileBounds()
                PaintTile(g, t.Key, t.Value)
            Next
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintTile(g As Graphics, item As TileItem, r As Rectangle)
            ' Item's own values over the control's, for the normal state and then for the current state.
            Dim own As TileItemAppearances = item.AppearanceItem, all As TileItemAppearances = AppearanceItem
            ' Only the Normal, Pressed and Hovered layers are ever combined, so the Selected
            ' appearance has no effect in this stub. DevExpress uses it to draw a selected tile.
            Dim layers As New List(Of AppearanceObject) From {all.Normal, own.Normal}
            If item Is _pressed Then
                layers.Add(all.Pressed)
                layers.Add(own.Pressed)
            ElseIf item Is _hot Then
                layers.Add(all.Hovered)
                layers.Add(own.Hovered)
            End If
            Dim back As Color = SystemColors.Highlight, back2 As Color = Color.Empty, border As Color = Color.Empty
            Dim fore As Color = Color.White
            Dim font As Font = Me.Font
            Dim mode As LinearGradientMode = LinearGradientMode.Vertical
            For Each a As AppearanceObject In layers
                If a.Options.UseBackColor Then
                    back = a.GetBackColor(back)
                    back2 = a.GetBackColor2(Color.Empty)
                    If Not back2.IsEmpty Then mode = a.GradientMode
                End If
                border = a.GetBorderColor(border)
                fore = a.GetForeColor(fore)
                font = a.GetFont(font)
            Next
            Using b As Brush = If(back2.IsEmpty OrElse back2 = back, New SolidBrush(back), New LinearGradientBrush(r, back, back2, mode))
                g.FillRectangle(b, r)
            End Using
            If Not border.IsEmpty Then
                Using p As New Pen(border)
                    g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                End Using
            End If
            Dim placed As New List(Of Rectangle)
            For Each el As TileItemElement In item.Elements
                Dim sz As Size = TextRenderer.MeasureText(g, el.Text, font)
                Dim pos As Point
                If el.AnchorElementIndex >= 0 AndAlso el.AnchorElementIndex < placed.Count Then
                    Dim a As Rectangle = placed(el.AnchorElementIndex)
                    If el.AnchorAlignment = AnchorAlignment.Left Then
                        pos = New Point(a.Left - sz.Width - el.AnchorIndent, a.Top)
                    Else
                        pos = New Point(a.Left, a.Bottom + el.AnchorIndent)
                    End If
                    pos.Offset(el.AnchorOffset)
                ElseIf el.TextAlignment = TileItemContentAlignment.TopCenter Then
                    pos = New Point(r.Left + (r.Width - sz.Width) \ 2 + el.TextLocation.X, r.Top + el.TextLocation.Y)
                Else
                    pos = New Point(r.Left + (r.Width - sz.Width) \ 2 + el.TextLocation.X, r.Top + (r.Height - sz.Height) \ 2 + el.TextLocation.Y)
                End If
                Dim textRect As New Rectangle(pos, sz)
                placed.Add(textRect)
                TextRenderer.DrawText(g, el.Text, font, textRect, fore, TextFormatFlags.NoPrefix)
            Next
        End Sub
    End Class
End Namespace
