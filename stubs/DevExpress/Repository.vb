' Stand-in for the DevExpress.XtraEditors.Repository, DevExpress.XtraEditors.Controls and DevExpress.XtraEditors.Mask
' namespaces of the DevExpress WinForms suite: the Properties objects of the editors (appearances, border, read-only,
' formats and masks, combo items, editor buttons). Each editor owns one and reapplies it when it raises Changed.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace Global.DevExpress.Utils
    ''' <summary>A format string applied to an editor's value when it is shown.</summary>
    Public Class FormatInfo
        Private ReadOnly _owner As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _formatString As String = ""
        Private _formatType As FormatType

        Friend Sub New(owner As DevExpress.XtraEditors.Repository.RepositoryItem)
            _owner = owner
        End Sub

        Public Property FormatString As String
            Get
                Return _formatString
            End Get
            Set(value As String)
                _formatString = If(value, "")
                _owner.OnChanged()
            End Set
        End Property

        Public Property FormatType As FormatType
            Get
                Return _formatType
            End Get
            Set(value As FormatType)
                _formatType = value
                _owner.OnChanged()
            End Set
        End Property

        ''' <summary>The value as text: formatted with FormatString when both are set, else its plain text.</summary>
        Friend Function Format(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If _formatString <> "" Then
                If _formatString.Contains("{0") Then Return String.Format(_formatString, value)
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(_formatString, Nothing)
            End If
            Return value.ToString()
        End Function
    End Class
End Namespace

Namespace Global.DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None = 0
        DateTime = 1
        Numeric = 3
    End Enum

    Public Class MaskProperties
        Private ReadOnly _owner As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _editMask As String = ""
        Private _maskType As MaskType
        Private _useAsDisplay As Boolean

        Friend Sub New(owner As DevExpress.XtraEditors.Repository.RepositoryItem)
            _owner = owner
        End Sub

        Public Property EditMask As String
            Get
                Return _editMask
            End Get
            Set(value As String)
                _editMask = If(value, "")
                _owner.OnChanged()
            End Set
        End Property

        Public Property MaskType As MaskType
            Get
                Return _maskType
            End Get
            Set(value As MaskType)
                _maskType = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property UseMaskAsDisplayFormat As Boolean
            Get
                Return _useAsDisplay
            End Get
            Set(value As Boolean)
                _useAsDisplay = value
                _owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>The mask set by setting name; "mask" is the edit mask.</summary>
    Public Class MaskSettings
        Private ReadOnly _mask As MaskProperties

        Friend Sub New(mask As MaskProperties)
            _mask = mask
        End Sub

        Public Sub [Set](name As String, value As Object)
            ' Only the name "mask" has an effect here, and it sets the edit mask; any other
            ' setting name and its value are ignored, whereas DevExpress MaskSettings.Set stores
            ' every named setting it is given.
            If String.Equals(name, "mask", StringComparison.OrdinalIgnoreCase) Then _mask.EditMask = CStr(value)
        End Sub
    End Class
End Namespace

Namespace Global.DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum

    Public Enum ButtonPredefines
        Glyph = 0
        Down = 1
        Combo = 2
        DropDown = 3
    End Enum

    Public Enum TextEditStyles
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    Public Enum ProgressViewStyle
        Solid = 1
    End Enum

    Public Class EditorButtonImageOptions
    End Class

    ''' <summary>A button of a button editor. The combo, date and colour editors draw their own drop-down button.</summary>
    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageOptions As EditorButtonImageOptions, shortcut As DevExpress.Utils.KeyShortcut,
                       appearance As SerializableAppearanceObject, appearanceHovered As SerializableAppearanceObject,
                       appearancePressed As SerializableAppearanceObject, appearanceDisabled As SerializableAppearanceObject,
                       toolTip As String, tag As Object, superTip As Object, toolTipAnchor As ToolTipAnchor)
            ' This long constructor keeps only the kind. Caption, width, enabled, visible, side,
            ' image, shortcut, appearances and tool tip are all discarded, whereas DevExpress
            ' EditorButton applies each of them to the button.
            Me.Kind = kind
        End Sub

        Friend ReadOnly Property Kind As ButtonPredefines
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            For Each b As EditorButton In buttons
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>The items of a ComboBoxEdit: the list of its combo box.</summary>
    Public Class ComboBoxItemCollection
        Private ReadOnly _combo As ComboBox

        Friend Sub New(combo As ComboBox)
            _combo = combo
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _combo.Items.Count
            End Get
        End Property

        Public Function Add(item As Object) As Integer
            Return _combo.Items.Add(item)
        End Function

        Public Sub AddRange(items As Object())
            _combo.Items.AddRange(items)
        End Sub

        Public Sub Insert(index As Integer, item As Object)
            _combo.Items.Insert(index, item)
        End Sub

        Public Sub Remove(item As Object)
            _combo.Items.Remove(item)
        End Sub

        Public Sub RemoveAt(index As Integer)
            _combo.Items.RemoveAt(index)
        End Sub

        Public Sub Clear()
            _combo.Items.Clear()
        End Sub
    End Class
End Namespace

Namespace Global.DevExpress.XtraEditors.Repository

    Public Enum CalendarView
        Classic = 1
        Vista = 2
    End Enum

    ''' <summary>The settings of an editor; Changed tells the editor to reapply them.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Private _borderStyle As BorderStyles
        Private _initCount As Integer

        Friend Event Changed As EventHandler

        Public Sub New()
            Appearance = NewAppearance()
            AppearanceDisabled = NewAppearance()
            AppearanceFocused = NewAppearance()
            AppearanceReadOnly = NewAppearance()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Friend Function NewAppearance() As AppearanceObject
            Dim a As New AppearanceObject
            AddHandler a.Changed, Sub(s, e) OnChanged()
            Return a
        End Function

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearanceDisabled As AppearanceObject
        Public ReadOnly Property AppearanceFocused As AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As AppearanceObject
        ''' <summary>
        ''' AllowFocused and UseReadOnlyAppearance are plain auto-properties that raise no Changed
        ''' when set, so the editor does not reapply them. In DevExpress, setting a repository item
        ''' property notifies its editor.
        ''' </summary>
        Public Property AllowFocused As Boolean = True

        Public Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                OnChanged()
            End Set
        End Property

        ''' <summary>True between BeginInit and EndInit (a designer building the form): the editor raises no events.</summary>
        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _readOnly As Boolean

        Public Sub New()
            DisplayFormat = New FormatInfo(Me)
            EditFormat = New FormatInfo(Me)
            Mask = New MaskProperties(Me)
            MaskSettings = New MaskSettings(Mask)
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnChanged()
            End Set
        End Property

        Public Property UseReadOnlyAppearance As Boolean = True
        Public ReadOnly Property DisplayFormat As FormatInfo
        Public ReadOnly Property EditFormat As FormatInfo
        Public ReadOnly Property Mask As MaskProperties
        Public ReadOnly Property MaskSettings As MaskSettings
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit

        Public Sub New()
            AppearanceDropDown = NewAppearance()
        End Sub

        Public ReadOnly Property AppearanceDropDown As AppearanceObject
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Private _textEditStyle As TextEditStyles

        Friend Sub New(combo As ComboBox)
            Items = New ComboBoxItemCollection(combo)
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection
        Public Property AllowDropDownWhenReadOnly As DefaultBoolean
        ''' <summary>
        ''' DropDownRows, ShowPopupShadow and AllowDropDownWhenReadOnly only store their value and
        ''' raise no Changed, unlike TextEditStyle. In DevExpress, setting them updates the combo
        ''' editor.
        ''' </summary>
        Public Property DropDownRows As Integer = 7
        Public Property ShowPopupShadow As Boolean = True

        ''' <summary>DisableTextEditor and HideTextEditor let the user only pick an item, not type.</summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemColorPickEdit
        Inherits RepositoryItemPopupBase

        Public Property AutomaticColor As Color = Color.Black
    End Class

    ''' <summary>The appearances of the parts of a drop-down calendar.</summary>
    Public Class CalendarAppearances
        Friend Sub New(owner As RepositoryItem)
            Button = owner.NewAppearance()
            ButtonHighlighted = owner.NewAppearance()
            CalendarHeader = owner.NewAppearance()
            Header = owner.NewAppearance()
            HeaderHighlighted = owner.NewAppearance()
        End Sub

        Public ReadOnly Property Button As AppearanceObject
        Public ReadOnly Property ButtonHighlighted As AppearanceObject
        Public ReadOnly Property CalendarHeader As AppearanceObject
        Public ReadOnly Property Header As AppearanceObject
        Public ReadOnly Property HeaderHighlighted As AppearanceObject
    End Class

    ''' <summary>The settings of the time part of a date editor's calendar.</summary>
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit

        Public Property AllowGlyphSkinning As DefaultBoolean
        Public ReadOnly Property ContextImageOptions As New DevExpress.XtraEditors.SimpleButtonImageOptions
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        Public Sub New()
            AppearanceCalendar = New CalendarAppearances(Me)
        End Sub

        Public ReadOnly Property AppearanceCalendar As CalendarAppearances
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property CalendarView As CalendarView
        Public Property HighlightHolidays As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property ShowMonthNavigationButtons As DefaultBoolean
        Public Property ShowYearNavigationButtons As DefaultBoolean
        Public Property VistaDisplayMode As DefaultBoolean
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Property ShowMenu As Boolean = True
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Private _startColor, _endColor As Color
        Private _showTitle As Boolean

        ''' <summary>
        ''' ProgressViewStyle raises no Changed, unlike StartColor, EndColor and ShowTitle, so
        ''' setting it alone leaves the editor as it is.
        ''' </summary>
        Public Property ProgressViewStyle As ProgressViewStyle

        Public Property StartColor As Color
            Get
                Return _startColor
            End Get
            Set(value As Color)
                _startColor = value
                OnChanged()
            End Set
        End Property

        Public Property EndColor As Color
            Get
                Return _endColor
            End Get
            Set(value As Color)
                _endColor = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Shows the position as a percentage on the bar.</summary>
        Public Property ShowTitle As Boolean
            Get
                Return _showTitle
            End Get
            Set(value As Boolean)
                _showTitle = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItemProgressBar
    End Class
End Namespace
