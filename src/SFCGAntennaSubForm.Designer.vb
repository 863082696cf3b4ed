<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SFCGAntennaSubForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SFCGAntennaSubForm))
        Dim EditorButtonImageOptions11 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions12 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Label = New DevExpress.XtraEditors.LabelControl()
        Me.AcceptButton = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenUDA = New DevExpress.XtraEditors.SimpleButton()
        Me.MaxGain = New DevExpress.XtraEditors.TextEdit()
        Me.Diameter = New DevExpress.XtraEditors.TextEdit()
        Me.Efficiency = New DevExpress.XtraEditors.TextEdit()
        Me.AntennaType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LF = New DevExpress.XtraEditors.TextEdit()
        Me.Z = New DevExpress.XtraEditors.TextEdit()
        Me.LN = New DevExpress.XtraEditors.TextEdit()
        Me.LNCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelPointingUDA = New DevExpress.XtraEditors.LabelControl()
        Me.SteerableBtn = New DevExpress.XtraEditors.CheckButton()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAntennaType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIUDA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGsecond = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIDiameter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMaxGain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEfficiency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SpaceBottom = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILNCombo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabelPointingUDA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISteerableBtn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIZ = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SpaceTop = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.MaxGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Diameter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Efficiency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AntennaType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LNCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIUDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGsecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDiameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMaxGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEfficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILNCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelPointingUDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISteerableBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.Label)
        Me.LayoutControl1.Controls.Add(Me.AcceptButton)
        Me.LayoutControl1.Controls.Add(Me.OpenUDA)
        Me.LayoutControl1.Controls.Add(Me.MaxGain)
        Me.LayoutControl1.Controls.Add(Me.Diameter)
        Me.LayoutControl1.Controls.Add(Me.Efficiency)
        Me.LayoutControl1.Controls.Add(Me.AntennaType)
        Me.LayoutControl1.Controls.Add(Me.LF)
        Me.LayoutControl1.Controls.Add(Me.Z)
        Me.LayoutControl1.Controls.Add(Me.LN)
        Me.LayoutControl1.Controls.Add(Me.LNCombo)
        Me.LayoutControl1.Controls.Add(Me.LabelPointingUDA)
        Me.LayoutControl1.Controls.Add(Me.SteerableBtn)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(332, 211)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Label
        '
        Me.Label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Label.Appearance.Options.UseFont = True
        Me.Label.Appearance.Options.UseForeColor = True
        Me.Label.Appearance.Options.UseTextOptions = True
        Me.Label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label.Location = New System.Drawing.Point(-448, 2)
        Me.Label.MaximumSize = New System.Drawing.Size(326, 30)
        Me.Label.MinimumSize = New System.Drawing.Size(326, 30)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(326, 30)
        Me.Label.StyleController = Me.LayoutControl1
        Me.Label.TabIndex = 29
        Me.Label.Text = "LabelControl1"
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.AcceptButton.Appearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.AcceptButton.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.AcceptButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.AcceptButton.Appearance.Options.UseBackColor = True
        Me.AcceptButton.Appearance.Options.UseBorderColor = True
        Me.AcceptButton.Appearance.Options.UseFont = True
        Me.AcceptButton.Appearance.Options.UseForeColor = True
        Me.AcceptButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AcceptButton.Location = New System.Drawing.Point(-448, 164)
        Me.AcceptButton.MaximumSize = New System.Drawing.Size(326, 40)
        Me.AcceptButton.MinimumSize = New System.Drawing.Size(326, 40)
        Me.AcceptButton.Name = "AcceptButton"
        Me.AcceptButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AcceptButton.Size = New System.Drawing.Size(326, 40)
        Me.AcceptButton.StyleController = Me.LayoutControl1
        Me.AcceptButton.TabIndex = 28
        Me.AcceptButton.Text = "ACCEPT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATA"
        '
        'OpenUDA
        '
        Me.OpenUDA.AllowFocus = False
        Me.OpenUDA.Appearance.BackColor = System.Drawing.Color.ForestGreen
        Me.OpenUDA.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.OpenUDA.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenUDA.Appearance.ForeColor = System.Drawing.Color.White
        Me.OpenUDA.Appearance.Options.UseBackColor = True
        Me.OpenUDA.Appearance.Options.UseBorderColor = True
        Me.OpenUDA.Appearance.Options.UseFont = True
        Me.OpenUDA.Appearance.Options.UseForeColor = True
        Me.OpenUDA.AppearanceHovered.BackColor = System.Drawing.Color.DarkGreen
        Me.OpenUDA.AppearanceHovered.Options.UseBackColor = True
        Me.OpenUDA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenUDA.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.OpenUDA.ImageOptions.Image = CType(resources.GetObject("OpenUDA.ImageOptions.Image"), System.Drawing.Image)
        Me.OpenUDA.Location = New System.Drawing.Point(289, 44)
        Me.OpenUDA.MaximumSize = New System.Drawing.Size(24, 24)
        Me.OpenUDA.MinimumSize = New System.Drawing.Size(24, 24)
        Me.OpenUDA.Name = "OpenUDA"
        Me.OpenUDA.Size = New System.Drawing.Size(24, 24)
        Me.OpenUDA.StyleController = Me.LayoutControl1
        Me.OpenUDA.TabIndex = 27
        '
        'MaxGain
        '
        Me.MaxGain.Location = New System.Drawing.Point(-338, 130)
        Me.MaxGain.MaximumSize = New System.Drawing.Size(106, 0)
        Me.MaxGain.MinimumSize = New System.Drawing.Size(106, 0)
        Me.MaxGain.Name = "MaxGain"
        Me.MaxGain.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MaxGain.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MaxGain.Properties.Appearance.Options.UseBackColor = True
        Me.MaxGain.Properties.Appearance.Options.UseBorderColor = True
        Me.MaxGain.Properties.Appearance.Options.UseTextOptions = True
        Me.MaxGain.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MaxGain.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaxGain.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.MaxGain.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MaxGain.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MaxGain.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MaxGain.Size = New System.Drawing.Size(106, 20)
        Me.MaxGain.StyleController = Me.LayoutControl1
        Me.MaxGain.TabIndex = 14
        '
        'Diameter
        '
        Me.Diameter.Location = New System.Drawing.Point(-228, 130)
        Me.Diameter.MaximumSize = New System.Drawing.Size(106, 0)
        Me.Diameter.MinimumSize = New System.Drawing.Size(106, 0)
        Me.Diameter.Name = "Diameter"
        Me.Diameter.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Diameter.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Diameter.Properties.Appearance.Options.UseBackColor = True
        Me.Diameter.Properties.Appearance.Options.UseBorderColor = True
        Me.Diameter.Properties.Appearance.Options.UseTextOptions = True
        Me.Diameter.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Diameter.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diameter.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Diameter.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Diameter.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Diameter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Diameter.Size = New System.Drawing.Size(106, 20)
        Me.Diameter.StyleController = Me.LayoutControl1
        Me.Diameter.TabIndex = 13
        '
        'Efficiency
        '
        Me.Efficiency.Location = New System.Drawing.Point(-118, 130)
        Me.Efficiency.MaximumSize = New System.Drawing.Size(106, 0)
        Me.Efficiency.MinimumSize = New System.Drawing.Size(106, 0)
        Me.Efficiency.Name = "Efficiency"
        Me.Efficiency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Efficiency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Efficiency.Properties.Appearance.Options.UseBackColor = True
        Me.Efficiency.Properties.Appearance.Options.UseBorderColor = True
        Me.Efficiency.Properties.Appearance.Options.UseTextOptions = True
        Me.Efficiency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Efficiency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Efficiency.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Efficiency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Efficiency.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Efficiency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Efficiency.Size = New System.Drawing.Size(106, 20)
        Me.Efficiency.StyleController = Me.LayoutControl1
        Me.Efficiency.TabIndex = 12
        '
        'AntennaType
        '
        Me.AntennaType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AntennaType.EditValue = "Choose Antenna"
        Me.AntennaType.Location = New System.Drawing.Point(-448, 44)
        Me.AntennaType.MinimumSize = New System.Drawing.Size(0, 24)
        Me.AntennaType.Name = "AntennaType"
        Me.AntennaType.Properties.AllowFocused = False
        Me.AntennaType.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.AntennaType.Properties.Appearance.BorderColor = System.Drawing.Color.LightSlateGray
        Me.AntennaType.Properties.Appearance.Options.UseBackColor = True
        Me.AntennaType.Properties.Appearance.Options.UseBorderColor = True
        Me.AntennaType.Properties.AppearanceDropDown.BorderColor = System.Drawing.Color.SlateGray
        Me.AntennaType.Properties.AppearanceDropDown.Options.UseBorderColor = True
        Me.AntennaType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject11.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject11.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject11.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject11.Options.UseBackColor = True
        SerializableAppearanceObject11.Options.UseBorderColor = True
        SerializableAppearanceObject11.Options.UseForeColor = True
        SerializableAppearanceObject12.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject12.Options.UseBorderColor = True
        Me.AntennaType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, True, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject11, SerializableAppearanceObject12, SerializableAppearanceObject13, SerializableAppearanceObject14, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.AntennaType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.AntennaType.Size = New System.Drawing.Size(733, 24)
        Me.AntennaType.StyleController = Me.LayoutControl1
        Me.AntennaType.TabIndex = 11
        '
        'LF
        '
        Me.LF.Location = New System.Drawing.Point(98, 89)
        Me.LF.MaximumSize = New System.Drawing.Size(106, 0)
        Me.LF.MinimumSize = New System.Drawing.Size(106, 0)
        Me.LF.Name = "LF"
        Me.LF.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LF.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LF.Properties.Appearance.Options.UseBackColor = True
        Me.LF.Properties.Appearance.Options.UseBorderColor = True
        Me.LF.Properties.Appearance.Options.UseTextOptions = True
        Me.LF.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LF.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LF.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LF.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LF.Size = New System.Drawing.Size(106, 20)
        Me.LF.StyleController = Me.LayoutControl1
        Me.LF.TabIndex = 14
        '
        'Z
        '
        Me.Z.Location = New System.Drawing.Point(207, 89)
        Me.Z.MaximumSize = New System.Drawing.Size(106, 0)
        Me.Z.MinimumSize = New System.Drawing.Size(106, 0)
        Me.Z.Name = "Z"
        Me.Z.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Z.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Z.Properties.Appearance.Options.UseBackColor = True
        Me.Z.Properties.Appearance.Options.UseBorderColor = True
        Me.Z.Properties.Appearance.Options.UseTextOptions = True
        Me.Z.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Z.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Z.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.Z.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Z.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.Z.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Z.Size = New System.Drawing.Size(106, 20)
        Me.Z.StyleController = Me.LayoutControl1
        Me.Z.TabIndex = 14
        '
        'LN
        '
        Me.LN.Location = New System.Drawing.Point(-119, 89)
        Me.LN.MaximumSize = New System.Drawing.Size(106, 0)
        Me.LN.MinimumSize = New System.Drawing.Size(106, 0)
        Me.LN.Name = "LN"
        Me.LN.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LN.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LN.Properties.Appearance.Options.UseBackColor = True
        Me.LN.Properties.Appearance.Options.UseBorderColor = True
        Me.LN.Properties.Appearance.Options.UseTextOptions = True
        Me.LN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LN.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.LN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LN.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.LN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LN.Size = New System.Drawing.Size(106, 20)
        Me.LN.StyleController = Me.LayoutControl1
        Me.LN.TabIndex = 14
        '
        'LNCombo
        '
        Me.LNCombo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LNCombo.Location = New System.Drawing.Point(-10, 89)
        Me.LNCombo.MaximumSize = New System.Drawing.Size(106, 0)
        Me.LNCombo.MinimumSize = New System.Drawing.Size(106, 0)
        Me.LNCombo.Name = "LNCombo"
        Me.LNCombo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LNCombo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LNCombo.Properties.Appearance.Options.UseBackColor = True
        Me.LNCombo.Properties.Appearance.Options.UseBorderColor = True
        Me.LNCombo.Properties.Appearance.Options.UseTextOptions = True
        Me.LNCombo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LNCombo.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.White
        Me.LNCombo.Properties.AppearanceDropDown.BorderColor = System.Drawing.Color.SlateGray
        Me.LNCombo.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.SlateGray
        Me.LNCombo.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.LNCombo.Properties.AppearanceDropDown.Options.UseBorderColor = True
        Me.LNCombo.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.LNCombo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject15.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject15.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject15.Options.UseBackColor = True
        SerializableAppearanceObject15.Options.UseForeColor = True
        SerializableAppearanceObject16.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject16.ForeColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject16.Options.UseBorderColor = True
        SerializableAppearanceObject16.Options.UseForeColor = True
        Me.LNCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, True, False, EditorButtonImageOptions12, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject15, SerializableAppearanceObject16, SerializableAppearanceObject17, SerializableAppearanceObject18, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.LNCombo.Properties.DropDownRows = 2
        Me.LNCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.LNCombo.Size = New System.Drawing.Size(106, 20)
        Me.LNCombo.StyleController = Me.LayoutControl1
        Me.LNCombo.TabIndex = 24
        '
        'LabelPointingUDA
        '
        Me.LabelPointingUDA.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LabelPointingUDA.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelPointingUDA.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelPointingUDA.Appearance.Options.UseBackColor = True
        Me.LabelPointingUDA.Appearance.Options.UseFont = True
        Me.LabelPointingUDA.Appearance.Options.UseForeColor = True
        Me.LabelPointingUDA.Appearance.Options.UseTextOptions = True
        Me.LabelPointingUDA.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelPointingUDA.Location = New System.Drawing.Point(-338, 74)
        Me.LabelPointingUDA.MaximumSize = New System.Drawing.Size(106, 35)
        Me.LabelPointingUDA.MinimumSize = New System.Drawing.Size(106, 35)
        Me.LabelPointingUDA.Name = "LabelPointingUDA"
        Me.LabelPointingUDA.Size = New System.Drawing.Size(106, 35)
        Me.LabelPointingUDA.StyleController = Me.LayoutControl1
        Me.LabelPointingUDA.TabIndex = 25
        Me.LabelPointingUDA.Text = "LabelControl1"
        '
        'SteerableBtn
        '
        Me.SteerableBtn.AllowFocus = False
        Me.SteerableBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SteerableBtn.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SteerableBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SteerableBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.SteerableBtn.Appearance.Options.UseBackColor = True
        Me.SteerableBtn.Appearance.Options.UseBorderColor = True
        Me.SteerableBtn.Appearance.Options.UseFont = True
        Me.SteerableBtn.Appearance.Options.UseForeColor = True
        Me.SteerableBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.SteerableBtn.AppearanceHovered.BorderColor = System.Drawing.Color.LightSlateGray
        Me.SteerableBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SteerableBtn.AppearanceHovered.Options.UseBackColor = True
        Me.SteerableBtn.AppearanceHovered.Options.UseBorderColor = True
        Me.SteerableBtn.AppearanceHovered.Options.UseForeColor = True
        Me.SteerableBtn.AppearancePressed.BackColor = System.Drawing.Color.DarkBlue
        Me.SteerableBtn.AppearancePressed.BorderColor = System.Drawing.Color.DarkBlue
        Me.SteerableBtn.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.SteerableBtn.AppearancePressed.Options.UseBackColor = True
        Me.SteerableBtn.AppearancePressed.Options.UseBorderColor = True
        Me.SteerableBtn.AppearancePressed.Options.UseForeColor = True
        Me.SteerableBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SteerableBtn.Location = New System.Drawing.Point(-229, 74)
        Me.SteerableBtn.MaximumSize = New System.Drawing.Size(106, 35)
        Me.SteerableBtn.MinimumSize = New System.Drawing.Size(106, 35)
        Me.SteerableBtn.Name = "SteerableBtn"
        Me.SteerableBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.SteerableBtn.Size = New System.Drawing.Size(106, 35)
        Me.SteerableBtn.StyleController = Me.LayoutControl1
        Me.SteerableBtn.TabIndex = 26
        Me.SteerableBtn.Text = "CheckButton1"
        '
        'Root
        '
        Me.Root.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.Root.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.Root.AppearanceGroup.Options.UseBackColor = True
        Me.Root.AppearanceGroup.Options.UseForeColor = True
        Me.Root.AppearanceGroup.Options.UseTextOptions = True
        Me.Root.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Root.AppearanceItemCaption.Options.UseTextOptions = True
        Me.Root.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAntennaType, Me.LCIUDA, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LCGsecond, Me.LayoutControlGroup1, Me.EmptySpaceItem1})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(765, 206)
        Me.Root.TextVisible = False
        '
        'LCIAntennaType
        '
        Me.LCIAntennaType.Control = Me.AntennaType
        Me.LCIAntennaType.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIAntennaType.CustomizationFormText = "LCIAntennaType"
        Me.LCIAntennaType.Location = New System.Drawing.Point(0, 42)
        Me.LCIAntennaType.Name = "LCIAntennaType"
        Me.LCIAntennaType.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIAntennaType.Size = New System.Drawing.Size(737, 28)
        Me.LCIAntennaType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LCIAntennaType.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAntennaType.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaType.TextToControlDistance = 0
        Me.LCIAntennaType.TextVisible = False
        '
        'LCIUDA
        '
        Me.LCIUDA.Control = Me.OpenUDA
        Me.LCIUDA.Location = New System.Drawing.Point(737, 42)
        Me.LCIUDA.Name = "LCIUDA"
        Me.LCIUDA.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIUDA.Size = New System.Drawing.Size(28, 28)
        Me.LCIUDA.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIUDA.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.AcceptButton
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 162)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(765, 44)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.Label
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(765, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCGsecond
        '
        Me.LCGsecond.GroupBordersVisible = False
        Me.LCGsecond.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIDiameter, Me.LCIMaxGain, Me.LCIEfficiency, Me.SpaceBottom})
        Me.LCGsecond.Location = New System.Drawing.Point(0, 111)
        Me.LCGsecond.Name = "LCGsecond"
        Me.LCGsecond.Size = New System.Drawing.Size(765, 41)
        '
        'LCIDiameter
        '
        Me.LCIDiameter.Control = Me.Diameter
        Me.LCIDiameter.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIDiameter.CustomizationFormText = "Diameter [m]"
        Me.LCIDiameter.Location = New System.Drawing.Point(220, 0)
        Me.LCIDiameter.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCIDiameter.MinSize = New System.Drawing.Size(110, 41)
        Me.LCIDiameter.Name = "LCIDiameter"
        Me.LCIDiameter.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.LCIDiameter.Size = New System.Drawing.Size(110, 41)
        Me.LCIDiameter.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDiameter.Text = "Diameter [m]"
        Me.LCIDiameter.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LCIDiameter.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDiameter.TextSize = New System.Drawing.Size(62, 13)
        Me.LCIDiameter.TextToControlDistance = 2
        '
        'LCIMaxGain
        '
        Me.LCIMaxGain.Control = Me.MaxGain
        Me.LCIMaxGain.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIMaxGain.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCIMaxGain.Location = New System.Drawing.Point(110, 0)
        Me.LCIMaxGain.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCIMaxGain.MinSize = New System.Drawing.Size(110, 41)
        Me.LCIMaxGain.Name = "LCIMaxGain"
        Me.LCIMaxGain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.LCIMaxGain.Size = New System.Drawing.Size(110, 41)
        Me.LCIMaxGain.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMaxGain.Text = "Max. Gain [dBi]"
        Me.LCIMaxGain.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LCIMaxGain.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMaxGain.TextSize = New System.Drawing.Size(73, 13)
        Me.LCIMaxGain.TextToControlDistance = 2
        '
        'LCIEfficiency
        '
        Me.LCIEfficiency.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIEfficiency.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIEfficiency.Control = Me.Efficiency
        Me.LCIEfficiency.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIEfficiency.CustomizationFormText = "Efficiency"
        Me.LCIEfficiency.Location = New System.Drawing.Point(330, 0)
        Me.LCIEfficiency.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCIEfficiency.MinSize = New System.Drawing.Size(110, 41)
        Me.LCIEfficiency.Name = "LCIEfficiency"
        Me.LCIEfficiency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.LCIEfficiency.Size = New System.Drawing.Size(435, 41)
        Me.LCIEfficiency.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEfficiency.Text = "Efficiency [%]"
        Me.LCIEfficiency.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LCIEfficiency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEfficiency.TextSize = New System.Drawing.Size(68, 13)
        Me.LCIEfficiency.TextToControlDistance = 2
        '
        'SpaceBottom
        '
        Me.SpaceBottom.AllowHotTrack = False
        Me.SpaceBottom.Location = New System.Drawing.Point(0, 0)
        Me.SpaceBottom.MaxSize = New System.Drawing.Size(110, 41)
        Me.SpaceBottom.MinSize = New System.Drawing.Size(110, 41)
        Me.SpaceBottom.Name = "SpaceBottom"
        Me.SpaceBottom.Size = New System.Drawing.Size(110, 41)
        Me.SpaceBottom.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceBottom.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILN, Me.LCILNCombo, Me.LCILF, Me.LCILabelPointingUDA, Me.LCISteerableBtn, Me.LCIZ, Me.SpaceTop})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 70)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(765, 41)
        '
        'LCILN
        '
        Me.LCILN.Control = Me.LN
        Me.LCILN.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCILN.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCILN.Location = New System.Drawing.Point(328, 0)
        Me.LCILN.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCILN.MinSize = New System.Drawing.Size(110, 41)
        Me.LCILN.Name = "LCILN"
        Me.LCILN.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 1, 4, 2)
        Me.LCILN.Size = New System.Drawing.Size(110, 41)
        Me.LCILN.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILN.Text = "Near Lobe Level [dB]"
        Me.LCILN.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LCILN.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILN.TextSize = New System.Drawing.Size(100, 13)
        Me.LCILN.TextToControlDistance = 2
        '
        'LCILNCombo
        '
        Me.LCILNCombo.Control = Me.LNCombo
        Me.LCILNCombo.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCILNCombo.CustomizationFormText = "Near Lobe [dB]"
        Me.LCILNCombo.Location = New System.Drawing.Point(438, 0)
        Me.LCILNCombo.MaxSize = New System.Drawing.Size(109, 41)
        Me.LCILNCombo.MinSize = New System.Drawing.Size(109, 41)
        Me.LCILNCombo.Name = "LCILNCombo"
        Me.LCILNCombo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 4, 2)
        Me.LCILNCombo.Size = New System.Drawing.Size(109, 41)
        Me.LCILNCombo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILNCombo.Text = "Near Lobe [dB]"
        Me.LCILNCombo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LCILNCombo.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILNCombo.TextSize = New System.Drawing.Size(72, 13)
        Me.LCILNCombo.TextToControlDistance = 2
        '
        'LCILF
        '
        Me.LCILF.Control = Me.LF
        Me.LCILF.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCILF.CustomizationFormText = "Max. Gain [dB]"
        Me.LCILF.Location = New System.Drawing.Point(547, 0)
        Me.LCILF.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCILF.MinSize = New System.Drawing.Size(109, 41)
        Me.LCILF.Name = "LCILF"
        Me.LCILF.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 4, 2)
        Me.LCILF.Size = New System.Drawing.Size(109, 41)
        Me.LCILF.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILF.Text = "Far Lobe Level [dB]"
        Me.LCILF.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LCILF.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILF.TextSize = New System.Drawing.Size(93, 13)
        Me.LCILF.TextToControlDistance = 2
        '
        'LCILabelPointingUDA
        '
        Me.LCILabelPointingUDA.Control = Me.LabelPointingUDA
        Me.LCILabelPointingUDA.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCILabelPointingUDA.CustomizationFormText = "LCILabelPointingUDA"
        Me.LCILabelPointingUDA.Location = New System.Drawing.Point(110, 0)
        Me.LCILabelPointingUDA.Name = "LCILabelPointingUDA"
        Me.LCILabelPointingUDA.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.LCILabelPointingUDA.Size = New System.Drawing.Size(110, 41)
        Me.LCILabelPointingUDA.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabelPointingUDA.TextVisible = False
        '
        'LCISteerableBtn
        '
        Me.LCISteerableBtn.Control = Me.SteerableBtn
        Me.LCISteerableBtn.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCISteerableBtn.CustomizationFormText = "LCISteerableBtn"
        Me.LCISteerableBtn.Location = New System.Drawing.Point(220, 0)
        Me.LCISteerableBtn.Name = "LCISteerableBtn"
        Me.LCISteerableBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 4, 2)
        Me.LCISteerableBtn.Size = New System.Drawing.Size(108, 41)
        Me.LCISteerableBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISteerableBtn.TextVisible = False
        '
        'LCIZ
        '
        Me.LCIZ.Control = Me.Z
        Me.LCIZ.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIZ.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCIZ.Location = New System.Drawing.Point(656, 0)
        Me.LCIZ.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCIZ.MinSize = New System.Drawing.Size(109, 41)
        Me.LCIZ.Name = "LCIZ"
        Me.LCIZ.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 4, 2)
        Me.LCIZ.Size = New System.Drawing.Size(109, 41)
        Me.LCIZ.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIZ.Text = "z"
        Me.LCIZ.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LCIZ.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIZ.TextSize = New System.Drawing.Size(5, 13)
        Me.LCIZ.TextToControlDistance = 2
        '
        'SpaceTop
        '
        Me.SpaceTop.AllowHotTrack = False
        Me.SpaceTop.Location = New System.Drawing.Point(0, 0)
        Me.SpaceTop.MaxSize = New System.Drawing.Size(110, 0)
        Me.SpaceTop.MinSize = New System.Drawing.Size(110, 30)
        Me.SpaceTop.Name = "SpaceTop"
        Me.SpaceTop.Size = New System.Drawing.Size(110, 41)
        Me.SpaceTop.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceTop.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 152)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(765, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'SFCGAntennaSubForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 211)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SFCGAntennaSubForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Antenna "
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.MaxGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Diameter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Efficiency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AntennaType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LNCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIUDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGsecond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDiameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMaxGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEfficiency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILNCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelPointingUDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISteerableBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents MaxGain As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Diameter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Efficiency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIMaxGain As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDiameter As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEfficiency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AntennaType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIAntennaType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGsecond As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents OpenUDA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIUDA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AcceptButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Z As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LNCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIZ As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILNCombo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelPointingUDA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SteerableBtn As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCILabelPointingUDA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISteerableBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SpaceBottom As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SpaceTop As DevExpress.XtraLayout.EmptySpaceItem
End Class
