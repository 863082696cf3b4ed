<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultipleEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.newValue = New DevExpress.XtraEditors.TextEdit()
        Me.ParametersCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.InterferersIndeces = New DevExpress.XtraEditors.TextEdit()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.ReplaceBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectAllBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILNCombo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILN1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMemo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISatDB4 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.newValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametersCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterferersIndeces.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILNCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILN1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISatDB4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.newValue)
        Me.LayoutControl1.Controls.Add(Me.ParametersCombo)
        Me.LayoutControl1.Controls.Add(Me.InterferersIndeces)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.ReplaceBtn)
        Me.LayoutControl1.Controls.Add(Me.CancelBtn)
        Me.LayoutControl1.Controls.Add(Me.SelectBtn)
        Me.LayoutControl1.Controls.Add(Me.SelectAllBtn)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(396, 278)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(4, 141)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(388, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(388, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 43
        Me.LabelControl1.Text = "Summary"
        '
        'newValue
        '
        Me.newValue.Location = New System.Drawing.Point(202, 21)
        Me.newValue.MaximumSize = New System.Drawing.Size(106, 0)
        Me.newValue.MinimumSize = New System.Drawing.Size(188, 0)
        Me.newValue.Name = "newValue"
        Me.newValue.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.newValue.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.newValue.Properties.Appearance.Options.UseBackColor = True
        Me.newValue.Properties.Appearance.Options.UseBorderColor = True
        Me.newValue.Properties.Appearance.Options.UseTextOptions = True
        Me.newValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.newValue.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.newValue.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.newValue.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.newValue.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.newValue.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.newValue.Size = New System.Drawing.Size(188, 20)
        Me.newValue.StyleController = Me.LayoutControl1
        Me.newValue.TabIndex = 14
        '
        'ParametersCombo
        '
        Me.ParametersCombo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ParametersCombo.EditValue = "select a parameter ..."
        Me.ParametersCombo.Location = New System.Drawing.Point(6, 21)
        Me.ParametersCombo.MaximumSize = New System.Drawing.Size(106, 0)
        Me.ParametersCombo.MinimumSize = New System.Drawing.Size(188, 0)
        Me.ParametersCombo.Name = "ParametersCombo"
        Me.ParametersCombo.Properties.AllowFocused = False
        Me.ParametersCombo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ParametersCombo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ParametersCombo.Properties.Appearance.Options.UseBackColor = True
        Me.ParametersCombo.Properties.Appearance.Options.UseBorderColor = True
        Me.ParametersCombo.Properties.Appearance.Options.UseTextOptions = True
        Me.ParametersCombo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ParametersCombo.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.White
        Me.ParametersCombo.Properties.AppearanceDropDown.BorderColor = System.Drawing.Color.SlateGray
        Me.ParametersCombo.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ParametersCombo.Properties.AppearanceDropDown.Options.UseBorderColor = True
        Me.ParametersCombo.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.ParametersCombo.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ParametersCombo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject9.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject9.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject9.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject9.Options.UseBackColor = True
        SerializableAppearanceObject9.Options.UseBorderColor = True
        SerializableAppearanceObject9.Options.UseForeColor = True
        SerializableAppearanceObject10.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject10.ForeColor = System.Drawing.Color.DarkSlateGray
        SerializableAppearanceObject10.Options.UseBorderColor = True
        SerializableAppearanceObject10.Options.UseForeColor = True
        Me.ParametersCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ParametersCombo.Properties.DropDownRows = 8
        Me.ParametersCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ParametersCombo.Size = New System.Drawing.Size(188, 20)
        Me.ParametersCombo.StyleController = Me.LayoutControl1
        Me.ParametersCombo.TabIndex = 24
        '
        'InterferersIndeces
        '
        Me.InterferersIndeces.Location = New System.Drawing.Point(202, 68)
        Me.InterferersIndeces.MaximumSize = New System.Drawing.Size(106, 0)
        Me.InterferersIndeces.MinimumSize = New System.Drawing.Size(188, 0)
        Me.InterferersIndeces.Name = "InterferersIndeces"
        Me.InterferersIndeces.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.InterferersIndeces.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterferersIndeces.Properties.Appearance.Options.UseBackColor = True
        Me.InterferersIndeces.Properties.Appearance.Options.UseBorderColor = True
        Me.InterferersIndeces.Properties.Appearance.Options.UseTextOptions = True
        Me.InterferersIndeces.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InterferersIndeces.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.InterferersIndeces.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.InterferersIndeces.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.InterferersIndeces.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.InterferersIndeces.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InterferersIndeces.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.InterferersIndeces.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.InterferersIndeces.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.InterferersIndeces.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.InterferersIndeces.Size = New System.Drawing.Size(188, 20)
        Me.InterferersIndeces.StyleController = Me.LayoutControl1
        Me.InterferersIndeces.TabIndex = 14
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(4, 154)
        Me.MemoEdit1.MinimumSize = New System.Drawing.Size(0, 70)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MemoEdit1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 7.25!)
        Me.MemoEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.MemoEdit1.Properties.Appearance.Options.UseBorderColor = True
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.MemoEdit1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.MemoEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Size = New System.Drawing.Size(388, 70)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 42
        '
        'ReplaceBtn
        '
        Me.ReplaceBtn.AllowFocus = False
        Me.ReplaceBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ReplaceBtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ReplaceBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ReplaceBtn.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.ReplaceBtn.Appearance.Options.UseBackColor = True
        Me.ReplaceBtn.Appearance.Options.UseBorderColor = True
        Me.ReplaceBtn.Appearance.Options.UseFont = True
        Me.ReplaceBtn.Appearance.Options.UseForeColor = True
        Me.ReplaceBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.ReplaceBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ReplaceBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ReplaceBtn.AppearanceHovered.Options.UseBackColor = True
        Me.ReplaceBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.ReplaceBtn.AppearanceHovered.Options.UseForeColor = True
        Me.ReplaceBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.ReplaceBtn.AppearancePressed.Options.UseBorderColor = True
        Me.ReplaceBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReplaceBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ReplaceBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.ReplaceBtn.Location = New System.Drawing.Point(4, 234)
        Me.ReplaceBtn.MaximumSize = New System.Drawing.Size(110, 40)
        Me.ReplaceBtn.MinimumSize = New System.Drawing.Size(240, 40)
        Me.ReplaceBtn.Name = "ReplaceBtn"
        Me.ReplaceBtn.Size = New System.Drawing.Size(240, 40)
        Me.ReplaceBtn.StyleController = Me.LayoutControl1
        Me.ReplaceBtn.TabIndex = 40
        Me.ReplaceBtn.Text = "APPLY MODIFICATIONS"
        Me.ReplaceBtn.ToolTip = "Open Satellite DB management window"
        '
        'CancelBtn
        '
        Me.CancelBtn.AllowFocus = False
        Me.CancelBtn.Appearance.BackColor = System.Drawing.Color.Maroon
        Me.CancelBtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CancelBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CancelBtn.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.CancelBtn.Appearance.Options.UseBackColor = True
        Me.CancelBtn.Appearance.Options.UseBorderColor = True
        Me.CancelBtn.Appearance.Options.UseFont = True
        Me.CancelBtn.Appearance.Options.UseForeColor = True
        Me.CancelBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkRed
        Me.CancelBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CancelBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CancelBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseForeColor = True
        Me.CancelBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.CancelBtn.AppearancePressed.Options.UseBorderColor = True
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CancelBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CancelBtn.Location = New System.Drawing.Point(248, 234)
        Me.CancelBtn.MaximumSize = New System.Drawing.Size(150, 40)
        Me.CancelBtn.MinimumSize = New System.Drawing.Size(144, 40)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(144, 40)
        Me.CancelBtn.StyleController = Me.LayoutControl1
        Me.CancelBtn.TabIndex = 40
        Me.CancelBtn.Text = "GO BACK"
        Me.CancelBtn.ToolTip = "Open Satellite DB management window"
        '
        'SelectBtn
        '
        Me.SelectBtn.AllowFocus = False
        Me.SelectBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SelectBtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.SelectBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SelectBtn.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.SelectBtn.Appearance.Options.UseBackColor = True
        Me.SelectBtn.Appearance.Options.UseBorderColor = True
        Me.SelectBtn.Appearance.Options.UseFont = True
        Me.SelectBtn.Appearance.Options.UseForeColor = True
        Me.SelectBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.SelectBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.SelectBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SelectBtn.AppearanceHovered.Options.UseBackColor = True
        Me.SelectBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.SelectBtn.AppearanceHovered.Options.UseForeColor = True
        Me.SelectBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.SelectBtn.AppearancePressed.Options.UseBorderColor = True
        Me.SelectBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SelectBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SelectBtn.Location = New System.Drawing.Point(6, 53)
        Me.SelectBtn.MaximumSize = New System.Drawing.Size(110, 40)
        Me.SelectBtn.MinimumSize = New System.Drawing.Size(188, 35)
        Me.SelectBtn.Name = "SelectBtn"
        Me.SelectBtn.Size = New System.Drawing.Size(188, 35)
        Me.SelectBtn.StyleController = Me.LayoutControl1
        Me.SelectBtn.TabIndex = 40
        Me.SelectBtn.Text = "SELECT "
        Me.SelectBtn.ToolTip = "Open Satellite DB management window"
        '
        'SelectAllBtn
        '
        Me.SelectAllBtn.AllowFocus = False
        Me.SelectAllBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SelectAllBtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.SelectAllBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SelectAllBtn.Appearance.ForeColor = System.Drawing.Color.Snow
        Me.SelectAllBtn.Appearance.Options.UseBackColor = True
        Me.SelectAllBtn.Appearance.Options.UseBorderColor = True
        Me.SelectAllBtn.Appearance.Options.UseFont = True
        Me.SelectAllBtn.Appearance.Options.UseForeColor = True
        Me.SelectAllBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.SelectAllBtn.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.SelectAllBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SelectAllBtn.AppearanceHovered.Options.UseBackColor = True
        Me.SelectAllBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.SelectAllBtn.AppearanceHovered.Options.UseForeColor = True
        Me.SelectAllBtn.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.SelectAllBtn.AppearancePressed.Options.UseBorderColor = True
        Me.SelectAllBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectAllBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SelectAllBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SelectAllBtn.Location = New System.Drawing.Point(6, 96)
        Me.SelectAllBtn.MaximumSize = New System.Drawing.Size(110, 30)
        Me.SelectAllBtn.MinimumSize = New System.Drawing.Size(188, 35)
        Me.SelectAllBtn.Name = "SelectAllBtn"
        Me.SelectAllBtn.Size = New System.Drawing.Size(188, 35)
        Me.SelectAllBtn.StyleController = Me.LayoutControl1
        Me.SelectAllBtn.TabIndex = 40
        Me.SelectAllBtn.Text = "SELECT ALL"
        Me.SelectAllBtn.ToolTip = "Open Satellite DB management window"
        '
        'Root
        '
        Me.Root.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.Root.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Root.AppearanceGroup.Options.UseBackColor = True
        Me.Root.AppearanceGroup.Options.UseBorderColor = True
        Me.Root.AppearanceItemCaption.Options.UseTextOptions = True
        Me.Root.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILNCombo, Me.LCILN, Me.LCILN1, Me.LCIMemo, Me.LCISatDB2, Me.LCISatDB3, Me.LayoutControlItem1, Me.LCISatDB1, Me.LCISatDB4})
        Me.Root.Name = "Root"
        Me.Root.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.Root.Size = New System.Drawing.Size(396, 278)
        Me.Root.TextVisible = False
        '
        'LCILNCombo
        '
        Me.LCILNCombo.Control = Me.ParametersCombo
        Me.LCILNCombo.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCILNCombo.Location = New System.Drawing.Point(0, 0)
        Me.LCILNCombo.Name = "LCILNCombo"
        Me.LCILNCombo.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 8)
        Me.LCILNCombo.Size = New System.Drawing.Size(196, 47)
        Me.LCILNCombo.Text = "Select parameter"
        Me.LCILNCombo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILNCombo.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILNCombo.TextSize = New System.Drawing.Size(82, 13)
        Me.LCILNCombo.TextToControlDistance = 2
        '
        'LCILN
        '
        Me.LCILN.Control = Me.newValue
        Me.LCILN.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCILN.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCILN.Location = New System.Drawing.Point(196, 0)
        Me.LCILN.Name = "LCILN"
        Me.LCILN.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 8)
        Me.LCILN.Size = New System.Drawing.Size(196, 47)
        Me.LCILN.Text = "New value"
        Me.LCILN.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILN.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILN.TextSize = New System.Drawing.Size(50, 13)
        Me.LCILN.TextToControlDistance = 2
        '
        'LCILN1
        '
        Me.LCILN1.AppearanceItemCaptionDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.LCILN1.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.LCILN1.Control = Me.InterferersIndeces
        Me.LCILN1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCILN1.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCILN1.Location = New System.Drawing.Point(196, 47)
        Me.LCILN1.Name = "LCILN1"
        Me.LCILN1.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 4)
        Me.LCILN1.Size = New System.Drawing.Size(196, 43)
        Me.LCILN1.Text = "Interferers (eg: 1,2,5)"
        Me.LCILN1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCILN1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILN1.TextSize = New System.Drawing.Size(109, 13)
        Me.LCILN1.TextToControlDistance = 2
        '
        'LCIMemo
        '
        Me.LCIMemo.Control = Me.MemoEdit1
        Me.LCIMemo.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIMemo.CustomizationFormText = "LCIMemo"
        Me.LCIMemo.Location = New System.Drawing.Point(0, 152)
        Me.LCIMemo.Name = "LCIMemo"
        Me.LCIMemo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 8)
        Me.LCIMemo.Size = New System.Drawing.Size(392, 78)
        Me.LCIMemo.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMemo.TextVisible = False
        '
        'LCISatDB2
        '
        Me.LCISatDB2.Control = Me.ReplaceBtn
        Me.LCISatDB2.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB2.CustomizationFormText = "LCISatDB"
        Me.LCISatDB2.Location = New System.Drawing.Point(0, 230)
        Me.LCISatDB2.Name = "LCISatDB2"
        Me.LCISatDB2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB2.Size = New System.Drawing.Size(244, 44)
        Me.LCISatDB2.Text = "LCISatDB"
        Me.LCISatDB2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB2.TextVisible = False
        '
        'LCISatDB3
        '
        Me.LCISatDB3.Control = Me.CancelBtn
        Me.LCISatDB3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB3.CustomizationFormText = "LCISatDB"
        Me.LCISatDB3.Location = New System.Drawing.Point(244, 230)
        Me.LCISatDB3.Name = "LCISatDB3"
        Me.LCISatDB3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISatDB3.Size = New System.Drawing.Size(148, 44)
        Me.LCISatDB3.Text = "LCISatDB"
        Me.LCISatDB3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 137)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(392, 15)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCISatDB1
        '
        Me.LCISatDB1.Control = Me.SelectBtn
        Me.LCISatDB1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB1.CustomizationFormText = "LCISatDB"
        Me.LCISatDB1.Location = New System.Drawing.Point(0, 47)
        Me.LCISatDB1.Name = "LCISatDB1"
        Me.LCISatDB1.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 4)
        Me.LCISatDB1.Size = New System.Drawing.Size(196, 43)
        Me.LCISatDB1.Text = "LCISatDB"
        Me.LCISatDB1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB1.TextVisible = False
        '
        'LCISatDB4
        '
        Me.LCISatDB4.Control = Me.SelectAllBtn
        Me.LCISatDB4.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISatDB4.CustomizationFormText = "LCISatDB"
        Me.LCISatDB4.Location = New System.Drawing.Point(0, 90)
        Me.LCISatDB4.Name = "LCISatDB4"
        Me.LCISatDB4.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 8)
        Me.LCISatDB4.Size = New System.Drawing.Size(392, 47)
        Me.LCISatDB4.Text = "LCISatDB"
        Me.LCISatDB4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISatDB4.TextVisible = False
        '
        'MultipleEdit
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 278)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MultipleEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MULTIPLE EDIT UTILITY"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.newValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametersCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterferersIndeces.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILNCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILN1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISatDB4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents newValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ParametersCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCILNCombo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents InterferersIndeces As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILN1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LCIMemo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ReplaceBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISatDB3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SelectBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectAllBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCISatDB1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISatDB4 As DevExpress.XtraLayout.LayoutControlItem
End Class
