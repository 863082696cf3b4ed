' Stand-in for the forms, buttons, labels, panels and progress bars of the DevExpress.XtraEditors namespace of the
' DevExpress WinForms suite, built on Windows Forms: XtraForm is a Form, SimpleButton and CheckButton are Buttons that
' paint themselves from their appearances, LabelControl is a Label, PanelControl a Panel.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo

Namespace Global.DevExpress.XtraEditors

    ''' <summary>
    ''' Imitates a few DevExpress.XtraEditors controls on top of plain Windows Forms controls. A
    ''' change to an AppearanceObject raises its Changed event, and the owning control then restyles
    ''' itself or repaints; SimpleButton, LabelControl and the progress bars draw themselves from
    ''' those appearances. Caption and label texts share the colour-tag handling of HtmlMarkup,
    ''' whose Runs passes the current colour from one line to the next by reference. Look-and-feel,
    ''' border effects and several image and tooltip options are only stored as values and do not
    ''' change the drawing.
    ''' </summary>
    Public Enum FormBorderEffect
        [Default] = 0
        None = 1
    End Enum

    ' Value 0 (not named) is the default: MiddleLeft for ImageLocation, no image-to-text alignment for ImageAlignToText.
    Public Enum ImageLocation
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        Near = 10
        Far = 11
    End Enum

    Public Enum ImageAlignToText
        LeftCenter = 2
        RightCenter = 5
        TopCenter = 8
        BottomCenter = 11
    End Enum

    Public Enum LabelAutoSizeMode
        None = 1
        Vertical = 2
    End Enum

    ''' <summary>One shared tooltip for the ToolTip texts of the editors.</summary>
    Friend Module EditorToolTips
        Private _tip As ToolTip

        Friend Sub SetToolTip(c As Control, text As String)
            If _tip Is Nothing Then _tip = New ToolTip()
            _tip.SetToolTip(c, text)
        End Sub
    End Module

    Public Class FormIconOptions
        Private ReadOnly _form As Form
        Private _image As Image

        Friend Sub New(form As Form)
            _form = form
        End Sub

        Public Property Icon As Icon
            Get
                Return _form.Icon
            End Get
            Set(value As Icon)
                _form.Icon = value
            End Set
        End Property

        ''' <summary>An image for the window icon: the form's Icon is made from it.</summary>
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If value IsNot Nothing Then _form.Icon = Icon.FromHandle(New Bitmap(value, 32, 32).GetHicon())
            End Set
        End Property
    End Class

    ''' <summary>A Form whose Appearance sets its colours and font, laid out as designed (not scaled to the font).</summary>
    Public Class XtraForm
        Inherits Form

        Private _htmlText As String

        Public Sub New()
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me, reset:=False)
            IconOptions = New FormIconOptions(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' LookAndFeel is created but never read for drawing here, whereas DevExpress controls
        ''' paint themselves from the skin it selects.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property IconOptions As FormIconOptions
        ''' <summary>
        ''' FormBorderEffect is stored but never read in this stub, so it has no effect on the
        ''' window; in DevExpress it chooses the shadow or glow drawn around the form.
        ''' </summary>
        Public Property FormBorderEffect As FormBorderEffect

        ' The designer's geometry is kept. Under mono the default font measures wider than the one the forms were
        ' designed with, so AutoScaleMode.Font would widen every form, and a second time the forms hosted in the
        ' panels of other forms, whose panels keep their size.
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
        End Sub

        Protected Overrides ReadOnly Property ScaleChildren As Boolean
            Get
                Return False
            End Get
        End Property

        ' The designer sets ClientSize while ControlBox is False and Text still empty, when the window has no title
        ' bar; mono keeps the window's size when the title bar comes with the Text, so the client area lost its height.
        ' Until the window is made, the client area stays the one the designer set.
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not IsHandleCreated Then ClientSize = ClientSize
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>The caption with markup; the title bar shows its text without the tags.</summary>
        Public Property HtmlText As String
            Get
                Return _htmlText
            End Get
            Set(value As String)
                _htmlText = value
                Text = HtmlMarkup.StripTags(value)
            End Set
        End Property
    End Class

    ''' <summary>The colour tags (&lt;color=r,g,b&gt;...&lt;/color&gt;) of a caption or label text.</summary>
    Friend Module HtmlMarkup
        Private ReadOnly TagPattern As New System.Text.RegularExpressions.Regex("(<color=[^>]*>|</color>)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)

        Friend Function StripTags(text As String) As String
            Return If(text Is Nothing, "", TagPattern.Replace(text, ""))
        End Function

        ''' <summary>The runs of one line: each piece of text with the colour it is drawn in.</summary>
        Friend Function Runs(line As String, ByRef current As Color, normal As Color) As List(Of KeyValuePair(Of String, Color))
            Dim result As New List(Of KeyValuePair(Of String, Color))
            For Each part As String In TagPattern.Split(line)
                If part.StartsWith("<color=", StringComparison.OrdinalIgnoreCase) Then
                    current = ParseColor(part.Substring(7, part.Length - 8), normal)
                ElseIf part.Equals("</color>", StringComparison.OrdinalIgnoreCase) Then
                    current = normal
                ElseIf part <> "" Then
                    result.Add(New KeyValuePair(Of String, Color)(part, current))
                End If
            Next
            Return result
        End Function

        Private Function ParseColor(spec As String, fallback As Color) As Color
            Dim parts As String() = spec.Split(","c)
            If parts.Length = 3 Then Return Color.FromArgb(CInt(parts(0)), CInt(parts(1)), CInt(parts(2)))
            Dim named As Color = Color.FromName(spec.Trim())
            Return If(named.IsKnownColor, named, fallback)
        End Function
    End Module

    Public Class SimpleButtonImageOptions
        Private ReadOnly _owner As Control
        Private _image As Image
        Private _location As ImageLocation
        Private _alignToText As ImageAlignToText
        Private _indent As Integer = -1

        Friend Sub New()
        End Sub

        Friend Sub New(owner As Control)
            _owner = owner
        End Sub

        Private Sub Changed()
            If _owner IsNot Nothing Then _owner.Invalidate()
        End Sub

        ''' <summary>
        ''' AllowGlyphSkinning is stored but never read, so button images keep their own colours; in
        ''' DevExpress, True tints the glyph with the foreground colour.
        ''' </summary>
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public ReadOnly Property ImageUri As New DxImageUri

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Changed()
            End Set
        End Property

        Public Property Location As ImageLocation
            Get
                Return _location
            End Get
            Set(value As ImageLocation)
                _location = value
                Changed()
            End Set
        End Property

        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return _alignToText
            End Get
            Set(value As ImageAlignToText)
                _alignToText = value
                Changed()
            End Set
        End Property

        Public Property ImageToTextIndent As Integer
            Get
                Return _indent
            End Get
            Set(value As Integer)
                _indent = value
                Changed()
            End Set
        End Property
    End Class

    Public Class BaseButton
        Inherits Button

        Public Property ButtonStyle As BorderStyles
    End Class

    ''' <summary>
    ''' A Button painted from its appearances: Appearance, and over it AppearanceHovered under the mouse,
    ''' AppearancePressed while pressed (and while a CheckButton is checked), AppearanceDisabled when disabled.
    ''' </summary>
    Public Class SimpleButton
        Inherits BaseButton

        Private _hot, _pressed As Boolean
        Private _toolTip As String
        Private _allowFocus As Boolean = True

        Public Sub New()
            Appearance = NewAppearance()
            AppearanceDisabled = NewAppearance()
            AppearanceHovered = NewAppearance()
            AppearancePressed = NewAppearance()
            ImageOptions = New SimpleButtonImageOptions(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Private Function NewAppearance() As AppearanceObject
            Dim a As New AppearanceObject
            AddHandler a.Changed, Sub(s, e) Invalidate()
            Return a
        End Function

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearanceDisabled As AppearanceObject
        Public ReadOnly Property AppearanceHovered As AppearanceObject
        Public ReadOnly Property AppearancePressed As AppearanceObject
        Public ReadOnly Property ImageOptions As SimpleButtonImageOptions
        Public Property ShowFocusRectangle As DefaultBoolean
        Public Property StyleController As DevExpress.XtraLayout.LayoutControl
        ''' <summary>
        ''' ToolTipTitle is stored but never shown, because only ToolTip is passed to the shared
        ''' ToolTip; DevExpress shows the title above the tooltip text.
        ''' </summary>
        Public Property ToolTipTitle As String

        ''' <summary>False keeps the button out of the tab order; it still clicks.</summary>
        Public Property AllowFocus As Boolean
            Get
                Return _allowFocus
            End Get
            Set(value As Boolean)
                _allowFocus = value
                TabStop = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                SetToolTip(Me, value)
            End Set
        End Property

        ''' <summary>Clicks the button from code, whether or not its form is shown, when it is enabled.</summary>
        Public Shadows Sub PerformClick()
            If Enabled Then OnClick(EventArgs.Empty)
        End Sub

        Friend Overridable ReadOnly Property IsDown As Boolean
            Get
                Return _pressed
            End Get
        End Property

        ''' <summary>The colour of the text in a state; CheckButton asks its painter.</summary>
        Friend Overridable Function TextColor(state As ObjectState, fore As Color) As Color
            Return fore
        End Function

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hot = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hot = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then _pressed = True
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _pressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            Invalidate()
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim back As Color = Appearance.GetBackColor(SystemColors.Control)
            Dim back2 As Color = Appearance.GetBackColor2(Color.Empty)
            Dim border As Color = Appearance.GetBorderColor(SystemColors.ControlDark)
            Dim fore As Color = Appearance.GetForeColor(SystemColors.ControlText)
            Dim state As ObjectState = ObjectState.Normal
            Dim over As AppearanceObject = Nothing
            If Not Enabled Then
                over = AppearanceDisabled
                state = ObjectState.Disabled
                fore = AppearanceDisabled.GetForeColor(SystemColors.GrayText)
            ElseIf IsDown Then
                over = AppearancePressed
            ElseIf _hot Then
                over = AppearanceHovered
            End If
            If over IsNot Nothing Then
                If over.Options.UseBackColor Then back2 = over.GetBackColor2(Color.Empty)
                back = over.GetBackColor(back)
                border = over.GetBorderColor(border)
                fore = over.GetForeColor(fore)
            End If
            Dim r As Rectangle = ClientRectangle
            If back.A < 255 AndAlso Parent IsNot Nothing Then
                Using b As New SolidBrush(Parent.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Appearance.FillBackground(g, r, back, back2)
            If ButtonStyle <> BorderStyles.NoBorder AndAlso border.A > 0 Then
                Using p As New Pen(border)
                    g.DrawRectangle(p, 0, 0, r.Width - 1, r.Height - 1)
                End Using
            End If
            PaintContent(g, Rectangle.Inflate(r, -4, -3), Appearance.GetFont(Font), TextColor(state, fore))
            If Focused AndAlso ShowFocusRectangle = DefaultBoolean.True Then ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(r, -2, -2))
        End Sub

        ''' <summary>Lays out the image (by ImageOptions.Location or ImageToTextAlignment) and the text, and draws them.</summary>
        Private Sub PaintContent(g As Graphics, r As Rectangle, font As Font, fore As Color)
            Dim img As Image = ImageOptions.Image
            Dim text As String = Me.Text
            Dim textSize As Size = If(text = "", Size.Empty, TextRenderer.MeasureText(g, text, font, r.Size, TextFormatFlags.WordBreak))
            Dim textRect As Rectangle = r
            If img IsNot Nothing Then
                Dim indent As Integer = If(ImageOptions.ImageToTextIndent >= 0, ImageOptions.ImageToTextIndent, 4)
                Dim iw As Integer = img.Width, ih As Integer = img.Height
                Dim cx As Integer = r.Left + (r.Width - iw) \ 2, cy As Integer = r.Top + (r.Height - ih) \ 2
                Dim imgPos As Point
                ' Below (or above) the image the text keeps at least its own line, over the image if the button is low.
                Dim room As Integer = Math.Max(textSize.Height, r.Height - ih - indent)
                If text <> "" AndAlso ImageOptions.ImageToTextAlignment <> 0 Then
                    ' Image and text side by side (or one above the other), centred together.
                    Select Case ImageOptions.ImageToTextAlignment
                        Case ImageAlignToText.LeftCenter, ImageAlignToText.RightCenter
                            Dim total As Integer = iw + indent + textSize.Width
                            Dim x0 As Integer = r.Left + (r.Width - total) \ 2
                            If ImageOptions.ImageToTextAlignment = ImageAlignToText.LeftCenter Then
                                imgPos = New Point(x0, cy)
                                textRect = New Rectangle(x0 + iw + indent, r.Top, textSize.Width + 1, r.Height)
                            Else
                                imgPos = New Point(x0 + textSize.Width + indent, cy)
                                textRect = New Rectangle(x0, r.Top, textSize.Width + 1, r.Height)
                            End If
                        Case Else
                            Dim total As Integer = ih + indent + textSize.Height
                            Dim y0 As Integer = r.Top + (r.Height - total) \ 2
                            If ImageOptions.ImageToTextAlignment = ImageAlignToText.TopCenter Then
                                imgPos = New Point(cx, y0)
                                textRect = New Rectangle(r.Left, y0 + ih + indent, r.Width, textSize.Height + 1)
                            Else
                                imgPos = New Point(cx, y0 + textSize.Height + indent)
                                textRect = New Rectangle(r.Left, y0, r.Width, textSize.Height + 1)
                            End If
                    End Select
                Else
                    Select Case ImageOptions.Location
                        Case ImageLocation.MiddleCenter
                            imgPos = New Point(cx, cy)
                            text = ""
                        Case ImageLocation.TopCenter
                            imgPos = New Point(cx, r.Top)
                            textRect = New Rectangle(r.Left, r.Bottom - room, r.Width, room)
                        Case ImageLocation.BottomCenter
                            imgPos = New Point(cx, r.Bottom - ih)
                            textRect = New Rectangle(r.Left, r.Top, r.Width, room)
                        Case ImageLocation.TopRight, ImageLocation.MiddleRight, ImageLocation.Far
                            imgPos = New Point(r.Right - iw, If(ImageOptions.Location = ImageLocation.TopRight, r.Top, cy))
                            textRect = New Rectangle(r.Left, r.Top, r.Width - iw - indent, r.Height)
                        Case Else
                            Dim y As Integer = cy
                            If ImageOptions.Location = ImageLocation.TopLeft Then y = r.Top
                            If ImageOptions.Location = ImageLocation.BottomLeft Then y = r.Bottom - ih
                            imgPos = New Point(r.Left, y)
                            textRect = New Rectangle(r.Left + iw + indent, r.Top, r.Width - iw - indent, r.Height)
                    End Select
                End If
                If Enabled Then
                    g.DrawImage(img, New Rectangle(imgPos, img.Size))
                Else
                    ControlPaint.DrawImageDisabled(g, img, imgPos.X, imgPos.Y, Color.Transparent)
                End If
            End If
            If text = "" Then Return
            Dim flags As TextFormatFlags = TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
            Select Case Appearance.GetHAlignment(HorzAlignment.Center)
                Case HorzAlignment.Near : flags = flags Or TextFormatFlags.Left
                Case HorzAlignment.Far : flags = flags Or TextFormatFlags.Right
                Case Else : flags = flags Or TextFormatFlags.HorizontalCenter
            End Select
            flags = flags Or If(Appearance.GetVAlignment(VertAlignment.Center) = VertAlignment.Top, TextFormatFlags.Top, TextFormatFlags.VerticalCenter)
            TextRenderer.DrawText(g, text, font, textRect, fore, flags)
        End Sub
    End Class

    ''' <summary>A SimpleButton that toggles Checked on each click; a checked button is drawn pressed.</summary>
    Public Class CheckButton
        Inherits SimpleButton

        Private _checked As Boolean
        Private _viewInfo As BaseStyleControlViewInfo

        Public Event CheckedChanged As EventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides ReadOnly Property IsDown As Boolean
            Get
                Return _checked OrElse MyBase.IsDown
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overridable Function CreateViewInfo() As BaseStyleControlViewInfo
            Return New CheckButtonViewInfo(Me)
        End Function

        Friend Overrides Function TextColor(state As ObjectState, fore As Color) As Color
            If _viewInfo Is Nothing Then _viewInfo = CreateViewInfo()
            Dim info As CheckButtonViewInfo = TryCast(_viewInfo, CheckButtonViewInfo)
            If info Is Nothing Then Return fore
            Dim eff As New AppearanceObject
            eff.ForeColor = fore
            Return info.ButtonPainter().Painter.GetForeColor(New ObjectInfoArgs(state, eff))
        End Function
    End Class

    Public Class LabelControlAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>
    ''' A Label whose Appearance sets its colours (transparent by default), font and text alignment. AllowHtmlString
    ''' draws &lt;color&gt; tags in their colours. The label widens (default) or heightens (Vertical) to fit a longer
    ''' text, up to MaximumSize. It wraps its lines only in Vertical mode or when its text options ask for word wrap;
    ''' otherwise a line too long for the label is cut at its edge.
    ''' </summary>
    Public Class LabelControl
        Inherits Label

        Private _allowHtml As Boolean
        Private _autoSizeMode As LabelAutoSizeMode

        Public Sub New()
            Appearance = New LabelControlAppearanceObject
            AddHandler Appearance.Changed, Sub(s, e) ApplyAppearance()
            ImageOptions = New SimpleButtonImageOptions(Me)
            ApplyAppearance()
        End Sub

        Public ReadOnly Property Appearance As LabelControlAppearanceObject
        ''' <summary>
        ''' The painting here never reads ImageOptions, because only Appearance.Image reaches
        ''' Label.Image; the DevExpress label draws ImageOptions.Image.
        ''' </summary>
        Public ReadOnly Property ImageOptions As SimpleButtonImageOptions
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property ImageAlignToText As ImageAlignToText
        Public Property LineColor As Color
        Public Property StyleController As DevExpress.XtraLayout.LayoutControl

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, BorderStyles.NoBorder, BorderStyles.Simple)
            End Get
            Set(value As BorderStyles)
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Property AllowHtmlString As Boolean
            Get
                Return _allowHtml
            End Get
            Set(value As Boolean)
                _allowHtml = value
                Invalidate()
            End Set
        End Property

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                FitText()
            End Set
        End Property

        Private Sub ApplyAppearance()
            Appearance.ApplyTo(Me, Nothing, Color.Transparent)
            Image = If(Appearance.Options.UseImage, Appearance.Image, Nothing)
            Dim v As VertAlignment = Appearance.GetVAlignment(VertAlignment.Center)
            Select Case Appearance.GetHAlignment(HorzAlignment.Near)
                Case HorzAlignment.Center
                    TextAlign = If(v = VertAlignment.Top, ContentAlignment.TopCenter, ContentAlignment.MiddleCenter)
                Case HorzAlignment.Far
                    TextAlign = If(v = VertAlignment.Top, ContentAlignment.TopRight, ContentAlignment.MiddleRight)
                Case Else
                    TextAlign = If(v = VertAlignment.Top, ContentAlignment.TopLeft, ContentAlignment.MiddleLeft)
            End Select
            FitText()
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitText()
        End Sub

        ''' <summary>Grows the label to its text: wider by default, taller in Vertical mode, never past MaximumSize.</summary>
        Private Sub FitText()
            Dim txt As String = If(_allowHtml, StripTags(Text), Text)
            If txt = "" OrElse _autoSizeMode = LabelAutoSizeMode.None Then Return
            If _autoSizeMode = LabelAutoSizeMode.Vertical Then
                Dim h As Integer = TextRenderer.MeasureText(txt, Font, New Size(Math.Max(1, Width - Padding.Horizontal), 0), TextFormatFlags.WordBreak).Height + Padding.Vertical
                If MaximumSize.Height > 0 Then h = Math.Min(h, MaximumSize.Height)
                If h > Height Then Height = h
            Else
                Dim sz As Size = TextRenderer.MeasureText(txt, Font)
                Dim w As Integer = sz.Width + Padding.Horizontal
                If MaximumSize.Width > 0 Then w = Math.Min(w, MaximumSize.Width)
                If w > Width Then Width = w
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Not _allowHtml AndAlso (_autoSizeMode = LabelAutoSizeMode.Vertical OrElse (Appearance.Options.UseTextOptions AndAlso Appearance.TextOptions.WordWrap = WordWrap.Wrap)) Then
                MyBase.OnPaint(e)
                Return
            End If
            If Image IsNot Nothing Then DrawImage(e.Graphics, Image, ClientRectangle, ImageAlign)
            Dim lines As String() = Text.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
            Dim lineHeight As Integer = Font.Height
            Dim r As Rectangle = ClientRectangle
            Dim y As Integer = r.Top
            Select Case TextAlign
                Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                    y = r.Top + (r.Height - lines.Length * lineHeight) \ 2
            End Select
            Dim normal As Color = If(Enabled, ForeColor, SystemColors.GrayText)
            Dim current As Color = normal
            Dim flags As TextFormatFlags = TextFormatFlags.NoPadding Or TextFormatFlags.NoPrefix
            For Each line As String In lines
                Dim runs As List(Of KeyValuePair(Of String, Color)) = If(_allowHtml, HtmlMarkup.Runs(line, current, normal), New List(Of KeyValuePair(Of String, Color)) From {New KeyValuePair(Of String, Color)(line, normal)})
                Dim widths As New List(Of Integer)
                Dim total As Integer = 0
                For Each run As KeyValuePair(Of String, Color) In runs
                    ' Measured with a closing mark, so that trailing spaces count.
                    Dim w As Integer = TextRenderer.MeasureText(e.Graphics, run.Key & "|", Font, Size.Empty, flags).Width - TextRenderer.MeasureText(e.Graphics, "|", Font, Size.Empty, flags).Width
                    widths.Add(w)
                    total += w
                Next
                Dim x As Integer = r.Left
                Select Case TextAlign
                    Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                        x = r.Left + (r.Width - total) \ 2
                    Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                        x = r.Right - total
                End Select
                ' A line wider than the label starts at its left edge and is cut at the right one.
                x = Math.Max(r.Left, x)
                For i As Integer = 0 To runs.Count - 1
                    TextRenderer.DrawText(e.Graphics, runs(i).Key, Font, New Point(x, y), runs(i).Value, flags)
                    x += widths(i)
                Next
                y += lineHeight
            Next
        End Sub
    End Class

    ''' <summary>A Panel with the colours of its Appearance and a one-pixel border in Appearance.BorderColor.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As BorderStyles

        Public Sub New()
            Appearance = New AppearanceObject
            AddHandler Appearance.Changed, Sub(s, e)
                                               Appearance.ApplyTo(Me, reset:=False)
                                               Invalidate()
                                           End Sub
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _borderStyle = BorderStyles.NoBorder Then Return
            Using p As New Pen(Appearance.GetBorderColor(SystemColors.ControlDark))
                e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A bar filled from StartColor to EndColor up to Position (0 to 100); ShowTitle writes the percentage on it.</summary>
    Public Class ProgressBarControl
        Inherits Control

        Private ReadOnly _properties As RepositoryItemProgressBar
        Private _position As Integer

        Public Sub New()
            Me.New(New RepositoryItemProgressBar)
        End Sub

        Friend Sub New(properties As RepositoryItemProgressBar)
            _properties = properties
            AddHandler _properties.Changed, Sub(s, e) Invalidate()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return _properties
            End Get
        End Property

        Public Property StyleController As DevExpress.XtraLayout.LayoutControl

        Public Property Position As Integer
            Get
                Return _position
            End Get
            Set(value As Integer)
                ' Position is clamped to a fixed range of 0 to 100 here, whereas DevExpress clamps
                ' it to Properties.Minimum and Properties.Maximum, which default to 0 and 100.
                _position = Math.Max(0, Math.Min(100, value))
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim app As AppearanceObject = If(Enabled, _properties.Appearance, _properties.AppearanceDisabled)
            Dim r As Rectangle = ClientRectangle
            Using b As New SolidBrush(_properties.Appearance.GetBackColor(SystemColors.Window))
                e.Graphics.FillRectangle(b, r)
            End Using
            Dim bar As Rectangle = BarRectangle(Rectangle.Inflate(r, -1, -1))
            Dim c1 As Color = If(_properties.StartColor.IsEmpty, SystemColors.Highlight, _properties.StartColor)
            Dim c2 As Color = If(_properties.EndColor.IsEmpty, c1, _properties.EndColor)
            If bar.Width > 0 AndAlso bar.Height > 0 Then
                Using b As New Drawing2D.LinearGradientBrush(r, c1, c2, Drawing2D.LinearGradientMode.Horizontal)
                    e.Graphics.FillRectangle(b, bar)
                End Using
            End If
            If _properties.BorderStyle <> BorderStyles.NoBorder Then
                Using p As New Pen(_properties.Appearance.GetBorderColor(SystemColors.ControlDark))
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            If _properties.ShowTitle Then
                TextRenderer.DrawText(e.Graphics, _position & "%", app.GetFont(Font), r, app.GetForeColor(ForeColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
            MyBase.OnPaint(e)
        End Sub

        Friend Overridable Function BarRectangle(inner As Rectangle) As Rectangle
            Return New Rectangle(inner.Left, inner.Top, inner.Width * _position \ 100, inner.Height)
        End Function
    End Class

    ''' <summary>A progress bar whose block runs to and fro while the control is shown, for work of unknown length.</summary>
    Public Class MarqueeProgressBarControl
        Inherits ProgressBarControl

        ''' <summary>
        ''' The 40 ms interval fixes the animation speed in this stub; the DevExpress control takes
        ''' its speed from Properties.MarqueeAnimationSpeed.
        ''' </summary>
        Private WithEvents _timer As New Timer With {.Interval = 40}
        Private _offset As Integer

        Public Sub New()
            MyBase.New(New RepositoryItemMarqueeProgressBar)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMarqueeProgressBar)
            End Get
        End Property

        Public Property EditValue As Integer

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _timer.Start()
        End Sub

        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            _timer.Stop()
            MyBase.OnHandleDestroyed(e)
        End Sub

        Private Sub Tick(sender As Object, e As EventArgs) Handles _timer.Tick
            _offset = (_offset + 6) Mod Math.Max(1, 2 * Width)
            Invalidate()
        End Sub

        Friend Overrides Function BarRectangle(inner As Rectangle) As Rectangle
            Dim block As Integer = Math.Max(10, inner.Width \ 4)
            Dim travel As Integer = Math.Max(1, inner.Width - block)
            Dim pos As Integer = _offset Mod (2 * travel)
            If pos > travel Then pos = 2 * travel - pos
            Return New Rectangle(inner.Left + pos, inner.Top, block, inner.Height)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The scale settings of a numeric range control; kept as values (no range control is created here).</summary>
    Public Class NumericRangeControlClient
        Public Property Minimum As Integer
        Public Property Maximum As Integer
        Public Property FlagFormatString As String
        Public Property LabelFormatString As String
        Public Property RangeControl As Object
    End Class
End Namespace
