<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AntennaSubForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AntennaSubForm))
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.SteerableBtn = New DevExpress.XtraEditors.CheckButton()
        Me.LabelPointingUDA = New DevExpress.XtraEditors.LabelControl()
        Me.LNCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.AntennaType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.MaxGain = New DevExpress.XtraEditors.TextEdit()
        Me.Diameter = New DevExpress.XtraEditors.TextEdit()
        Me.Efficiency = New DevExpress.XtraEditors.TextEdit()
        Me.LF = New DevExpress.XtraEditors.TextEdit()
        Me.SurfaceAccuracy = New DevExpress.XtraEditors.TextEdit()
        Me.OpenUDA = New DevExpress.XtraEditors.SimpleButton()
        Me.Z = New DevExpress.XtraEditors.TextEdit()
        Me.LN = New DevExpress.XtraEditors.TextEdit()
        Me.ACoefficient = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGAntenna = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIAntennaType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGAntennaParsStd = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIMaxGain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDiameter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEfficiency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SpaceBottomLeft = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SpaceBottomRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIOpenUDA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SpaceItemLeft = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SpaceItemRight = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIZ = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILNCombo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISurfaceAcc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILabelPointingUDA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISteerableBtn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAcoeff = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.LNCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AntennaType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Diameter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Efficiency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurfaceAccuracy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Z.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACoefficient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGAntenna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAntennaType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGAntennaParsStd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMaxGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDiameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEfficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceBottomLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceBottomRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIOpenUDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceItemLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpaceItemRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILNCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISurfaceAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabelPointingUDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISteerableBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAcoeff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.SteerableBtn)
        Me.LayoutControl.Controls.Add(Me.LabelPointingUDA)
        Me.LayoutControl.Controls.Add(Me.LNCombo)
        Me.LayoutControl.Controls.Add(Me.AntennaType)
        Me.LayoutControl.Controls.Add(Me.MaxGain)
        Me.LayoutControl.Controls.Add(Me.Diameter)
        Me.LayoutControl.Controls.Add(Me.Efficiency)
        Me.LayoutControl.Controls.Add(Me.LF)
        Me.LayoutControl.Controls.Add(Me.SurfaceAccuracy)
        Me.LayoutControl.Controls.Add(Me.OpenUDA)
        Me.LayoutControl.Controls.Add(Me.Z)
        Me.LayoutControl.Controls.Add(Me.LN)
        Me.LayoutControl.Controls.Add(Me.ACoefficient)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(540, 0, 650, 400)
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 127)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl1"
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
        Me.SteerableBtn.Location = New System.Drawing.Point(-315, 48)
        Me.SteerableBtn.MaximumSize = New System.Drawing.Size(106, 35)
        Me.SteerableBtn.MinimumSize = New System.Drawing.Size(106, 35)
        Me.SteerableBtn.Name = "SteerableBtn"
        Me.SteerableBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.SteerableBtn.Size = New System.Drawing.Size(106, 35)
        Me.SteerableBtn.StyleController = Me.LayoutControl
        Me.SteerableBtn.TabIndex = 26
        Me.SteerableBtn.Text = "CheckButton1"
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
        Me.LabelPointingUDA.Location = New System.Drawing.Point(-424, 48)
        Me.LabelPointingUDA.MaximumSize = New System.Drawing.Size(106, 35)
        Me.LabelPointingUDA.MinimumSize = New System.Drawing.Size(106, 35)
        Me.LabelPointingUDA.Name = "LabelPointingUDA"
        Me.LabelPointingUDA.Size = New System.Drawing.Size(106, 35)
        Me.LabelPointingUDA.StyleController = Me.LayoutControl
        Me.LabelPointingUDA.TabIndex = 25
        Me.LabelPointingUDA.Text = "LabelControl1"
        '
        'LNCombo
        '
        Me.LNCombo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LNCombo.Location = New System.Drawing.Point(-96, 63)
        Me.LNCombo.MaximumSize = New System.Drawing.Size(106, 0)
        Me.LNCombo.MinimumSize = New System.Drawing.Size(106, 0)
        Me.LNCombo.Name = "LNCombo"
        Me.LNCombo.Properties.AllowFocused = False
        Me.LNCombo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LNCombo.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LNCombo.Properties.Appearance.Options.UseBackColor = True
        Me.LNCombo.Properties.Appearance.Options.UseBorderColor = True
        Me.LNCombo.Properties.Appearance.Options.UseTextOptions = True
        Me.LNCombo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LNCombo.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.White
        Me.LNCombo.Properties.AppearanceDropDown.BorderColor = System.Drawing.Color.SlateGray
        Me.LNCombo.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.LNCombo.Properties.AppearanceDropDown.Options.UseBorderColor = True
        Me.LNCombo.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.LNCombo.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LNCombo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject17.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject17.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject17.Options.UseBackColor = True
        SerializableAppearanceObject17.Options.UseForeColor = True
        SerializableAppearanceObject18.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject18.ForeColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject18.Options.UseBorderColor = True
        SerializableAppearanceObject18.Options.UseForeColor = True
        Me.LNCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.LNCombo.Properties.DropDownRows = 2
        Me.LNCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.LNCombo.Size = New System.Drawing.Size(106, 20)
        Me.LNCombo.StyleController = Me.LayoutControl
        Me.LNCombo.TabIndex = 24
        '
        'AntennaType
        '
        Me.AntennaType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AntennaType.EditValue = "Choose Antenna"
        Me.AntennaType.Location = New System.Drawing.Point(-446, 20)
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
        SerializableAppearanceObject13.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject13.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject13.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject13.Options.UseBackColor = True
        SerializableAppearanceObject13.Options.UseBorderColor = True
        SerializableAppearanceObject13.Options.UseForeColor = True
        SerializableAppearanceObject14.BorderColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject14.Options.UseBorderColor = True
        Me.AntennaType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.AntennaType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.AntennaType.Size = New System.Drawing.Size(890, 24)
        Me.AntennaType.StyleController = Me.LayoutControl
        Me.AntennaType.TabIndex = 11
        '
        'MaxGain
        '
        Me.MaxGain.Location = New System.Drawing.Point(-259, 102)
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
        Me.MaxGain.StyleController = Me.LayoutControl
        Me.MaxGain.TabIndex = 14
        '
        'Diameter
        '
        Me.Diameter.Location = New System.Drawing.Point(-149, 102)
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
        Me.Diameter.StyleController = Me.LayoutControl
        Me.Diameter.TabIndex = 13
        '
        'Efficiency
        '
        Me.Efficiency.Location = New System.Drawing.Point(-39, 102)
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
        Me.Efficiency.StyleController = Me.LayoutControl
        Me.Efficiency.TabIndex = 12
        '
        'LF
        '
        Me.LF.Location = New System.Drawing.Point(122, 63)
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
        Me.LF.StyleController = Me.LayoutControl
        Me.LF.TabIndex = 14
        '
        'SurfaceAccuracy
        '
        Me.SurfaceAccuracy.Location = New System.Drawing.Point(340, 63)
        Me.SurfaceAccuracy.MaximumSize = New System.Drawing.Size(106, 0)
        Me.SurfaceAccuracy.MinimumSize = New System.Drawing.Size(106, 0)
        Me.SurfaceAccuracy.Name = "SurfaceAccuracy"
        Me.SurfaceAccuracy.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SurfaceAccuracy.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SurfaceAccuracy.Properties.Appearance.Options.UseBackColor = True
        Me.SurfaceAccuracy.Properties.Appearance.Options.UseBorderColor = True
        Me.SurfaceAccuracy.Properties.Appearance.Options.UseTextOptions = True
        Me.SurfaceAccuracy.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SurfaceAccuracy.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SurfaceAccuracy.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.SurfaceAccuracy.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SurfaceAccuracy.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.SurfaceAccuracy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SurfaceAccuracy.Size = New System.Drawing.Size(106, 20)
        Me.SurfaceAccuracy.StyleController = Me.LayoutControl
        Me.SurfaceAccuracy.TabIndex = 14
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
        Me.OpenUDA.Location = New System.Drawing.Point(446, 20)
        Me.OpenUDA.MaximumSize = New System.Drawing.Size(24, 24)
        Me.OpenUDA.MinimumSize = New System.Drawing.Size(24, 24)
        Me.OpenUDA.Name = "OpenUDA"
        Me.OpenUDA.Size = New System.Drawing.Size(24, 24)
        Me.OpenUDA.StyleController = Me.LayoutControl
        Me.OpenUDA.TabIndex = 21
        '
        'Z
        '
        Me.Z.Location = New System.Drawing.Point(231, 63)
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
        Me.Z.StyleController = Me.LayoutControl
        Me.Z.TabIndex = 14
        '
        'LN
        '
        Me.LN.Location = New System.Drawing.Point(-205, 63)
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
        Me.LN.StyleController = Me.LayoutControl
        Me.LN.TabIndex = 14
        '
        'ACoefficient
        '
        Me.ACoefficient.Location = New System.Drawing.Point(13, 63)
        Me.ACoefficient.MaximumSize = New System.Drawing.Size(106, 0)
        Me.ACoefficient.MinimumSize = New System.Drawing.Size(106, 0)
        Me.ACoefficient.Name = "ACoefficient"
        Me.ACoefficient.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ACoefficient.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ACoefficient.Properties.Appearance.Options.UseBackColor = True
        Me.ACoefficient.Properties.Appearance.Options.UseBorderColor = True
        Me.ACoefficient.Properties.Appearance.Options.UseTextOptions = True
        Me.ACoefficient.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ACoefficient.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ACoefficient.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.ACoefficient.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ACoefficient.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.ACoefficient.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ACoefficient.Size = New System.Drawing.Size(106, 20)
        Me.ACoefficient.StyleController = Me.LayoutControl
        Me.ACoefficient.TabIndex = 14
        '
        'LayoutControlGroupMain
        '
        Me.LayoutControlGroupMain.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroupMain.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroupMain.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroupMain.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroupMain.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroupMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroupMain.GroupBordersVisible = False
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGAntenna})
        Me.LayoutControlGroupMain.Name = "Root"
        Me.LayoutControlGroupMain.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(924, 127)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'LCGAntenna
        '
        Me.LCGAntenna.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCGAntenna.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGAntenna.CustomizationFormText = "Antenna"
        Me.LCGAntenna.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIAntennaType, Me.LCGAntennaParsStd, Me.LCIOpenUDA, Me.SpaceItemLeft, Me.LCILF, Me.SpaceItemRight, Me.LCIZ, Me.LCILN, Me.LCILNCombo, Me.LCISurfaceAcc, Me.LCILabelPointingUDA, Me.LCISteerableBtn, Me.LCIAcoeff})
        Me.LCGAntenna.Location = New System.Drawing.Point(0, 0)
        Me.LCGAntenna.Name = "LCGAntenna"
        Me.LCGAntenna.OptionsItemText.TextToControlDistance = 5
        Me.LCGAntenna.Size = New System.Drawing.Size(924, 127)
        Me.LCGAntenna.Text = "Antenna"
        '
        'LCIAntennaType
        '
        Me.LCIAntennaType.Control = Me.AntennaType
        Me.LCIAntennaType.CustomizationFormText = "LCIAntennaType"
        Me.LCIAntennaType.Location = New System.Drawing.Point(0, 0)
        Me.LCIAntennaType.Name = "LCIAntennaType"
        Me.LCIAntennaType.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 0, 0)
        Me.LCIAntennaType.Size = New System.Drawing.Size(894, 24)
        Me.LCIAntennaType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIAntennaType.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAntennaType.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAntennaType.TextToControlDistance = 0
        Me.LCIAntennaType.TextVisible = False
        '
        'LCGAntennaParsStd
        '
        Me.LCGAntennaParsStd.GroupBordersVisible = False
        Me.LCGAntennaParsStd.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIMaxGain, Me.LCIDiameter, Me.LCIEfficiency, Me.SpaceBottomLeft, Me.SpaceBottomRight})
        Me.LCGAntennaParsStd.Location = New System.Drawing.Point(0, 65)
        Me.LCGAntennaParsStd.Name = "LCGAntennaParsStd"
        Me.LCGAntennaParsStd.OptionsItemText.TextToControlDistance = 5
        Me.LCGAntennaParsStd.Size = New System.Drawing.Size(918, 39)
        Me.LCGAntennaParsStd.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCGAntennaParsStd.TextVisible = False
        '
        'LCIMaxGain
        '
        Me.LCIMaxGain.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIMaxGain.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIMaxGain.Control = Me.MaxGain
        Me.LCIMaxGain.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCIMaxGain.Location = New System.Drawing.Point(187, 0)
        Me.LCIMaxGain.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIMaxGain.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIMaxGain.Name = "LCIMaxGain"
        Me.LCIMaxGain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIMaxGain.Size = New System.Drawing.Size(110, 39)
        Me.LCIMaxGain.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMaxGain.Text = "Max. Gain [dBi]"
        Me.LCIMaxGain.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIMaxGain.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMaxGain.TextSize = New System.Drawing.Size(73, 13)
        Me.LCIMaxGain.TextToControlDistance = 2
        '
        'LCIDiameter
        '
        Me.LCIDiameter.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIDiameter.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIDiameter.Control = Me.Diameter
        Me.LCIDiameter.CustomizationFormText = "Diameter [m]"
        Me.LCIDiameter.Location = New System.Drawing.Point(297, 0)
        Me.LCIDiameter.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIDiameter.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIDiameter.Name = "LCIDiameter"
        Me.LCIDiameter.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDiameter.Size = New System.Drawing.Size(110, 39)
        Me.LCIDiameter.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDiameter.Text = "Diameter [m]"
        Me.LCIDiameter.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIDiameter.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDiameter.TextSize = New System.Drawing.Size(62, 13)
        Me.LCIDiameter.TextToControlDistance = 2
        '
        'LCIEfficiency
        '
        Me.LCIEfficiency.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIEfficiency.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIEfficiency.Control = Me.Efficiency
        Me.LCIEfficiency.CustomizationFormText = "Efficiency"
        Me.LCIEfficiency.Location = New System.Drawing.Point(407, 0)
        Me.LCIEfficiency.MaxSize = New System.Drawing.Size(110, 39)
        Me.LCIEfficiency.MinSize = New System.Drawing.Size(110, 39)
        Me.LCIEfficiency.Name = "LCIEfficiency"
        Me.LCIEfficiency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIEfficiency.Size = New System.Drawing.Size(110, 39)
        Me.LCIEfficiency.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEfficiency.Text = "Efficiency [%]"
        Me.LCIEfficiency.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIEfficiency.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEfficiency.TextSize = New System.Drawing.Size(68, 13)
        Me.LCIEfficiency.TextToControlDistance = 2
        '
        'SpaceBottomLeft
        '
        Me.SpaceBottomLeft.AllowHotTrack = False
        Me.SpaceBottomLeft.Location = New System.Drawing.Point(0, 0)
        Me.SpaceBottomLeft.MaxSize = New System.Drawing.Size(187, 39)
        Me.SpaceBottomLeft.MinSize = New System.Drawing.Size(77, 39)
        Me.SpaceBottomLeft.Name = "SpaceBottomLeft"
        Me.SpaceBottomLeft.Size = New System.Drawing.Size(187, 39)
        Me.SpaceBottomLeft.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceBottomLeft.TextSize = New System.Drawing.Size(0, 0)
        '
        'SpaceBottomRight
        '
        Me.SpaceBottomRight.AllowHotTrack = False
        Me.SpaceBottomRight.Location = New System.Drawing.Point(517, 0)
        Me.SpaceBottomRight.MaxSize = New System.Drawing.Size(187, 39)
        Me.SpaceBottomRight.MinSize = New System.Drawing.Size(77, 39)
        Me.SpaceBottomRight.Name = "SpaceBottomRight"
        Me.SpaceBottomRight.Size = New System.Drawing.Size(401, 39)
        Me.SpaceBottomRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceBottomRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIOpenUDA
        '
        Me.LCIOpenUDA.Control = Me.OpenUDA
        Me.LCIOpenUDA.CustomizationFormText = "LayoutControlItem6"
        Me.LCIOpenUDA.Location = New System.Drawing.Point(894, 0)
        Me.LCIOpenUDA.Name = "LCIOpenUDA"
        Me.LCIOpenUDA.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCIOpenUDA.Size = New System.Drawing.Size(24, 24)
        Me.LCIOpenUDA.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIOpenUDA.TextVisible = False
        '
        'SpaceItemLeft
        '
        Me.SpaceItemLeft.AllowHotTrack = False
        Me.SpaceItemLeft.Location = New System.Drawing.Point(0, 24)
        Me.SpaceItemLeft.MinSize = New System.Drawing.Size(22, 30)
        Me.SpaceItemLeft.Name = "SpaceItemLeft"
        Me.SpaceItemLeft.Size = New System.Drawing.Size(22, 41)
        Me.SpaceItemLeft.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceItemLeft.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCILF
        '
        Me.LCILF.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCILF.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCILF.Control = Me.LF
        Me.LCILF.CustomizationFormText = "Max. Gain [dB]"
        Me.LCILF.Location = New System.Drawing.Point(569, 24)
        Me.LCILF.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCILF.MinSize = New System.Drawing.Size(109, 41)
        Me.LCILF.Name = "LCILF"
        Me.LCILF.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 4, 2)
        Me.LCILF.Size = New System.Drawing.Size(109, 41)
        Me.LCILF.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILF.Text = "Far Lobe Level [dBi]"
        Me.LCILF.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILF.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILF.TextSize = New System.Drawing.Size(95, 13)
        Me.LCILF.TextToControlDistance = 2
        '
        'SpaceItemRight
        '
        Me.SpaceItemRight.AllowHotTrack = False
        Me.SpaceItemRight.Location = New System.Drawing.Point(896, 24)
        Me.SpaceItemRight.MinSize = New System.Drawing.Size(22, 30)
        Me.SpaceItemRight.Name = "SpaceItemRight"
        Me.SpaceItemRight.Size = New System.Drawing.Size(22, 41)
        Me.SpaceItemRight.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SpaceItemRight.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIZ
        '
        Me.LCIZ.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIZ.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIZ.Control = Me.Z
        Me.LCIZ.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCIZ.Location = New System.Drawing.Point(678, 24)
        Me.LCIZ.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCIZ.MinSize = New System.Drawing.Size(109, 41)
        Me.LCIZ.Name = "LCIZ"
        Me.LCIZ.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 4, 2)
        Me.LCIZ.Size = New System.Drawing.Size(109, 41)
        Me.LCIZ.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIZ.Text = "z"
        Me.LCIZ.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIZ.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIZ.TextSize = New System.Drawing.Size(5, 13)
        Me.LCIZ.TextToControlDistance = 2
        '
        'LCILN
        '
        Me.LCILN.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCILN.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCILN.Control = Me.LN
        Me.LCILN.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCILN.Location = New System.Drawing.Point(240, 24)
        Me.LCILN.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCILN.MinSize = New System.Drawing.Size(110, 41)
        Me.LCILN.Name = "LCILN"
        Me.LCILN.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 1, 4, 2)
        Me.LCILN.Size = New System.Drawing.Size(110, 41)
        Me.LCILN.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILN.Text = "Near Lobe Level [dB]"
        Me.LCILN.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILN.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILN.TextSize = New System.Drawing.Size(100, 13)
        Me.LCILN.TextToControlDistance = 2
        '
        'LCILNCombo
        '
        Me.LCILNCombo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCILNCombo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCILNCombo.Control = Me.LNCombo
        Me.LCILNCombo.Location = New System.Drawing.Point(350, 24)
        Me.LCILNCombo.MaxSize = New System.Drawing.Size(109, 41)
        Me.LCILNCombo.MinSize = New System.Drawing.Size(109, 41)
        Me.LCILNCombo.Name = "LCILNCombo"
        Me.LCILNCombo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 4, 2)
        Me.LCILNCombo.Size = New System.Drawing.Size(109, 41)
        Me.LCILNCombo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILNCombo.Text = "Near Lobe [dB]"
        Me.LCILNCombo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCILNCombo.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCILNCombo.TextSize = New System.Drawing.Size(72, 13)
        Me.LCILNCombo.TextToControlDistance = 2
        '
        'LCISurfaceAcc
        '
        Me.LCISurfaceAcc.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCISurfaceAcc.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCISurfaceAcc.Control = Me.SurfaceAccuracy
        Me.LCISurfaceAcc.CustomizationFormText = "Max. Gain [dBi]"
        Me.LCISurfaceAcc.Location = New System.Drawing.Point(787, 24)
        Me.LCISurfaceAcc.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCISurfaceAcc.MinSize = New System.Drawing.Size(109, 41)
        Me.LCISurfaceAcc.Name = "LCISurfaceAcc"
        Me.LCISurfaceAcc.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 4, 2)
        Me.LCISurfaceAcc.Size = New System.Drawing.Size(109, 41)
        Me.LCISurfaceAcc.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISurfaceAcc.Text = "Surface Accuracy"
        Me.LCISurfaceAcc.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCISurfaceAcc.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISurfaceAcc.TextSize = New System.Drawing.Size(84, 13)
        Me.LCISurfaceAcc.TextToControlDistance = 2
        '
        'LCILabelPointingUDA
        '
        Me.LCILabelPointingUDA.Control = Me.LabelPointingUDA
        Me.LCILabelPointingUDA.Location = New System.Drawing.Point(22, 24)
        Me.LCILabelPointingUDA.Name = "LCILabelPointingUDA"
        Me.LCILabelPointingUDA.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.LCILabelPointingUDA.Size = New System.Drawing.Size(110, 41)
        Me.LCILabelPointingUDA.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabelPointingUDA.TextVisible = False
        '
        'LCISteerableBtn
        '
        Me.LCISteerableBtn.Control = Me.SteerableBtn
        Me.LCISteerableBtn.Location = New System.Drawing.Point(132, 24)
        Me.LCISteerableBtn.Name = "LCISteerableBtn"
        Me.LCISteerableBtn.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 4, 2)
        Me.LCISteerableBtn.Size = New System.Drawing.Size(108, 41)
        Me.LCISteerableBtn.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISteerableBtn.TextVisible = False
        '
        'LCIAcoeff
        '
        Me.LCIAcoeff.Control = Me.ACoefficient
        Me.LCIAcoeff.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIAcoeff.CustomizationFormText = "Max. Gain [dB]"
        Me.LCIAcoeff.Location = New System.Drawing.Point(459, 24)
        Me.LCIAcoeff.MaxSize = New System.Drawing.Size(110, 41)
        Me.LCIAcoeff.MinSize = New System.Drawing.Size(110, 41)
        Me.LCIAcoeff.Name = "LCIAcoeff"
        Me.LCIAcoeff.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 4, 2)
        Me.LCIAcoeff.Size = New System.Drawing.Size(110, 41)
        Me.LCIAcoeff.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAcoeff.Text = "Coefficient A"
        Me.LCIAcoeff.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIAcoeff.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIAcoeff.TextSize = New System.Drawing.Size(62, 13)
        Me.LCIAcoeff.TextToControlDistance = 2
        '
        'AntennaSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 127)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "AntennaSubForm"
        Me.Text = "AntennaSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.LNCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AntennaType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Diameter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Efficiency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurfaceAccuracy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Z.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACoefficient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGAntenna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAntennaType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGAntennaParsStd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMaxGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDiameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEfficiency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceBottomLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceBottomRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIOpenUDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceItemLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpaceItemRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILNCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISurfaceAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabelPointingUDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISteerableBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAcoeff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents AntennaType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCGAntenna As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIAntennaType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MaxGain As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Diameter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Efficiency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SurfaceAccuracy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIMaxGain As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDiameter As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEfficiency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGAntennaParsStd As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents OpenUDA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIOpenUDA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SpaceBottomLeft As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SpaceBottomRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents Z As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LNCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SpaceItemLeft As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCILF As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SpaceItemRight As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIZ As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILNCombo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISurfaceAcc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelPointingUDA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCILabelPointingUDA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SteerableBtn As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCISteerableBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ACoefficient As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIAcoeff As DevExpress.XtraLayout.LayoutControlItem
End Class
