' Stand-in for the DevExpress.Utils and DevExpress.Utils.Drawing namespaces of the DevExpress WinForms suite:
' appearance objects (values kept, applied by the controls of this library), enums, the image collection and
' the button painter that the program's CustomButton overrides.
Imports System.Drawing.Drawing2D

Namespace Global.DevExpress.Utils

    ' Value 0 is the control's default in each of these enums.
    Public Enum DefaultBoolean
        [True] = 1
        [False] = 2
    End Enum

    Public Enum HorzAlignment
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        Top = 1
        Center = 2
    End Enum

    Public Enum WordWrap
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Locations
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
    End Enum

    Public Enum AnchorAlignment
        Left = 1
        Bottom = 2
    End Enum

    Public Enum FormatType
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum ToolTipAnchor
        [Default] = 0
    End Enum

    ''' <summary>Which of the values of an AppearanceObject are used; each is set on too when its value is set.</summary>
    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _back, _border, _font, _fore, _image, _text As Boolean

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Private Sub SetFlag(ByRef field As Boolean, value As Boolean)
            If field = value Then Return
            field = value
            _owner.OnChanged()
        End Sub

        Public Property UseBackColor As Boolean
            Get
                Return _back
            End Get
            Set(value As Boolean)
                SetFlag(_back, value)
            End Set
        End Property

        Public Property UseBorderColor As Boolean
            Get
                Return _border
            End Get
            Set(value As Boolean)
                SetFlag(_border, value)
            End Set
        End Property

        Public Property UseFont As Boolean
            Get
                Return _font
            End Get
            Set(value As Boolean)
                SetFlag(_font, value)
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return _fore
            End Get
            Set(value As Boolean)
                SetFlag(_fore, value)
            End Set
        End Property

        Public Property UseImage As Boolean
            Get
                Return _image
            End Get
            Set(value As Boolean)
                SetFlag(_image, value)
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return _text
            End Get
            Set(value As Boolean)
                SetFlag(_text, value)
            End Set
        End Property
    End Class

    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _h As HorzAlignment
        Private _v As VertAlignment
        Private _wrap As WordWrap

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value
                _owner.Options.UseTextOptions = True
                _owner.OnChanged()
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value
                _owner.Options.UseTextOptions = True
                _owner.OnChanged()
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return _wrap
            End Get
            Set(value As WordWrap)
                _wrap = value
                _owner.Options.UseTextOptions = True
                _owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Colours, font and text options of a control or of one state of it. The values are kept; setting one
    ''' turns its Options.Use* flag on. The controls of this library read the used values (GetBackColor...)
    ''' and repaint on Changed.
    ''' </summary>
    Public Class AppearanceObject
        Private _backColor, _backColor2, _borderColor, _foreColor, _foreColor2 As Color
        Private _font As Font
        Private _fontStyleDelta As FontStyle
        Private _gradientMode As LinearGradientMode
        Private _image As Image
        Private _deltaBase, _deltaFont As Font

        Public Event Changed As EventHandler

        Public Sub New()
            Options = New AppearanceOptions(Me)
            TextOptions = New TextOptions(Me)
        End Sub

        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Options.UseBackColor = True
                OnChanged()
            End Set
        End Property

        Public Property BackColor2 As Color
            Get
                Return _backColor2
            End Get
            Set(value As Color)
                _backColor2 = value
                OnChanged()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Options.UseBorderColor = True
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                Options.UseForeColor = True
                OnChanged()
            End Set
        End Property

        Public Property ForeColor2 As Color
            Get
                Return _foreColor2
            End Get
            Set(value As Color)
                _foreColor2 = value
                OnChanged()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = True
                OnChanged()
            End Set
        End Property

        Public Property FontStyleDelta As FontStyle
            Get
                Return _fontStyleDelta
            End Get
            Set(value As FontStyle)
                _fontStyleDelta = value
                OnChanged()
            End Set
        End Property

        Public Property GradientMode As LinearGradientMode
            Get
                Return _gradientMode
            End Get
            Set(value As LinearGradientMode)
                _gradientMode = value
                OnChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Options.UseImage = True
                OnChanged()
            End Set
        End Property

        ' The used values: this object's own where its Use* flag is on, else the fallback (a parent state or the control's default).
        Friend Function GetBackColor(fallback As Color) As Color
            Return If(Options.UseBackColor AndAlso Not _backColor.IsEmpty, _backColor, fallback)
        End Function

        Friend Function GetBackColor2(fallback As Color) As Color
            Return If(Options.UseBackColor AndAlso Not _backColor2.IsEmpty, _backColor2, fallback)
        End Function

        Friend Function GetForeColor(fallback As Color) As Color
            Return If(Options.UseForeColor AndAlso Not _foreColor.IsEmpty, _foreColor, fallback)
        End Function

        Friend Function GetBorderColor(fallback As Color) As Color
            Return If(Options.UseBorderColor AndAlso Not _borderColor.IsEmpty, _borderColor, fallback)
        End Function

        Friend Function GetFont(fallback As Font) As Font
            Dim f As Font = If(Options.UseFont AndAlso _font IsNot Nothing, _font, fallback)
            If _fontStyleDelta = FontStyle.Regular OrElse f Is Nothing Then Return f
            If _deltaBase IsNot f Then
                _deltaBase = f
                _deltaFont = New Font(f, f.Style Or _fontStyleDelta)
            End If
            Return _deltaFont
        End Function

        Friend Function GetHAlignment(fallback As HorzAlignment) As HorzAlignment
            Return If(Options.UseTextOptions AndAlso TextOptions.HAlignment <> 0, TextOptions.HAlignment, fallback)
        End Function

        Friend Function GetVAlignment(fallback As VertAlignment) As VertAlignment
            Return If(Options.UseTextOptions AndAlso TextOptions.VAlignment <> 0, TextOptions.VAlignment, fallback)
        End Function

        ''' <summary>
        ''' Sets the used back colour, fore colour and font on a control, with those of a state appearance (focused,
        ''' disabled...) over them; what neither uses is reset to the control's default (or set to defaultBack),
        ''' unless reset is False (then the control keeps what it has).
        ''' </summary>
        Friend Sub ApplyTo(c As Control, Optional over As AppearanceObject = Nothing, Optional defaultBack As Color = Nothing, Optional reset As Boolean = True)
            Dim back As Color = GetBackColor(defaultBack)
            Dim fore As Color = GetForeColor(Color.Empty)
            If over IsNot Nothing Then
                back = over.GetBackColor(back)
                fore = over.GetForeColor(fore)
            End If
            If back.IsEmpty Then
                If reset Then c.ResetBackColor()
            Else
                Try
                    c.BackColor = back
                Catch ex As ArgumentException
                    ' This control cannot take a transparent colour: it keeps its own.
                End Try
            End If
            If Not fore.IsEmpty Then
                c.ForeColor = fore
            ElseIf reset Then
                c.ResetForeColor()
            End If
            If (Options.UseFont AndAlso _font IsNot Nothing) OrElse _fontStyleDelta <> FontStyle.Regular Then
                c.Font = GetFont(If(c.Parent IsNot Nothing, c.Parent.Font, Control.DefaultFont))
            ElseIf reset Then
                c.ResetFont()
            End If
        End Sub

        ''' <summary>Fills a rectangle with the back colour, as a gradient towards BackColor2 when that is set.</summary>
        Friend Sub FillBackground(g As Graphics, r As Rectangle, back As Color, back2 As Color)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            If back2.IsEmpty OrElse back2 = back Then
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, r)
                End Using
            Else
                Using b As New LinearGradientBrush(r, back, back2, _gradientMode)
                    g.FillRectangle(b, r)
                End Using
            End If
        End Sub
    End Class

    Public Class AppearanceObjectEx
        Inherits AppearanceObject
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class DxImageUri
        Public Property Uri As String
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
        End Sub
    End Class

    ''' <summary>A list of images of one size: images added are scaled to ImageSize when it is set.</summary>
    Public Class ImageCollection
        Public Sub New()
            Images = New ScaledImageList(Me)
        End Sub

        Public Property ImageSize As Size
        Public ReadOnly Property Images As ScaledImageList

        Public Class ScaledImageList
            Inherits System.Collections.ObjectModel.Collection(Of Image)
            Private ReadOnly _owner As ImageCollection

            Friend Sub New(owner As ImageCollection)
                _owner = owner
            End Sub

            Protected Overrides Sub InsertItem(index As Integer, item As Image)
                Dim sz As Size = _owner.ImageSize
                If item IsNot Nothing AndAlso Not sz.IsEmpty AndAlso item.Size <> sz Then item = New Bitmap(item, sz)
                MyBase.InsertItem(index, item)
            End Sub
        End Class
    End Class
End Namespace

Namespace Global.DevExpress.Utils.Drawing

    Public Enum ObjectState
        Normal = 0
        Disabled = 8
    End Enum

    ''' <summary>What a painter is asked about: the state of the element and the appearance it is drawn with.</summary>
    Public Class ObjectInfoArgs
        Friend Sub New(state As ObjectState, appearance As AppearanceObject)
            Me.State = state
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property State As ObjectState
        Friend ReadOnly Property Appearance As AppearanceObject
    End Class

    ''' <summary>Chooses the colours a button is drawn with; the program derives its own from it.</summary>
    Public Class Office2003ButtonObjectPainter
        Public Overridable Function GetForeColor(e As ObjectInfoArgs) As Color
            Return e.Appearance.GetForeColor(SystemColors.ControlText)
        End Function
    End Class
End Namespace
