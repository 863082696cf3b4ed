<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InterferencePowerDensitySubForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InterferencePowerDensitySubForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Bandwidth = New DevExpress.XtraEditors.TextEdit()
        Me.PowerLevel = New DevExpress.XtraEditors.TextEdit()
        Me.SymbolRate = New DevExpress.XtraEditors.TextEdit()
        Me.PowerLevelOut = New DevExpress.XtraEditors.TextEdit()
        Me.AcceptData = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIModulationIndex2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIBandwidth = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIModulationIndex1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIModulationIndex3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.LayoutControl1.SuspendLayout
        CType(Me.Bandwidth.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PowerLevel.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SymbolRate.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PowerLevelOut.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LayoutControlGroup1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LayoutControlItem1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LCIModulationIndex2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LayoutControlItem7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LayoutControlGroup2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LCIBandwidth,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LCIModulationIndex1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LCIModulationIndex3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.EmptySpaceItem2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.EmptySpaceItem1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LayoutControlItem2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.Bandwidth)
        Me.LayoutControl1.Controls.Add(Me.PowerLevel)
        Me.LayoutControl1.Controls.Add(Me.SymbolRate)
        Me.LayoutControl1.Controls.Add(Me.PowerLevelOut)
        Me.LayoutControl1.Controls.Add(Me.AcceptData)
        Me.LayoutControl1.Controls.Add(Me.CancelBtn)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(511, 234)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.LabelControl1.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = true
        Me.LabelControl1.Appearance.Options.UseBorderColor = true
        Me.LabelControl1.Appearance.Options.UseForeColor = true
        Me.LabelControl1.Appearance.Options.UseTextOptions = true
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(5, 89)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(501, 34)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(501, 34)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "The above selected interference power spectral density" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is emulated by the" &
    " following BPSK signal."
        '
        'Bandwidth
        '
        Me.Bandwidth.Location = New System.Drawing.Point(11, 43)
        Me.Bandwidth.Name = "Bandwidth"
        Me.Bandwidth.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Bandwidth.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.Bandwidth.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Bandwidth.Properties.Appearance.Options.UseBackColor = true
        Me.Bandwidth.Properties.Appearance.Options.UseBorderColor = true
        Me.Bandwidth.Properties.Appearance.Options.UseTextOptions = true
        Me.Bandwidth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Bandwidth.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Bandwidth.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Bandwidth.Properties.AppearanceFocused.Options.UseBackColor = true
        Me.Bandwidth.Properties.AppearanceFocused.Options.UseBorderColor = true
        Me.Bandwidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Bandwidth.Size = New System.Drawing.Size(240, 20)
        Me.Bandwidth.StyleController = Me.LayoutControl1
        Me.Bandwidth.TabIndex = 17
        '
        'PowerLevel
        '
        Me.PowerLevel.Location = New System.Drawing.Point(261, 43)
        Me.PowerLevel.Name = "PowerLevel"
        Me.PowerLevel.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PowerLevel.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.PowerLevel.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.PowerLevel.Properties.Appearance.Options.UseBackColor = true
        Me.PowerLevel.Properties.Appearance.Options.UseBorderColor = true
        Me.PowerLevel.Properties.Appearance.Options.UseTextOptions = true
        Me.PowerLevel.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PowerLevel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PowerLevel.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.PowerLevel.Properties.AppearanceFocused.Options.UseBackColor = true
        Me.PowerLevel.Properties.AppearanceFocused.Options.UseBorderColor = true
        Me.PowerLevel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PowerLevel.Size = New System.Drawing.Size(239, 20)
        Me.PowerLevel.StyleController = Me.LayoutControl1
        Me.PowerLevel.TabIndex = 17
        '
        'SymbolRate
        '
        Me.SymbolRate.Enabled = false
        Me.SymbolRate.Location = New System.Drawing.Point(5, 158)
        Me.SymbolRate.Name = "SymbolRate"
        Me.SymbolRate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SymbolRate.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.SymbolRate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SymbolRate.Properties.Appearance.Options.UseBackColor = true
        Me.SymbolRate.Properties.Appearance.Options.UseBorderColor = true
        Me.SymbolRate.Properties.Appearance.Options.UseTextOptions = true
        Me.SymbolRate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SymbolRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SymbolRate.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.SymbolRate.Properties.AppearanceFocused.Options.UseBackColor = true
        Me.SymbolRate.Properties.AppearanceFocused.Options.UseBorderColor = true
        Me.SymbolRate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SymbolRate.Size = New System.Drawing.Size(246, 20)
        Me.SymbolRate.StyleController = Me.LayoutControl1
        Me.SymbolRate.TabIndex = 17
        '
        'PowerLevelOut
        '
        Me.PowerLevelOut.Enabled = false
        Me.PowerLevelOut.Location = New System.Drawing.Point(261, 158)
        Me.PowerLevelOut.Name = "PowerLevelOut"
        Me.PowerLevelOut.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PowerLevelOut.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.PowerLevelOut.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.PowerLevelOut.Properties.Appearance.Options.UseBackColor = true
        Me.PowerLevelOut.Properties.Appearance.Options.UseBorderColor = true
        Me.PowerLevelOut.Properties.Appearance.Options.UseTextOptions = true
        Me.PowerLevelOut.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PowerLevelOut.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PowerLevelOut.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.PowerLevelOut.Properties.AppearanceFocused.Options.UseBackColor = true
        Me.PowerLevelOut.Properties.AppearanceFocused.Options.UseBorderColor = true
        Me.PowerLevelOut.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PowerLevelOut.Size = New System.Drawing.Size(245, 20)
        Me.PowerLevelOut.StyleController = Me.LayoutControl1
        Me.PowerLevelOut.TabIndex = 17
        '
        'AcceptData
        '
        Me.AcceptData.AllowFocus = false
        Me.AcceptData.Appearance.BackColor = System.Drawing.Color.ForestGreen
        Me.AcceptData.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AcceptData.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.AcceptData.Appearance.ForeColor = System.Drawing.Color.White
        Me.AcceptData.Appearance.Options.UseBackColor = true
        Me.AcceptData.Appearance.Options.UseBorderColor = true
        Me.AcceptData.Appearance.Options.UseFont = true
        Me.AcceptData.Appearance.Options.UseForeColor = true
        Me.AcceptData.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.AcceptData.AppearanceHovered.Options.UseBackColor = true
        Me.AcceptData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AcceptData.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AcceptData.ImageOptions.Image = CType(resources.GetObject("AcceptData.ImageOptions.Image"),System.Drawing.Image)
        Me.AcceptData.Location = New System.Drawing.Point(5, 191)
        Me.AcceptData.MaximumSize = New System.Drawing.Size(380, 0)
        Me.AcceptData.MinimumSize = New System.Drawing.Size(380, 0)
        Me.AcceptData.Name = "AcceptData"
        Me.AcceptData.Size = New System.Drawing.Size(380, 38)
        Me.AcceptData.StyleController = Me.LayoutControl1
        Me.AcceptData.TabIndex = 21
        Me.AcceptData.Text = "ACCEPT DATA"
        '
        'CancelBtn
        '
        Me.CancelBtn.AllowFocus = false
        Me.CancelBtn.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CancelBtn.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CancelBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CancelBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.CancelBtn.Appearance.Options.UseBackColor = true
        Me.CancelBtn.Appearance.Options.UseBorderColor = true
        Me.CancelBtn.Appearance.Options.UseFont = true
        Me.CancelBtn.Appearance.Options.UseForeColor = true
        Me.CancelBtn.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CancelBtn.AppearanceHovered.Options.UseBackColor = true
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CancelBtn.ImageOptions.Image = CType(resources.GetObject("CancelBtn.ImageOptions.Image"),System.Drawing.Image)
        Me.CancelBtn.Location = New System.Drawing.Point(390, 191)
        Me.CancelBtn.MinimumSize = New System.Drawing.Size(0, 38)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(116, 38)
        Me.CancelBtn.StyleController = Me.LayoutControl1
        Me.CancelBtn.TabIndex = 5
        Me.CancelBtn.Text = "CANCEL"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = true
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = true
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = false
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCIModulationIndex2, Me.LayoutControlItem7, Me.LayoutControlGroup2, Me.LCIModulationIndex3, Me.EmptySpaceItem2, Me.EmptySpaceItem1, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(511, 234)
        Me.LayoutControlGroup1.TextVisible = false
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(511, 44)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = false
        '
        'LCIModulationIndex2
        '
        Me.LCIModulationIndex2.Control = Me.SymbolRate
        Me.LCIModulationIndex2.Location = New System.Drawing.Point(0, 138)
        Me.LCIModulationIndex2.MinSize = New System.Drawing.Size(101, 45)
        Me.LCIModulationIndex2.Name = "LCIModulationIndex2"
        Me.LCIModulationIndex2.Size = New System.Drawing.Size(256, 48)
        Me.LCIModulationIndex2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIModulationIndex2.Text = "Symbol Rate [ks/s]"
        Me.LCIModulationIndex2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIModulationIndex2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIModulationIndex2.TextSize = New System.Drawing.Size(90, 13)
        Me.LCIModulationIndex2.TextToControlDistance = 2
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.AcceptData
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 186)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(390, 48)
        Me.LayoutControlItem7.Text = "LayoutControlItem6"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = false
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup2.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = true
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseFont = true
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseForeColor = true
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIBandwidth, Me.LCIModulationIndex1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(511, 74)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlGroup2.Text = "Interference Power Spectral Density"
        '
        'LCIBandwidth
        '
        Me.LCIBandwidth.Control = Me.Bandwidth
        Me.LCIBandwidth.Location = New System.Drawing.Point(0, 0)
        Me.LCIBandwidth.MinSize = New System.Drawing.Size(135, 45)
        Me.LCIBandwidth.Name = "LCIBandwidth"
        Me.LCIBandwidth.Size = New System.Drawing.Size(250, 45)
        Me.LCIBandwidth.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIBandwidth.Text = "Reference Bandwidth [kHz]"
        Me.LCIBandwidth.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIBandwidth.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIBandwidth.TextSize = New System.Drawing.Size(131, 13)
        Me.LCIBandwidth.TextToControlDistance = 2
        '
        'LCIModulationIndex1
        '
        Me.LCIModulationIndex1.Control = Me.PowerLevel
        Me.LCIModulationIndex1.CustomizationFormText = "Latitude [deg]"
        Me.LCIModulationIndex1.Location = New System.Drawing.Point(250, 0)
        Me.LCIModulationIndex1.MinSize = New System.Drawing.Size(212, 45)
        Me.LCIModulationIndex1.Name = "LCIModulationIndex1"
        Me.LCIModulationIndex1.Size = New System.Drawing.Size(249, 45)
        Me.LCIModulationIndex1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIModulationIndex1.Text = "Power Level in Reference Bandwidth [dBW]"
        Me.LCIModulationIndex1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIModulationIndex1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIModulationIndex1.TextSize = New System.Drawing.Size(208, 13)
        Me.LCIModulationIndex1.TextToControlDistance = 2
        '
        'LCIModulationIndex3
        '
        Me.LCIModulationIndex3.Control = Me.PowerLevelOut
        Me.LCIModulationIndex3.Location = New System.Drawing.Point(256, 138)
        Me.LCIModulationIndex3.MinSize = New System.Drawing.Size(101, 45)
        Me.LCIModulationIndex3.Name = "LCIModulationIndex3"
        Me.LCIModulationIndex3.Size = New System.Drawing.Size(255, 48)
        Me.LCIModulationIndex3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIModulationIndex3.Text = "Power Level [dBW]"
        Me.LCIModulationIndex3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIModulationIndex3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIModulationIndex3.TextSize = New System.Drawing.Size(91, 13)
        Me.LCIModulationIndex3.TextToControlDistance = 2
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = false
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 128)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(511, 10)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = false
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 74)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(511, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CancelBtn
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(390, 186)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 5, 5, 5)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(121, 48)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = false
        '
        'InterferencePowerDensitySubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 234)
        Me.ControlBox = false
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = false
        Me.Name = "InterferencePowerDensitySubForm"
        Me.Text = "Interference Power Density "
        CType(Me.LayoutControl1,System.ComponentModel.ISupportInitialize).EndInit
        Me.LayoutControl1.ResumeLayout(false)
        CType(Me.Bandwidth.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PowerLevel.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SymbolRate.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PowerLevelOut.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LayoutControlGroup1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LayoutControlItem1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LCIModulationIndex2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LayoutControlItem7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LayoutControlGroup2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LCIBandwidth,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LCIModulationIndex1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LCIModulationIndex3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.EmptySpaceItem2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.EmptySpaceItem1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LayoutControlItem2,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Bandwidth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIBandwidth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PowerLevel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIModulationIndex1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SymbolRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PowerLevelOut As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIModulationIndex2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIModulationIndex3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AcceptData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CancelBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
End Class
