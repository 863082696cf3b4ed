Partial Class SummaryStatisticSub
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.InterferenceLabel = New DevExpress.XtraEditors.LabelControl()
        Me.Column1VTVR = New DevExpress.XtraEditors.LabelControl()
        Me.Row2 = New DevExpress.XtraEditors.LabelControl()
        Me.Row1 = New DevExpress.XtraEditors.LabelControl()
        Me.Column3VTVR = New DevExpress.XtraEditors.LabelControl()
        Me.Column2VTVR = New DevExpress.XtraEditors.LabelControl()
        Me.Column1ITVR = New DevExpress.XtraEditors.LabelControl()
        Me.Column3ITVR = New DevExpress.XtraEditors.LabelControl()
        Me.Column2ITVR = New DevExpress.XtraEditors.LabelControl()
        Me.ChooseInterferer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.InterferenceColumn0 = New DevExpress.XtraEditors.LabelControl()
        Me.InterferenceColumn2 = New DevExpress.XtraEditors.LabelControl()
        Me.InterferenceColumn1 = New DevExpress.XtraEditors.LabelControl()
        Me.InterferenceColumn3 = New DevExpress.XtraEditors.LabelControl()
        Me.LC0 = New DevExpress.XtraEditors.LabelControl()
        Me.LC1 = New DevExpress.XtraEditors.LabelControl()
        Me.LC2 = New DevExpress.XtraEditors.LabelControl()
        Me.LC3 = New DevExpress.XtraEditors.LabelControl()
        Me.LCEmpty = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ChooseLink = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGSimAndVictim = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIlabelVTVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColumn3VTVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIColumn2VTVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem13 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILC6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem15 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGInterfStat = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILabelInterfererStats = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColumn3ITVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIColumn2IVT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIChooseInterferer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIDuration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDuration11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIInterferenceLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterferenceColumn0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterferenceColumn1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterferenceColumn2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterferenceColumn3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC0 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChooseLink = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILC5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LabelMarginColumn2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelMarginColumn1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelMarginColumn3 = New DevExpress.XtraEditors.LabelControl()
        Me.LCILabelInterfererStats1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColumn3ITVR1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIColumn2IVT1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelMarginColumn4 = New DevExpress.XtraEditors.LabelControl()
        Me.LCIColumn2IVT2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelMarginColumn5 = New DevExpress.XtraEditors.LabelControl()
        Me.LCIColumn2IVT3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGInterferenceCriteria = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LabelMarginCol2Header = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelMarginCol3Header = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelMarginCol4Header = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelMarginCol5Header = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ChooseInterferer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGSimAndVictim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIlabelVTVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumn3VTVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumn2VTVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInterfStat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelInterfererStats, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumn3ITVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumn2IVT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChooseInterferer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceColumn0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceColumn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceColumn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterferenceColumn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChooseLink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelInterfererStats1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumn3ITVR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumn2IVT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumn2IVT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIColumn2IVT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGInterferenceCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelMarginCol2Header)
        Me.LayoutControl1.Controls.Add(Me.InterferenceLabel)
        Me.LayoutControl1.Controls.Add(Me.Column1VTVR)
        Me.LayoutControl1.Controls.Add(Me.Row2)
        Me.LayoutControl1.Controls.Add(Me.Row1)
        Me.LayoutControl1.Controls.Add(Me.Column3VTVR)
        Me.LayoutControl1.Controls.Add(Me.Column2VTVR)
        Me.LayoutControl1.Controls.Add(Me.Column1ITVR)
        Me.LayoutControl1.Controls.Add(Me.Column3ITVR)
        Me.LayoutControl1.Controls.Add(Me.Column2ITVR)
        Me.LayoutControl1.Controls.Add(Me.ChooseInterferer)
        Me.LayoutControl1.Controls.Add(Me.InterferenceColumn0)
        Me.LayoutControl1.Controls.Add(Me.InterferenceColumn2)
        Me.LayoutControl1.Controls.Add(Me.InterferenceColumn1)
        Me.LayoutControl1.Controls.Add(Me.InterferenceColumn3)
        Me.LayoutControl1.Controls.Add(Me.LC0)
        Me.LayoutControl1.Controls.Add(Me.LC1)
        Me.LayoutControl1.Controls.Add(Me.LC2)
        Me.LayoutControl1.Controls.Add(Me.LC3)
        Me.LayoutControl1.Controls.Add(Me.LCEmpty)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.ChooseLink)
        Me.LayoutControl1.Controls.Add(Me.LabelMarginColumn1)
        Me.LayoutControl1.Controls.Add(Me.LabelMarginColumn3)
        Me.LayoutControl1.Controls.Add(Me.LabelMarginColumn2)
        Me.LayoutControl1.Controls.Add(Me.LabelMarginColumn4)
        Me.LayoutControl1.Controls.Add(Me.LabelMarginColumn5)
        Me.LayoutControl1.Controls.Add(Me.LabelMarginCol3Header)
        Me.LayoutControl1.Controls.Add(Me.LabelMarginCol4Header)
        Me.LayoutControl1.Controls.Add(Me.LabelMarginCol5Header)
        Me.LayoutControl1.Controls.Add(Me.LabelControl7)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(302, 281, 450, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'InterferenceLabel
        '
        Me.InterferenceLabel.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceLabel.Appearance.Options.UseForeColor = True
        Me.InterferenceLabel.Appearance.Options.UseTextOptions = True
        Me.InterferenceLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InterferenceLabel.Location = New System.Drawing.Point(496, 139)
        Me.InterferenceLabel.MaximumSize = New System.Drawing.Size(190, 0)
        Me.InterferenceLabel.MinimumSize = New System.Drawing.Size(190, 200)
        Me.InterferenceLabel.Name = "InterferenceLabel"
        Me.InterferenceLabel.Size = New System.Drawing.Size(190, 200)
        Me.InterferenceLabel.StyleController = Me.LayoutControl1
        Me.InterferenceLabel.TabIndex = 30
        Me.InterferenceLabel.Text = "Label"
        '
        'Column1VTVR
        '
        Me.Column1VTVR.Appearance.Options.UseTextOptions = True
        Me.Column1VTVR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Column1VTVR.Location = New System.Drawing.Point(7, 83)
        Me.Column1VTVR.MinimumSize = New System.Drawing.Size(256, 52)
        Me.Column1VTVR.Name = "Column1VTVR"
        Me.Column1VTVR.Size = New System.Drawing.Size(256, 52)
        Me.Column1VTVR.StyleController = Me.LayoutControl1
        Me.Column1VTVR.TabIndex = 5
        Me.Column1VTVR.Text = "Victim RX - Victim TX | VISIBILITY:"
        '
        'Row2
        '
        Me.Row2.Location = New System.Drawing.Point(144, 4)
        Me.Row2.MinimumSize = New System.Drawing.Size(280, 0)
        Me.Row2.Name = "Row2"
        Me.Row2.Size = New System.Drawing.Size(916, 13)
        Me.Row2.StyleController = Me.LayoutControl1
        Me.Row2.TabIndex = 5
        Me.Row2.Text = "LabelControl1"
        '
        'Row1
        '
        Me.Row1.Location = New System.Drawing.Point(144, 21)
        Me.Row1.MinimumSize = New System.Drawing.Size(280, 0)
        Me.Row1.Name = "Row1"
        Me.Row1.Size = New System.Drawing.Size(916, 13)
        Me.Row1.StyleController = Me.LayoutControl1
        Me.Row1.TabIndex = 5
        Me.Row1.Text = "LabelControl1"
        '
        'Column3VTVR
        '
        Me.Column3VTVR.Appearance.Options.UseTextOptions = True
        Me.Column3VTVR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Column3VTVR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Column3VTVR.Location = New System.Drawing.Point(409, 83)
        Me.Column3VTVR.MaximumSize = New System.Drawing.Size(70, 0)
        Me.Column3VTVR.MinimumSize = New System.Drawing.Size(70, 52)
        Me.Column3VTVR.Name = "Column3VTVR"
        Me.Column3VTVR.Size = New System.Drawing.Size(70, 52)
        Me.Column3VTVR.StyleController = Me.LayoutControl1
        Me.Column3VTVR.TabIndex = 16
        Me.Column3VTVR.Text = "LabelControl2"
        '
        'Column2VTVR
        '
        Me.Column2VTVR.Appearance.Options.UseTextOptions = True
        Me.Column2VTVR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Column2VTVR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Column2VTVR.Location = New System.Drawing.Point(277, 83)
        Me.Column2VTVR.MinimumSize = New System.Drawing.Size(120, 52)
        Me.Column2VTVR.Name = "Column2VTVR"
        Me.Column2VTVR.Size = New System.Drawing.Size(120, 52)
        Me.Column2VTVR.StyleController = Me.LayoutControl1
        Me.Column2VTVR.TabIndex = 22
        Me.Column2VTVR.Text = "LabelControl1"
        '
        'Column1ITVR
        '
        Me.Column1ITVR.AllowHtmlString = True
        Me.Column1ITVR.Appearance.Options.UseTextOptions = True
        Me.Column1ITVR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Column1ITVR.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.Column1ITVR.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Column1ITVR.Location = New System.Drawing.Point(7, 316)
        Me.Column1ITVR.MinimumSize = New System.Drawing.Size(246, 100)
        Me.Column1ITVR.Name = "Column1ITVR"
        Me.Column1ITVR.Size = New System.Drawing.Size(246, 100)
        Me.Column1ITVR.StyleController = Me.LayoutControl1
        Me.Column1ITVR.TabIndex = 5
        Me.Column1ITVR.Text = "Victim RX - Interferer RX | VISIBILITY:"
        '
        'Column3ITVR
        '
        Me.Column3ITVR.AllowHtmlString = True
        Me.Column3ITVR.Appearance.Options.UseTextOptions = True
        Me.Column3ITVR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Column3ITVR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Column3ITVR.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.Column3ITVR.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Column3ITVR.Location = New System.Drawing.Point(409, 316)
        Me.Column3ITVR.MaximumSize = New System.Drawing.Size(70, 0)
        Me.Column3ITVR.MinimumSize = New System.Drawing.Size(70, 100)
        Me.Column3ITVR.Name = "Column3ITVR"
        Me.Column3ITVR.Size = New System.Drawing.Size(70, 100)
        Me.Column3ITVR.StyleController = Me.LayoutControl1
        Me.Column3ITVR.TabIndex = 17
        Me.Column3ITVR.Text = "LabelControl1"
        '
        'Column2ITVR
        '
        Me.Column2ITVR.AllowHtmlString = True
        Me.Column2ITVR.Appearance.Options.UseTextOptions = True
        Me.Column2ITVR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Column2ITVR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.Column2ITVR.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.Column2ITVR.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Column2ITVR.Location = New System.Drawing.Point(267, 316)
        Me.Column2ITVR.MinimumSize = New System.Drawing.Size(120, 100)
        Me.Column2ITVR.Name = "Column2ITVR"
        Me.Column2ITVR.Size = New System.Drawing.Size(130, 100)
        Me.Column2ITVR.StyleController = Me.LayoutControl1
        Me.Column2ITVR.TabIndex = 22
        Me.Column2ITVR.Text = "LabelControl1"
        '
        'ChooseInterferer
        '
        Me.ChooseInterferer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseInterferer.EditValue = "Choose Interferer"
        Me.ChooseInterferer.Location = New System.Drawing.Point(105, 286)
        Me.ChooseInterferer.MaximumSize = New System.Drawing.Size(0, 26)
        Me.ChooseInterferer.MinimumSize = New System.Drawing.Size(0, 26)
        Me.ChooseInterferer.Name = "ChooseInterferer"
        Me.ChooseInterferer.Properties.AllowFocused = False
        Me.ChooseInterferer.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.Appearance.Options.UseBorderColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseTextOptions = True
        Me.ChooseInterferer.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseInterferer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ChooseInterferer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ChooseInterferer.Size = New System.Drawing.Size(278, 26)
        Me.ChooseInterferer.StyleController = Me.LayoutControl1
        Me.ChooseInterferer.TabIndex = 29
        '
        'InterferenceColumn0
        '
        Me.InterferenceColumn0.AllowHtmlString = True
        Me.InterferenceColumn0.Appearance.BackColor = System.Drawing.Color.White
        Me.InterferenceColumn0.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceColumn0.Appearance.Options.UseBackColor = True
        Me.InterferenceColumn0.Appearance.Options.UseForeColor = True
        Me.InterferenceColumn0.Appearance.Options.UseTextOptions = True
        Me.InterferenceColumn0.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InterferenceColumn0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.InterferenceColumn0.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InterferenceColumn0.Location = New System.Drawing.Point(693, 139)
        Me.InterferenceColumn0.MaximumSize = New System.Drawing.Size(86, 0)
        Me.InterferenceColumn0.MinimumSize = New System.Drawing.Size(86, 200)
        Me.InterferenceColumn0.Name = "InterferenceColumn0"
        Me.InterferenceColumn0.Size = New System.Drawing.Size(86, 200)
        Me.InterferenceColumn0.StyleController = Me.LayoutControl1
        Me.InterferenceColumn0.TabIndex = 30
        Me.InterferenceColumn0.Text = "<color=255,0,0> aaa </color>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'InterferenceColumn2
        '
        Me.InterferenceColumn2.AllowHtmlString = True
        Me.InterferenceColumn2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceColumn2.Appearance.Options.UseForeColor = True
        Me.InterferenceColumn2.Appearance.Options.UseTextOptions = True
        Me.InterferenceColumn2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InterferenceColumn2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.InterferenceColumn2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InterferenceColumn2.Location = New System.Drawing.Point(873, 139)
        Me.InterferenceColumn2.MaximumSize = New System.Drawing.Size(86, 0)
        Me.InterferenceColumn2.MinimumSize = New System.Drawing.Size(86, 200)
        Me.InterferenceColumn2.Name = "InterferenceColumn2"
        Me.InterferenceColumn2.Size = New System.Drawing.Size(86, 200)
        Me.InterferenceColumn2.StyleController = Me.LayoutControl1
        Me.InterferenceColumn2.TabIndex = 30
        Me.InterferenceColumn2.Text = "Es/(No+Io)"
        '
        'InterferenceColumn1
        '
        Me.InterferenceColumn1.AllowHtmlString = True
        Me.InterferenceColumn1.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceColumn1.Appearance.Options.UseForeColor = True
        Me.InterferenceColumn1.Appearance.Options.UseTextOptions = True
        Me.InterferenceColumn1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InterferenceColumn1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.InterferenceColumn1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InterferenceColumn1.Location = New System.Drawing.Point(783, 139)
        Me.InterferenceColumn1.MaximumSize = New System.Drawing.Size(86, 0)
        Me.InterferenceColumn1.MinimumSize = New System.Drawing.Size(86, 200)
        Me.InterferenceColumn1.Name = "InterferenceColumn1"
        Me.InterferenceColumn1.Size = New System.Drawing.Size(86, 200)
        Me.InterferenceColumn1.StyleController = Me.LayoutControl1
        Me.InterferenceColumn1.TabIndex = 30
        Me.InterferenceColumn1.Text = "C/I"
        '
        'InterferenceColumn3
        '
        Me.InterferenceColumn3.AllowHtmlString = True
        Me.InterferenceColumn3.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.InterferenceColumn3.Appearance.Options.UseForeColor = True
        Me.InterferenceColumn3.Appearance.Options.UseTextOptions = True
        Me.InterferenceColumn3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.InterferenceColumn3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.InterferenceColumn3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InterferenceColumn3.Location = New System.Drawing.Point(963, 139)
        Me.InterferenceColumn3.MaximumSize = New System.Drawing.Size(86, 0)
        Me.InterferenceColumn3.MinimumSize = New System.Drawing.Size(86, 200)
        Me.InterferenceColumn3.Name = "InterferenceColumn3"
        Me.InterferenceColumn3.Size = New System.Drawing.Size(86, 200)
        Me.InterferenceColumn3.StyleController = Me.LayoutControl1
        Me.InterferenceColumn3.TabIndex = 30
        Me.InterferenceColumn3.Text = "Ca/(N+I)"
        '
        'LC0
        '
        Me.LC0.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LC0.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LC0.Appearance.Options.UseFont = True
        Me.LC0.Appearance.Options.UseForeColor = True
        Me.LC0.Appearance.Options.UseTextOptions = True
        Me.LC0.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LC0.Location = New System.Drawing.Point(696, 116)
        Me.LC0.MaximumSize = New System.Drawing.Size(80, 0)
        Me.LC0.MinimumSize = New System.Drawing.Size(80, 13)
        Me.LC0.Name = "LC0"
        Me.LC0.Size = New System.Drawing.Size(80, 13)
        Me.LC0.StyleController = Me.LayoutControl1
        Me.LC0.TabIndex = 30
        Me.LC0.Text = "        No/Io"
        '
        'LC1
        '
        Me.LC1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LC1.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LC1.Appearance.Options.UseFont = True
        Me.LC1.Appearance.Options.UseForeColor = True
        Me.LC1.Appearance.Options.UseTextOptions = True
        Me.LC1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LC1.Location = New System.Drawing.Point(786, 116)
        Me.LC1.MaximumSize = New System.Drawing.Size(80, 0)
        Me.LC1.MinimumSize = New System.Drawing.Size(80, 13)
        Me.LC1.Name = "LC1"
        Me.LC1.Size = New System.Drawing.Size(80, 13)
        Me.LC1.StyleController = Me.LayoutControl1
        Me.LC1.TabIndex = 30
        Me.LC1.Text = "         C/I"
        '
        'LC2
        '
        Me.LC2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LC2.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LC2.Appearance.Options.UseFont = True
        Me.LC2.Appearance.Options.UseForeColor = True
        Me.LC2.Appearance.Options.UseTextOptions = True
        Me.LC2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LC2.Location = New System.Drawing.Point(876, 116)
        Me.LC2.MaximumSize = New System.Drawing.Size(80, 0)
        Me.LC2.MinimumSize = New System.Drawing.Size(80, 13)
        Me.LC2.Name = "LC2"
        Me.LC2.Size = New System.Drawing.Size(80, 13)
        Me.LC2.StyleController = Me.LayoutControl1
        Me.LC2.TabIndex = 30
        Me.LC2.Text = "    Es/(No+Io)"
        '
        'LC3
        '
        Me.LC3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LC3.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LC3.Appearance.Options.UseFont = True
        Me.LC3.Appearance.Options.UseForeColor = True
        Me.LC3.Appearance.Options.UseTextOptions = True
        Me.LC3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LC3.Location = New System.Drawing.Point(966, 116)
        Me.LC3.MaximumSize = New System.Drawing.Size(80, 0)
        Me.LC3.MinimumSize = New System.Drawing.Size(80, 13)
        Me.LC3.Name = "LC3"
        Me.LC3.Size = New System.Drawing.Size(80, 13)
        Me.LC3.StyleController = Me.LayoutControl1
        Me.LC3.TabIndex = 30
        Me.LC3.Text = "       Ca/(N+I)"
        '
        'LCEmpty
        '
        Me.LCEmpty.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LCEmpty.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LCEmpty.Appearance.Options.UseFont = True
        Me.LCEmpty.Appearance.Options.UseForeColor = True
        Me.LCEmpty.Appearance.Options.UseTextOptions = True
        Me.LCEmpty.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LCEmpty.Location = New System.Drawing.Point(496, 116)
        Me.LCEmpty.MaximumSize = New System.Drawing.Size(80, 0)
        Me.LCEmpty.MinimumSize = New System.Drawing.Size(80, 13)
        Me.LCEmpty.Name = "LCEmpty"
        Me.LCEmpty.Size = New System.Drawing.Size(80, 13)
        Me.LCEmpty.StyleController = Me.LayoutControl1
        Me.LCEmpty.TabIndex = 30
        Me.LCEmpty.Text = "     "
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
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(491, 61)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(566, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(568, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(568, 20)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 30
        Me.LabelControl1.Text = "INTERFERENCE METRICS STATISTICS"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Location = New System.Drawing.Point(5, 61)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(566, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(366, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(478, 20)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "VICTIM VISIBILITY and TRANSMISSION STATISTICS"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(5, 264)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(566, 0)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(366, 20)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(478, 20)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 30
        Me.LabelControl3.Text = "INTERFERER VISIBILITY and TRANSMISSION STATISTICS"
        '
        'ChooseLink
        '
        Me.ChooseLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseLink.EditValue = "Choose interferer/aggregated"
        Me.ChooseLink.Location = New System.Drawing.Point(591, 83)
        Me.ChooseLink.MaximumSize = New System.Drawing.Size(0, 26)
        Me.ChooseLink.MinimumSize = New System.Drawing.Size(130, 26)
        Me.ChooseLink.Name = "ChooseLink"
        Me.ChooseLink.Properties.AllowFocused = False
        Me.ChooseLink.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseLink.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseLink.Properties.Appearance.Options.UseBorderColor = True
        Me.ChooseLink.Properties.Appearance.Options.UseForeColor = True
        Me.ChooseLink.Properties.Appearance.Options.UseTextOptions = True
        Me.ChooseLink.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseLink.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.ChooseLink.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.ChooseLink.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ChooseLink.Size = New System.Drawing.Size(368, 26)
        Me.ChooseLink.StyleController = Me.LayoutControl1
        Me.ChooseLink.TabIndex = 15
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGSimAndVictim, Me.EmptySpaceItem2, Me.EmptySpaceItem15, Me.EmptySpaceItem6, Me.LCIDuration, Me.LCIDuration11, Me.EmptySpaceItem4, Me.LayoutControlGroup2, Me.EmptySpaceItem3, Me.LCGInterfStat})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCGSimAndVictim
        '
        Me.LCGSimAndVictim.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGSimAndVictim.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGSimAndVictim.AppearanceGroup.Options.UseBackColor = True
        Me.LCGSimAndVictim.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGSimAndVictim.CustomizationFormText = "LCGSimAndVictim"
        Me.LCGSimAndVictim.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIlabelVTVR, Me.LCIColumn3VTVR, Me.EmptySpaceItem8, Me.LCIColumn2VTVR, Me.EmptySpaceItem13, Me.LCILC6})
        Me.LCGSimAndVictim.Location = New System.Drawing.Point(0, 56)
        Me.LCGSimAndVictim.Name = "LCGSimAndVictim"
        Me.LCGSimAndVictim.OptionsItemText.TextToControlDistance = 5
        Me.LCGSimAndVictim.Size = New System.Drawing.Size(484, 82)
        Me.LCGSimAndVictim.TextVisible = False
        '
        'LCIlabelVTVR
        '
        Me.LCIlabelVTVR.Control = Me.Column1VTVR
        Me.LCIlabelVTVR.CustomizationFormText = "Duration: "
        Me.LCIlabelVTVR.Location = New System.Drawing.Point(0, 20)
        Me.LCIlabelVTVR.MaxSize = New System.Drawing.Size(0, 17)
        Me.LCIlabelVTVR.MinSize = New System.Drawing.Size(260, 17)
        Me.LCIlabelVTVR.Name = "LCIlabelVTVR"
        Me.LCIlabelVTVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIlabelVTVR.Size = New System.Drawing.Size(260, 56)
        Me.LCIlabelVTVR.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIlabelVTVR.Text = "Victim RX - Victim TX TRANSMISSION:"
        Me.LCIlabelVTVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIlabelVTVR.TextVisible = False
        '
        'LCIColumn3VTVR
        '
        Me.LCIColumn3VTVR.Control = Me.Column3VTVR
        Me.LCIColumn3VTVR.CustomizationFormText = "="
        Me.LCIColumn3VTVR.Location = New System.Drawing.Point(404, 20)
        Me.LCIColumn3VTVR.MaxSize = New System.Drawing.Size(104, 0)
        Me.LCIColumn3VTVR.MinSize = New System.Drawing.Size(74, 43)
        Me.LCIColumn3VTVR.Name = "LCIColumn3VTVR"
        Me.LCIColumn3VTVR.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 4, 2, 2)
        Me.LCIColumn3VTVR.Size = New System.Drawing.Size(74, 56)
        Me.LCIColumn3VTVR.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumn3VTVR.Text = "="
        Me.LCIColumn3VTVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColumn3VTVR.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(260, 20)
        Me.EmptySpaceItem8.MaxSize = New System.Drawing.Size(10, 0)
        Me.EmptySpaceItem8.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(10, 56)
        Me.EmptySpaceItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIColumn2VTVR
        '
        Me.LCIColumn2VTVR.Control = Me.Column2VTVR
        Me.LCIColumn2VTVR.CustomizationFormText = "LayoutControlItem12"
        Me.LCIColumn2VTVR.Location = New System.Drawing.Point(270, 20)
        Me.LCIColumn2VTVR.MinSize = New System.Drawing.Size(124, 56)
        Me.LCIColumn2VTVR.Name = "LCIColumn2VTVR"
        Me.LCIColumn2VTVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIColumn2VTVR.Size = New System.Drawing.Size(124, 56)
        Me.LCIColumn2VTVR.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumn2VTVR.Text = "LayoutControlItem12"
        Me.LCIColumn2VTVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColumn2VTVR.TextVisible = False
        '
        'EmptySpaceItem13
        '
        Me.EmptySpaceItem13.AllowHotTrack = False
        Me.EmptySpaceItem13.CustomizationFormText = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(394, 20)
        Me.EmptySpaceItem13.MaxSize = New System.Drawing.Size(10, 0)
        Me.EmptySpaceItem13.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(10, 56)
        Me.EmptySpaceItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCILC6
        '
        Me.LCILC6.Control = Me.LabelControl2
        Me.LCILC6.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC6.Location = New System.Drawing.Point(0, 0)
        Me.LCILC6.Name = "LCILC6"
        Me.LCILC6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCILC6.Size = New System.Drawing.Size(478, 20)
        Me.LCILC6.Text = "LCIInterferenceLabel"
        Me.LCILC6.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC6.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 138)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(484, 121)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(0, 34)
        Me.EmptySpaceItem15.MaxSize = New System.Drawing.Size(426, 22)
        Me.EmptySpaceItem15.MinSize = New System.Drawing.Size(426, 22)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(484, 22)
        Me.EmptySpaceItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGInterfStat
        '
        Me.LCGInterfStat.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGInterfStat.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGInterfStat.CustomizationFormText = "LCGInterfStat"
        Me.LCGInterfStat.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILabelInterfererStats, Me.LCIColumn3ITVR, Me.EmptySpaceItem10, Me.LCIColumn2IVT, Me.EmptySpaceItem11, Me.LCIChooseInterferer, Me.LCILC7})
        Me.LCGInterfStat.Location = New System.Drawing.Point(0, 259)
        Me.LCGInterfStat.Name = "LCGInterfStat"
        Me.LCGInterfStat.OptionsItemText.TextToControlDistance = 5
        Me.LCGInterfStat.Size = New System.Drawing.Size(484, 160)
        Me.LCGInterfStat.TextVisible = False
        '
        'LCILabelInterfererStats
        '
        Me.LCILabelInterfererStats.Control = Me.Column1ITVR
        Me.LCILabelInterfererStats.CustomizationFormText = "Duration: "
        Me.LCILabelInterfererStats.Location = New System.Drawing.Point(0, 50)
        Me.LCILabelInterfererStats.MinSize = New System.Drawing.Size(250, 104)
        Me.LCILabelInterfererStats.Name = "LCILabelInterfererStats"
        Me.LCILabelInterfererStats.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabelInterfererStats.Size = New System.Drawing.Size(250, 104)
        Me.LCILabelInterfererStats.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILabelInterfererStats.Text = "Victim RX - Interferer RX | VISIBILITY:"
        Me.LCILabelInterfererStats.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabelInterfererStats.TextVisible = False
        '
        'LCIColumn3ITVR
        '
        Me.LCIColumn3ITVR.Control = Me.Column3ITVR
        Me.LCIColumn3ITVR.CustomizationFormText = "LayoutControlItem7"
        Me.LCIColumn3ITVR.Location = New System.Drawing.Point(404, 50)
        Me.LCIColumn3ITVR.MaxSize = New System.Drawing.Size(74, 17)
        Me.LCIColumn3ITVR.MinSize = New System.Drawing.Size(74, 17)
        Me.LCIColumn3ITVR.Name = "LCIColumn3ITVR"
        Me.LCIColumn3ITVR.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 4, 2, 2)
        Me.LCIColumn3ITVR.Size = New System.Drawing.Size(74, 104)
        Me.LCIColumn3ITVR.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumn3ITVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColumn3ITVR.TextVisible = False
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.CustomizationFormText = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(394, 50)
        Me.EmptySpaceItem10.MaxSize = New System.Drawing.Size(10, 0)
        Me.EmptySpaceItem10.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(10, 104)
        Me.EmptySpaceItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIColumn2IVT
        '
        Me.LCIColumn2IVT.Control = Me.Column2ITVR
        Me.LCIColumn2IVT.CustomizationFormText = "LayoutControlItem12"
        Me.LCIColumn2IVT.Location = New System.Drawing.Point(260, 50)
        Me.LCIColumn2IVT.MinSize = New System.Drawing.Size(104, 17)
        Me.LCIColumn2IVT.Name = "LCIColumn2IVT"
        Me.LCIColumn2IVT.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIColumn2IVT.Size = New System.Drawing.Size(134, 104)
        Me.LCIColumn2IVT.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumn2IVT.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColumn2IVT.TextVisible = False
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.CustomizationFormText = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(250, 50)
        Me.EmptySpaceItem11.MaxSize = New System.Drawing.Size(10, 0)
        Me.EmptySpaceItem11.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(10, 104)
        Me.EmptySpaceItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIChooseInterferer
        '
        Me.LCIChooseInterferer.Control = Me.ChooseInterferer
        Me.LCIChooseInterferer.CustomizationFormText = "LayoutControlItem4"
        Me.LCIChooseInterferer.Location = New System.Drawing.Point(0, 20)
        Me.LCIChooseInterferer.Name = "LCIChooseInterferer"
        Me.LCIChooseInterferer.Padding = New DevExpress.XtraLayout.Utils.Padding(100, 100, 2, 2)
        Me.LCIChooseInterferer.Size = New System.Drawing.Size(478, 30)
        Me.LCIChooseInterferer.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChooseInterferer.TextVisible = False
        '
        'LCILC7
        '
        Me.LCILC7.Control = Me.LabelControl3
        Me.LCILC7.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC7.Location = New System.Drawing.Point(0, 0)
        Me.LCILC7.Name = "LCILC7"
        Me.LCILC7.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCILC7.Size = New System.Drawing.Size(478, 20)
        Me.LCILC7.Text = "LCIInterferenceLabel"
        Me.LCILC7.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC7.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(486, 34)
        Me.EmptySpaceItem6.MaxSize = New System.Drawing.Size(569, 22)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(569, 22)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(574, 22)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIDuration
        '
        Me.LCIDuration.Control = Me.Row2
        Me.LCIDuration.CustomizationFormText = "Duration: "
        Me.LCIDuration.Location = New System.Drawing.Point(0, 0)
        Me.LCIDuration.MaxSize = New System.Drawing.Size(0, 17)
        Me.LCIDuration.MinSize = New System.Drawing.Size(424, 17)
        Me.LCIDuration.Name = "LCIDuration"
        Me.LCIDuration.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDuration.Size = New System.Drawing.Size(1060, 17)
        Me.LCIDuration.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDuration.Text = "Overall Simulation Duration:"
        Me.LCIDuration.TextSize = New System.Drawing.Size(135, 13)
        '
        'LCIDuration11
        '
        Me.LCIDuration11.Control = Me.Row1
        Me.LCIDuration11.CustomizationFormText = "Duration: "
        Me.LCIDuration11.Location = New System.Drawing.Point(0, 17)
        Me.LCIDuration11.MaxSize = New System.Drawing.Size(0, 17)
        Me.LCIDuration11.MinSize = New System.Drawing.Size(424, 17)
        Me.LCIDuration11.Name = "LCIDuration11"
        Me.LCIDuration11.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDuration11.Size = New System.Drawing.Size(1060, 17)
        Me.LCIDuration11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDuration11.Text = "Number of Simulation Steps:"
        Me.LCIDuration11.TextSize = New System.Drawing.Size(135, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(484, 34)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(4, 8)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(2, 8)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(2, 385)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIInterferenceLabel, Me.LCIInterferenceColumn0, Me.LCIInterferenceColumn1, Me.LCIInterferenceColumn2, Me.LCIInterferenceColumn3, Me.LCILC0, Me.LCILC1, Me.LCILC2, Me.LCILC3, Me.LCILC4, Me.LCIChooseLink, Me.LCILC5, Me.EmptySpaceItem5, Me.LCGInterferenceCriteria})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(486, 56)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(574, 363)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LCIInterferenceLabel
        '
        Me.LCIInterferenceLabel.Control = Me.InterferenceLabel
        Me.LCIInterferenceLabel.Location = New System.Drawing.Point(0, 73)
        Me.LCIInterferenceLabel.Name = "LCIInterferenceLabel"
        Me.LCIInterferenceLabel.Size = New System.Drawing.Size(200, 210)
        Me.LCIInterferenceLabel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInterferenceLabel.TextVisible = False
        '
        'LCIInterferenceColumn0
        '
        Me.LCIInterferenceColumn0.Control = Me.InterferenceColumn0
        Me.LCIInterferenceColumn0.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCIInterferenceColumn0.Location = New System.Drawing.Point(200, 73)
        Me.LCIInterferenceColumn0.Name = "LCIInterferenceColumn0"
        Me.LCIInterferenceColumn0.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LCIInterferenceColumn0.Size = New System.Drawing.Size(90, 210)
        Me.LCIInterferenceColumn0.Text = "LCIInterferenceLabel"
        Me.LCIInterferenceColumn0.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInterferenceColumn0.TextVisible = False
        '
        'LCIInterferenceColumn1
        '
        Me.LCIInterferenceColumn1.Control = Me.InterferenceColumn1
        Me.LCIInterferenceColumn1.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCIInterferenceColumn1.Location = New System.Drawing.Point(290, 73)
        Me.LCIInterferenceColumn1.Name = "LCIInterferenceColumn1"
        Me.LCIInterferenceColumn1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LCIInterferenceColumn1.Size = New System.Drawing.Size(90, 210)
        Me.LCIInterferenceColumn1.Text = "LCIInterferenceLabel"
        Me.LCIInterferenceColumn1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInterferenceColumn1.TextVisible = False
        '
        'LCIInterferenceColumn2
        '
        Me.LCIInterferenceColumn2.Control = Me.InterferenceColumn2
        Me.LCIInterferenceColumn2.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCIInterferenceColumn2.Location = New System.Drawing.Point(380, 73)
        Me.LCIInterferenceColumn2.Name = "LCIInterferenceColumn2"
        Me.LCIInterferenceColumn2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LCIInterferenceColumn2.Size = New System.Drawing.Size(90, 210)
        Me.LCIInterferenceColumn2.Text = "LCIInterferenceLabel"
        Me.LCIInterferenceColumn2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInterferenceColumn2.TextVisible = False
        '
        'LCIInterferenceColumn3
        '
        Me.LCIInterferenceColumn3.Control = Me.InterferenceColumn3
        Me.LCIInterferenceColumn3.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCIInterferenceColumn3.Location = New System.Drawing.Point(470, 73)
        Me.LCIInterferenceColumn3.Name = "LCIInterferenceColumn3"
        Me.LCIInterferenceColumn3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LCIInterferenceColumn3.Size = New System.Drawing.Size(98, 210)
        Me.LCIInterferenceColumn3.Text = "LCIInterferenceLabel"
        Me.LCIInterferenceColumn3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIInterferenceColumn3.TextVisible = False
        '
        'LCILC0
        '
        Me.LCILC0.Control = Me.LC0
        Me.LCILC0.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC0.Location = New System.Drawing.Point(200, 50)
        Me.LCILC0.Name = "LCILC0"
        Me.LCILC0.Size = New System.Drawing.Size(90, 23)
        Me.LCILC0.Text = "LCIInterferenceLabel"
        Me.LCILC0.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC0.TextVisible = False
        '
        'LCILC1
        '
        Me.LCILC1.Control = Me.LC1
        Me.LCILC1.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC1.Location = New System.Drawing.Point(290, 50)
        Me.LCILC1.Name = "LCILC1"
        Me.LCILC1.Size = New System.Drawing.Size(90, 23)
        Me.LCILC1.Text = "LCIInterferenceLabel"
        Me.LCILC1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC1.TextVisible = False
        '
        'LCILC2
        '
        Me.LCILC2.Control = Me.LC2
        Me.LCILC2.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC2.Location = New System.Drawing.Point(380, 50)
        Me.LCILC2.Name = "LCILC2"
        Me.LCILC2.Size = New System.Drawing.Size(90, 23)
        Me.LCILC2.Text = "LCIInterferenceLabel"
        Me.LCILC2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC2.TextVisible = False
        '
        'LCILC3
        '
        Me.LCILC3.Control = Me.LC3
        Me.LCILC3.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC3.Location = New System.Drawing.Point(470, 50)
        Me.LCILC3.Name = "LCILC3"
        Me.LCILC3.Size = New System.Drawing.Size(98, 23)
        Me.LCILC3.Text = "LCIInterferenceLabel"
        Me.LCILC3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC3.TextVisible = False
        '
        'LCILC4
        '
        Me.LCILC4.Control = Me.LCEmpty
        Me.LCILC4.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC4.Location = New System.Drawing.Point(0, 50)
        Me.LCILC4.Name = "LCILC4"
        Me.LCILC4.Size = New System.Drawing.Size(200, 23)
        Me.LCILC4.Text = "LCIInterferenceLabel"
        Me.LCILC4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC4.TextVisible = False
        '
        'LCIChooseLink
        '
        Me.LCIChooseLink.Control = Me.ChooseLink
        Me.LCIChooseLink.CustomizationFormText = "Chose link"
        Me.LCIChooseLink.Location = New System.Drawing.Point(0, 20)
        Me.LCIChooseLink.MinSize = New System.Drawing.Size(134, 30)
        Me.LCIChooseLink.Name = "LCIChooseLink"
        Me.LCIChooseLink.Padding = New DevExpress.XtraLayout.Utils.Padding(100, 100, 2, 2)
        Me.LCIChooseLink.Size = New System.Drawing.Size(568, 30)
        Me.LCIChooseLink.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChooseLink.Text = "Chose link"
        Me.LCIChooseLink.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIChooseLink.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChooseLink.TextVisible = False
        '
        'LCILC5
        '
        Me.LCILC5.Control = Me.LabelControl1
        Me.LCILC5.CustomizationFormText = "LCIInterferenceLabel"
        Me.LCILC5.Location = New System.Drawing.Point(0, 0)
        Me.LCILC5.Name = "LCILC5"
        Me.LCILC5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCILC5.Size = New System.Drawing.Size(568, 20)
        Me.LCILC5.Text = "LCIInterferenceLabel"
        Me.LCILC5.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILC5.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 419)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(1060, 127)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 283)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(568, 10)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LabelMarginColumn2
        '
        Me.LabelMarginColumn2.AllowHtmlString = True
        Me.LabelMarginColumn2.Appearance.Options.UseTextOptions = True
        Me.LabelMarginColumn2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMarginColumn2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginColumn2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginColumn2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginColumn2.Location = New System.Drawing.Point(693, 376)
        Me.LabelMarginColumn2.MaximumSize = New System.Drawing.Size(70, 40)
        Me.LabelMarginColumn2.MinimumSize = New System.Drawing.Size(90, 40)
        Me.LabelMarginColumn2.Name = "LabelMarginColumn2"
        Me.LabelMarginColumn2.Size = New System.Drawing.Size(90, 40)
        Me.LabelMarginColumn2.StyleController = Me.LayoutControl1
        Me.LabelMarginColumn2.TabIndex = 22
        Me.LabelMarginColumn2.Text = "LabelControl1"
        '
        'LabelMarginColumn1
        '
        Me.LabelMarginColumn1.AllowHtmlString = True
        Me.LabelMarginColumn1.Appearance.Options.UseTextOptions = True
        Me.LabelMarginColumn1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginColumn1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginColumn1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginColumn1.Location = New System.Drawing.Point(493, 376)
        Me.LabelMarginColumn1.MaximumSize = New System.Drawing.Size(196, 40)
        Me.LabelMarginColumn1.MinimumSize = New System.Drawing.Size(196, 40)
        Me.LabelMarginColumn1.Name = "LabelMarginColumn1"
        Me.LabelMarginColumn1.Size = New System.Drawing.Size(196, 40)
        Me.LabelMarginColumn1.StyleController = Me.LayoutControl1
        Me.LabelMarginColumn1.TabIndex = 5
        Me.LabelMarginColumn1.Text = "Victim RX - Interferer RX | VISIBILITY:"
        '
        'LabelMarginColumn3
        '
        Me.LabelMarginColumn3.AllowHtmlString = True
        Me.LabelMarginColumn3.Appearance.Options.UseTextOptions = True
        Me.LabelMarginColumn3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMarginColumn3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginColumn3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginColumn3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginColumn3.Location = New System.Drawing.Point(785, 376)
        Me.LabelMarginColumn3.MaximumSize = New System.Drawing.Size(70, 40)
        Me.LabelMarginColumn3.MinimumSize = New System.Drawing.Size(90, 40)
        Me.LabelMarginColumn3.Name = "LabelMarginColumn3"
        Me.LabelMarginColumn3.Size = New System.Drawing.Size(90, 40)
        Me.LabelMarginColumn3.StyleController = Me.LayoutControl1
        Me.LabelMarginColumn3.TabIndex = 17
        Me.LabelMarginColumn3.Text = "LabelControl1"
        '
        'LCILabelInterfererStats1
        '
        Me.LCILabelInterfererStats1.Control = Me.LabelMarginColumn1
        Me.LCILabelInterfererStats1.CustomizationFormText = "Duration: "
        Me.LCILabelInterfererStats1.Location = New System.Drawing.Point(0, 20)
        Me.LCILabelInterfererStats1.MinSize = New System.Drawing.Size(200, 44)
        Me.LCILabelInterfererStats1.Name = "LCILabelInterfererStats1"
        Me.LCILabelInterfererStats1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILabelInterfererStats1.Size = New System.Drawing.Size(200, 44)
        Me.LCILabelInterfererStats1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILabelInterfererStats1.Text = "Victim RX - Interferer RX | VISIBILITY:"
        Me.LCILabelInterfererStats1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabelInterfererStats1.TextVisible = False
        '
        'LCIColumn3ITVR1
        '
        Me.LCIColumn3ITVR1.Control = Me.LabelMarginColumn3
        Me.LCIColumn3ITVR1.CustomizationFormText = "LayoutControlItem7"
        Me.LCIColumn3ITVR1.Location = New System.Drawing.Point(294, 20)
        Me.LCIColumn3ITVR1.MaxSize = New System.Drawing.Size(94, 54)
        Me.LCIColumn3ITVR1.MinSize = New System.Drawing.Size(94, 44)
        Me.LCIColumn3ITVR1.Name = "LCIColumn3ITVR1"
        Me.LCIColumn3ITVR1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 4, 2, 2)
        Me.LCIColumn3ITVR1.Size = New System.Drawing.Size(94, 44)
        Me.LCIColumn3ITVR1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumn3ITVR1.Text = "LCIColumn3ITVR"
        Me.LCIColumn3ITVR1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColumn3ITVR1.TextVisible = False
        '
        'LCIColumn2IVT1
        '
        Me.LCIColumn2IVT1.Control = Me.LabelMarginColumn2
        Me.LCIColumn2IVT1.CustomizationFormText = "LayoutControlItem12"
        Me.LCIColumn2IVT1.Location = New System.Drawing.Point(200, 20)
        Me.LCIColumn2IVT1.MaxSize = New System.Drawing.Size(104, 54)
        Me.LCIColumn2IVT1.MinSize = New System.Drawing.Size(94, 44)
        Me.LCIColumn2IVT1.Name = "LCIColumn2IVT1"
        Me.LCIColumn2IVT1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIColumn2IVT1.Size = New System.Drawing.Size(94, 44)
        Me.LCIColumn2IVT1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumn2IVT1.Text = "LCIColumn2IVT"
        Me.LCIColumn2IVT1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColumn2IVT1.TextVisible = False
        '
        'LabelMarginColumn4
        '
        Me.LabelMarginColumn4.AllowHtmlString = True
        Me.LabelMarginColumn4.Appearance.Options.UseTextOptions = True
        Me.LabelMarginColumn4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMarginColumn4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginColumn4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginColumn4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginColumn4.Location = New System.Drawing.Point(881, 376)
        Me.LabelMarginColumn4.MaximumSize = New System.Drawing.Size(86, 40)
        Me.LabelMarginColumn4.MinimumSize = New System.Drawing.Size(86, 40)
        Me.LabelMarginColumn4.Name = "LabelMarginColumn4"
        Me.LabelMarginColumn4.Size = New System.Drawing.Size(86, 40)
        Me.LabelMarginColumn4.StyleController = Me.LayoutControl1
        Me.LabelMarginColumn4.TabIndex = 22
        Me.LabelMarginColumn4.Text = "LabelControl1"
        '
        'LCIColumn2IVT2
        '
        Me.LCIColumn2IVT2.Control = Me.LabelMarginColumn4
        Me.LCIColumn2IVT2.CustomizationFormText = "LayoutControlItem12"
        Me.LCIColumn2IVT2.Location = New System.Drawing.Point(388, 20)
        Me.LCIColumn2IVT2.MaxSize = New System.Drawing.Size(124, 44)
        Me.LCIColumn2IVT2.MinSize = New System.Drawing.Size(90, 44)
        Me.LCIColumn2IVT2.Name = "LCIColumn2IVT2"
        Me.LCIColumn2IVT2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIColumn2IVT2.Size = New System.Drawing.Size(90, 44)
        Me.LCIColumn2IVT2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumn2IVT2.Text = "LCIColumn2IVT"
        Me.LCIColumn2IVT2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColumn2IVT2.TextVisible = False
        '
        'LabelMarginColumn5
        '
        Me.LabelMarginColumn5.AllowHtmlString = True
        Me.LabelMarginColumn5.Appearance.Options.UseTextOptions = True
        Me.LabelMarginColumn5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMarginColumn5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginColumn5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginColumn5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginColumn5.Location = New System.Drawing.Point(971, 376)
        Me.LabelMarginColumn5.MaximumSize = New System.Drawing.Size(86, 40)
        Me.LabelMarginColumn5.MinimumSize = New System.Drawing.Size(86, 40)
        Me.LabelMarginColumn5.Name = "LabelMarginColumn5"
        Me.LabelMarginColumn5.Size = New System.Drawing.Size(86, 40)
        Me.LabelMarginColumn5.StyleController = Me.LayoutControl1
        Me.LabelMarginColumn5.TabIndex = 22
        Me.LabelMarginColumn5.Text = "LabelControl1"
        '
        'LCIColumn2IVT3
        '
        Me.LCIColumn2IVT3.Control = Me.LabelMarginColumn5
        Me.LCIColumn2IVT3.CustomizationFormText = "LayoutControlItem12"
        Me.LCIColumn2IVT3.Location = New System.Drawing.Point(478, 20)
        Me.LCIColumn2IVT3.MaxSize = New System.Drawing.Size(124, 44)
        Me.LCIColumn2IVT3.MinSize = New System.Drawing.Size(90, 44)
        Me.LCIColumn2IVT3.Name = "LCIColumn2IVT3"
        Me.LCIColumn2IVT3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIColumn2IVT3.Size = New System.Drawing.Size(90, 44)
        Me.LCIColumn2IVT3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIColumn2IVT3.Text = "LCIColumn2IVT"
        Me.LCIColumn2IVT3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIColumn2IVT3.TextVisible = False
        '
        'LCGInterferenceCriteria
        '
        Me.LCGInterferenceCriteria.GroupBordersVisible = False
        Me.LCGInterferenceCriteria.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILabelInterfererStats1, Me.LCIColumn2IVT1, Me.LCIColumn3ITVR1, Me.LCIColumn2IVT2, Me.LCIColumn2IVT3, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LCGInterferenceCriteria.Location = New System.Drawing.Point(0, 293)
        Me.LCGInterferenceCriteria.Name = "LCGInterferenceCriteria"
        Me.LCGInterferenceCriteria.OptionsItemText.TextToControlDistance = 5
        Me.LCGInterferenceCriteria.Size = New System.Drawing.Size(568, 64)
        Me.LCGInterferenceCriteria.TextVisible = False
        '
        'LabelMarginCol2Header
        '
        Me.LabelMarginCol2Header.AllowHtmlString = True
        Me.LabelMarginCol2Header.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelMarginCol2Header.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelMarginCol2Header.Appearance.Options.UseFont = True
        Me.LabelMarginCol2Header.Appearance.Options.UseForeColor = True
        Me.LabelMarginCol2Header.Appearance.Options.UseTextOptions = True
        Me.LabelMarginCol2Header.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMarginCol2Header.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginCol2Header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginCol2Header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginCol2Header.Location = New System.Drawing.Point(693, 356)
        Me.LabelMarginCol2Header.MaximumSize = New System.Drawing.Size(70, 10)
        Me.LabelMarginCol2Header.MinimumSize = New System.Drawing.Size(90, 16)
        Me.LabelMarginCol2Header.Name = "LabelMarginCol2Header"
        Me.LabelMarginCol2Header.Size = New System.Drawing.Size(90, 16)
        Me.LabelMarginCol2Header.StyleController = Me.LayoutControl1
        Me.LabelMarginCol2Header.TabIndex = 31
        Me.LabelMarginCol2Header.Text = "Io"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelMarginCol2Header
        Me.LayoutControlItem1.Location = New System.Drawing.Point(200, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(94, 20)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LabelMarginCol3Header
        '
        Me.LabelMarginCol3Header.AllowHtmlString = True
        Me.LabelMarginCol3Header.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelMarginCol3Header.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelMarginCol3Header.Appearance.Options.UseFont = True
        Me.LabelMarginCol3Header.Appearance.Options.UseForeColor = True
        Me.LabelMarginCol3Header.Appearance.Options.UseTextOptions = True
        Me.LabelMarginCol3Header.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMarginCol3Header.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginCol3Header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginCol3Header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginCol3Header.Location = New System.Drawing.Point(787, 356)
        Me.LabelMarginCol3Header.MaximumSize = New System.Drawing.Size(70, 10)
        Me.LabelMarginCol3Header.MinimumSize = New System.Drawing.Size(90, 16)
        Me.LabelMarginCol3Header.Name = "LabelMarginCol3Header"
        Me.LabelMarginCol3Header.Size = New System.Drawing.Size(90, 16)
        Me.LabelMarginCol3Header.StyleController = Me.LayoutControl1
        Me.LabelMarginCol3Header.TabIndex = 31
        Me.LabelMarginCol3Header.Text = "Probability"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.LabelMarginCol3Header
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(294, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(94, 20)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LabelMarginCol4Header
        '
        Me.LabelMarginCol4Header.AllowHtmlString = True
        Me.LabelMarginCol4Header.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelMarginCol4Header.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelMarginCol4Header.Appearance.Options.UseFont = True
        Me.LabelMarginCol4Header.Appearance.Options.UseForeColor = True
        Me.LabelMarginCol4Header.Appearance.Options.UseTextOptions = True
        Me.LabelMarginCol4Header.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMarginCol4Header.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginCol4Header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginCol4Header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginCol4Header.Location = New System.Drawing.Point(881, 356)
        Me.LabelMarginCol4Header.MaximumSize = New System.Drawing.Size(86, 10)
        Me.LabelMarginCol4Header.MinimumSize = New System.Drawing.Size(86, 16)
        Me.LabelMarginCol4Header.Name = "LabelMarginCol4Header"
        Me.LabelMarginCol4Header.Size = New System.Drawing.Size(86, 16)
        Me.LabelMarginCol4Header.StyleController = Me.LayoutControl1
        Me.LabelMarginCol4Header.TabIndex = 31
        Me.LabelMarginCol4Header.Text = "Margin wrt CT"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelMarginCol4Header
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(388, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(90, 20)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LabelMarginCol5Header
        '
        Me.LabelMarginCol5Header.AllowHtmlString = True
        Me.LabelMarginCol5Header.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelMarginCol5Header.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelMarginCol5Header.Appearance.Options.UseFont = True
        Me.LabelMarginCol5Header.Appearance.Options.UseForeColor = True
        Me.LabelMarginCol5Header.Appearance.Options.UseTextOptions = True
        Me.LabelMarginCol5Header.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelMarginCol5Header.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelMarginCol5Header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelMarginCol5Header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMarginCol5Header.Location = New System.Drawing.Point(971, 356)
        Me.LabelMarginCol5Header.MaximumSize = New System.Drawing.Size(86, 10)
        Me.LabelMarginCol5Header.MinimumSize = New System.Drawing.Size(86, 16)
        Me.LabelMarginCol5Header.Name = "LabelMarginCol5Header"
        Me.LabelMarginCol5Header.Size = New System.Drawing.Size(86, 16)
        Me.LabelMarginCol5Header.StyleController = Me.LayoutControl1
        Me.LabelMarginCol5Header.TabIndex = 31
        Me.LabelMarginCol5Header.Text = "Margin wrt ST"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelMarginCol5Header
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(478, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(90, 20)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.AllowHtmlString = True
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(493, 356)
        Me.LabelControl7.MaximumSize = New System.Drawing.Size(196, 10)
        Me.LabelControl7.MinimumSize = New System.Drawing.Size(196, 16)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(196, 16)
        Me.LabelControl7.StyleController = Me.LayoutControl1
        Me.LabelControl7.TabIndex = 31
        Me.LabelControl7.Text = "Io CRITERIA MARGINS"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LabelControl7
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(200, 20)
        Me.LayoutControlItem5.Text = "LayoutControlItem1"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'SummaryStatisticSub
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 550)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.None
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SummaryStatisticSub"
        Me.Text = "SummaryStatisticSub"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ChooseInterferer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGSimAndVictim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIlabelVTVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumn3VTVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumn2VTVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInterfStat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelInterfererStats, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumn3ITVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumn2IVT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChooseInterferer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceColumn0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceColumn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceColumn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterferenceColumn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChooseLink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelInterfererStats1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumn3ITVR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumn2IVT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumn2IVT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIColumn2IVT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGInterferenceCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
