' Stand-in for the value editors of the DevExpress.XtraEditors namespace of the DevExpress WinForms suite, built on
' Windows Forms: TextEdit and MemoEdit are TextBoxes, ComboBoxEdit a ComboBox, DateEdit a DateTimePicker, PictureEdit
' a PictureBox, ColorPickEdit a colour swatch that opens the colour dialog. EditValue and Text stay in step and each
' change of the value raises EditValueChanged.
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace Global.DevExpress.XtraEditors

    ''' <summary>
    ''' BaseEdit here is a plain Windows Forms TextBox, so the text editors below are text boxes
    ''' themselves. In DevExpress, BaseEdit is a control of its own and the common base of all its
    ''' editors.
    ''' </summary>
    Public Class BaseEdit
        Inherits TextBox
    End Class

    ''' <summary>
    ''' A text box whose EditValue follows the typed text. Under a Numeric or DateTime mask (Properties.Mask) the value
    ''' is the number or date the text holds, shown with the mask's format (EditMask) while the box is not being
    ''' edited; a number is edited as plain digits. A value set in code without a mask is shown through
    ''' Properties.DisplayFormat. Properties also hold read-only, border and the appearances of the normal, focused,
    ''' read-only and disabled states.
    ''' </summary>
    Public Class TextEdit
        Inherits BaseEdit

        Private ReadOnly _properties As RepositoryItemTextEdit
        Private _editValue As Object
        Private _settingText, _inside As Boolean
        Private _toolTip As String
        Private _maskShown As String = ""

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Friend Sub New(properties As RepositoryItemTextEdit)
            _properties = properties
            AddHandler _properties.Changed, Sub(s, e) ApplyProperties()
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>
        ''' StyleController is only stored in this stub; no code here reads it. In DevExpress, the
        ''' controller's appearance and border settings are applied to the editor.
        ''' </summary>
        Public Property StyleController As DevExpress.XtraLayout.LayoutControl

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                SetToolTip(Me, value)
            End Set
        End Property

        Public Shadows Property [ReadOnly] As Boolean
            Get
                Return _properties.ReadOnly
            End Get
            Set(value As Boolean)
                _properties.ReadOnly = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If TypeOf value Is String AndAlso Masked() Then value = ValueOf(CStr(value))
                Dim changed As Boolean = Not Object.Equals(value, _editValue)
                _editValue = value
                ShowValue()
                If changed Then OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Under a mask, a text set in code becomes the value it holds, shown in the mask's format.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If _properties IsNot Nothing AndAlso Masked() Then
                    EditValue = value
                Else
                    MyBase.Text = value
                End If
            End Set
        End Property

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            If Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If _settingText Then Return
            Dim value As Object = If(Masked(), ValueOf(Text), Text)
            If Object.Equals(value, _editValue) Then Return
            _editValue = value
            OnEditValueChanged(EventArgs.Empty)
        End Sub

        Private Function Masked() As Boolean
            Return _properties.Mask.EditMask <> "" AndAlso (_properties.Mask.MaskType = MaskType.Numeric OrElse _properties.Mask.MaskType = MaskType.DateTime)
        End Function

        ''' <summary>The value a text holds under the mask: its leading number, or its date; else the text itself.</summary>
        Private Function ValueOf(text As String) As Object
            Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
            If _properties.Mask.MaskType = MaskType.Numeric Then
                Dim sep As String = Regex.Escape(culture.NumberFormat.NumberDecimalSeparator)
                Dim m As Match = Regex.Match(text.Trim(), "^[-+]?(\d+(" & sep & "\d*)?|" & sep & "\d+)([eE][-+]?\d+)?")
                Dim d As Double
                If m.Success AndAlso Double.TryParse(m.Value, Globalization.NumberStyles.Float, culture, d) Then Return d
            Else
                Dim t As Date
                If Date.TryParseExact(text.Trim(), _properties.Mask.EditMask, culture, Globalization.DateTimeStyles.None, t) OrElse
                   Date.TryParse(text, culture, Globalization.DateTimeStyles.None, t) Then Return t
            End If
            Return text
        End Function

        ''' <summary>Shows the value: in the mask's format (a number being edited as plain digits), else by DisplayFormat.</summary>
        Private Sub ShowValue()
            Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
            Dim shown As String
            Dim mask As String = _properties.Mask.EditMask
            If Masked() AndAlso _properties.Mask.MaskType = MaskType.Numeric AndAlso IsNumber(_editValue) Then
                shown = If(_inside OrElse Not _properties.Mask.UseMaskAsDisplayFormat, CDbl(_editValue).ToString(culture), CDbl(_editValue).ToString(mask, culture))
            ElseIf Masked() AndAlso TypeOf _editValue Is Date Then
                shown = CDate(_editValue).ToString(mask, culture)
            Else
                shown = _properties.DisplayFormat.Format(_editValue)
            End If
            If shown = MyBase.Text Then Return
            _settingText = True
            Try
                MyBase.Text = shown
                If _inside Then SelectionStart = TextLength
            Finally
                _settingText = False
            End Try
        End Sub

        Private Shared Function IsNumber(value As Object) As Boolean
            Return TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Decimal OrElse TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Short
        End Function

        Protected Overrides Sub OnEnter(e As EventArgs)
            _inside = True
            ApplyProperties()
            If Masked() Then ShowValue()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            _inside = False
            ApplyProperties()
            If Masked() Then ShowValue()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            ApplyProperties()
            MyBase.OnEnabledChanged(e)
        End Sub

        Private Sub ApplyProperties()
            MyBase.ReadOnly = _properties.ReadOnly
            TabStop = _properties.AllowFocused
            Select Case _properties.BorderStyle
                Case BorderStyles.NoBorder : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
                Case BorderStyles.Style3D : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                Case Else : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            End Select
            Dim over As AppearanceObject = Nothing
            If Not Enabled Then
                over = _properties.AppearanceDisabled
            ElseIf _inside Then
                over = _properties.AppearanceFocused
            ElseIf _properties.ReadOnly AndAlso _properties.UseReadOnlyAppearance Then
                over = _properties.AppearanceReadOnly
            End If
            _properties.Appearance.ApplyTo(Me, over)
            Select Case _properties.Appearance.GetHAlignment(HorzAlignment.Near)
                Case HorzAlignment.Center : TextAlign = HorizontalAlignment.Center
                Case HorzAlignment.Far : TextAlign = HorizontalAlignment.Right
                Case Else : TextAlign = HorizontalAlignment.Left
            End Select
            ' A new mask reads the value from the text again and shows it in the new format.
            Dim mask As String = _properties.Mask.MaskType & ":" & _properties.Mask.EditMask & ":" & _properties.Mask.UseMaskAsDisplayFormat
            If mask <> _maskShown Then
                _maskShown = mask
                If Masked() Then
                    _editValue = ValueOf(MyBase.Text)
                    ShowValue()
                End If
            End If
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New RepositoryItemMemoEdit)
            Multiline = True
            AcceptsReturn = True
            WordWrap = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A combo box over Properties.Items. EditValue is the chosen item, or any other value set in code (then shown as
    ''' text, with no item selected). With a TextEditStyle set the user can only pick an item, not type.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private _editValue As Object
        Private _syncing As Boolean

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
            AddHandler Properties.Changed, Sub(s, e) ApplyProperties()
            DropDownStyle = ComboBoxStyle.DropDown
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
        Public Property StyleController As DevExpress.XtraLayout.LayoutControl

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                _syncing = True
                Try
                    Dim i As Integer = If(value Is Nothing, -1, Items.IndexOf(value))
                    SelectedIndex = i
                    If i < 0 Then Text = If(value Is Nothing, "", value.ToString())
                Finally
                    _syncing = False
                End Try
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The selected item; when none is, the EditValue set in code.</summary>
        Public Shadows Property SelectedItem As Object
            Get
                Return If(SelectedIndex >= 0, MyBase.SelectedItem, _editValue)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Private Sub SetFromUser(value As Object)
            If Object.Equals(value, _editValue) Then Return
            _editValue = value
            If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not _syncing AndAlso SelectedIndex >= 0 Then SetFromUser(MyBase.SelectedItem)
            If Not Properties.IsLoading Then MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnSelectedValueChanged(e As EventArgs)
            If Not Properties.IsLoading Then MyBase.OnSelectedValueChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _syncing AndAlso SelectedIndex < 0 Then SetFromUser(Text)
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If TextLocked() Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Private Function TextLocked() As Boolean
            Return Properties.TextEditStyle <> 0 OrElse Properties.ReadOnly
        End Function

        Private Sub ApplyProperties()
            MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            TabStop = Properties.AllowFocused
            Properties.Appearance.ApplyTo(Me, If(Enabled, Nothing, Properties.AppearanceDisabled))
        End Sub
    End Class

    ''' <summary>A date picker; Properties.DisplayFormat (or a mask used as display format) sets how the date is shown.</summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Public Sub New()
            Properties = New RepositoryItemDateEdit
            AddHandler Properties.Changed, Sub(s, e) ApplyFormat()
            Format = DateTimePickerFormat.Custom
            ApplyFormat()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemDateEdit
        Public Property StyleController As DevExpress.XtraLayout.LayoutControl

        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(value As Date)
                If value < MinDate Then value = MinDate
                If value > MaxDate Then value = MaxDate
                Me.Value = value
            End Set
        End Property

        ''' <summary>A date (or a text that reads as one); Nothing leaves the shown date as it is.</summary>
        Public Property EditValue As Object
            Get
                ' The value read here is always the picker's Date and never Nothing. In
                ' DevExpress, a DateEdit with no date gives a null EditValue and shows an empty
                ' box.
                Return Value
            End Get
            Set(value As Object)
                ' Nothing, a non-date object or an unreadable string falls through both branches
                ' and leaves the shown date unchanged. In DevExpress, a null EditValue clears the
                ' editor.
                Dim d As Date
                If TypeOf value Is Date Then
                    DateTime = CDate(value)
                ElseIf TypeOf value Is String AndAlso Date.TryParse(CStr(value), d) Then
                    DateTime = d
                End If
            End Set
        End Property

        Private Sub ApplyFormat()
            Dim fmt As String = Properties.DisplayFormat.FormatString
            If fmt = "" AndAlso Properties.Mask.UseMaskAsDisplayFormat Then fmt = Properties.Mask.EditMask
            CustomFormat = Pattern(If(fmt = "", "d", fmt))
        End Sub

        ''' <summary>A one-letter standard date format as the culture's pattern; a custom pattern as it is.</summary>
        Private Shared Function Pattern(fmt As String) As String
            Dim dtf As Globalization.DateTimeFormatInfo = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            Select Case fmt
                Case "d" : Return dtf.ShortDatePattern
                Case "D" : Return dtf.LongDatePattern
                Case "t" : Return dtf.ShortTimePattern
                Case "T" : Return dtf.LongTimePattern
                Case "g" : Return dtf.ShortDatePattern & " " & dtf.ShortTimePattern
                Case "G" : Return dtf.ShortDatePattern & " " & dtf.LongTimePattern
                Case "f" : Return dtf.LongDatePattern & " " & dtf.ShortTimePattern
                Case "F" : Return dtf.FullDateTimePattern
                Case Else : Return fmt
            End Select
        End Function
    End Class

    ''' <summary>A colour swatch with a drop-down button; a click opens the colour dialog to pick the colour.</summary>
    Public Class ColorPickEdit
        Inherits Control

        Private _color As Color = Color.Empty

        Public Event ColorChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemColorPickEdit
            AddHandler Properties.Changed, Sub(s, e) Invalidate()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemColorPickEdit
        Public Property StyleController As DevExpress.XtraLayout.LayoutControl

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If value = _color Then Return
                _color = value
                Invalidate()
                If Properties.IsLoading Then Return
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                RaiseEvent ColorChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _color
            End Get
            Set(value As Object)
                Color = If(TypeOf value Is Color, DirectCast(value, Color), Color.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If Properties.ReadOnly Then Return
            ' A click opens the Windows colour dialog, starting from the current colour or from
            ' AutomaticColor when none is set. DevExpress's ColorPickEdit drops down its own
            ' colour palette instead of this system dialog.
            Using dlg As New ColorDialog With {.Color = If(_color.IsEmpty, Properties.AutomaticColor, _color), .FullOpen = True}
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then Color = dlg.Color
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = ClientRectangle
            Dim app As AppearanceObject = If(Enabled, Properties.Appearance, Properties.AppearanceDisabled)
            Using b As New SolidBrush(app.GetBackColor(Properties.Appearance.GetBackColor(SystemColors.Window)))
                g.FillRectangle(b, r)
            End Using
            Dim buttonWidth As Integer = Math.Min(16, r.Width \ 2)
            Dim swatch As New Rectangle(3, 3, r.Width - buttonWidth - 6, r.Height - 6)
            If swatch.Width > 0 AndAlso swatch.Height > 0 Then
                Dim shown As Color = If(_color.IsEmpty, Properties.AutomaticColor, _color)
                If shown.A > 0 Then
                    Using b As New SolidBrush(shown)
                        g.FillRectangle(b, swatch)
                    End Using
                End If
                g.DrawRectangle(SystemPens.ControlDark, swatch)
            End If
            ControlPaint.DrawComboButton(g, New Rectangle(r.Right - buttonWidth - 1, 1, buttonWidth, r.Height - 2), If(Enabled, ButtonState.Flat, ButtonState.Inactive))
            If Properties.BorderStyle <> BorderStyles.NoBorder Then
                Using p As New Pen(Properties.Appearance.GetBorderColor(SystemColors.ControlDark))
                    g.DrawRectangle(p, 0, 0, r.Width - 1, r.Height - 1)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>A picture box showing its EditValue image, centred.</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public Sub New()
            Properties = New RepositoryItemPictureEdit
            AddHandler Properties.Changed, Sub(s, e) ApplyProperties()
            SizeMode = PictureBoxSizeMode.CenterImage
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
        Public Property StyleController As DevExpress.XtraLayout.LayoutControl

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                If TypeOf value Is Byte() Then
                    Image = Image.FromStream(New IO.MemoryStream(DirectCast(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
            End Set
        End Property

        Private Sub ApplyProperties()
            BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            Properties.Appearance.ApplyTo(Me)
        End Sub
    End Class
End Namespace
