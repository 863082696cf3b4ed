<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtSatDynSubForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExtSatDynSubForm))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.LoadButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ExternalFile = New DevExpress.XtraEditors.TextEdit()
        Me.OrbitPoints = New DevExpress.XtraEditors.TextEdit()
        Me.Duration = New DevExpress.XtraEditors.TextEdit()
        Me.EpochTime = New DevExpress.XtraEditors.TextEdit()
        Me.TimeStep = New DevExpress.XtraEditors.TextEdit()
        Me.EpochDate = New DevExpress.XtraEditors.DateEdit()
        Me.ID = New DevExpress.XtraEditors.TextEdit()
        Me.MinimumRange = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroupMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCGExternal = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILoad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIExternalFile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPoints = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISimDuration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEpochTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMinRange = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl.SuspendLayout()
        CType(Me.ExternalFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrbitPoints.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Duration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimumRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGExternal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIExternalFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISimDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMinRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl
        '
        Me.LayoutControl.Controls.Add(Me.LoadButton)
        Me.LayoutControl.Controls.Add(Me.ExternalFile)
        Me.LayoutControl.Controls.Add(Me.OrbitPoints)
        Me.LayoutControl.Controls.Add(Me.Duration)
        Me.LayoutControl.Controls.Add(Me.EpochTime)
        Me.LayoutControl.Controls.Add(Me.TimeStep)
        Me.LayoutControl.Controls.Add(Me.EpochDate)
        Me.LayoutControl.Controls.Add(Me.ID)
        Me.LayoutControl.Controls.Add(Me.MinimumRange)
        Me.LayoutControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl.Name = "LayoutControl"
        Me.LayoutControl.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(345, 322, 450, 400)
        Me.LayoutControl.Root = Me.LayoutControlGroupMain
        Me.LayoutControl.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControl.TabIndex = 0
        Me.LayoutControl.Text = "LayoutControl"
        '
        'LoadButton
        '
        Me.LoadButton.AllowFocus = False
        Me.LoadButton.Appearance.BackColor = System.Drawing.Color.White
        Me.LoadButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.LoadButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LoadButton.Appearance.Options.UseBackColor = True
        Me.LoadButton.Appearance.Options.UseBorderColor = True
        Me.LoadButton.Appearance.Options.UseForeColor = True
        Me.LoadButton.AppearanceHovered.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LoadButton.AppearanceHovered.Options.UseForeColor = True
        Me.LoadButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LoadButton.ImageOptions.Image = CType(resources.GetObject("LoadButton.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.LoadButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.LoadButton.Location = New System.Drawing.Point(5, 22)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(63, 41)
        Me.LoadButton.StyleController = Me.LayoutControl
        Me.LoadButton.TabIndex = 23
        '
        'ExternalFile
        '
        Me.ExternalFile.Location = New System.Drawing.Point(75, 40)
        Me.ExternalFile.Name = "ExternalFile"
        Me.ExternalFile.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ExternalFile.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ExternalFile.Properties.Appearance.Options.UseBackColor = True
        Me.ExternalFile.Properties.Appearance.Options.UseBorderColor = True
        Me.ExternalFile.Properties.Appearance.Options.UseTextOptions = True
        Me.ExternalFile.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ExternalFile.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExternalFile.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ExternalFile.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ExternalFile.Properties.ReadOnly = True
        Me.ExternalFile.Size = New System.Drawing.Size(287, 20)
        Me.ExternalFile.StyleController = Me.LayoutControl
        Me.ExternalFile.TabIndex = 17
        '
        'OrbitPoints
        '
        Me.OrbitPoints.Enabled = False
        Me.OrbitPoints.Location = New System.Drawing.Point(8, 140)
        Me.OrbitPoints.Name = "OrbitPoints"
        Me.OrbitPoints.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.OrbitPoints.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.OrbitPoints.Properties.Appearance.Options.UseBackColor = True
        Me.OrbitPoints.Properties.Appearance.Options.UseBorderColor = True
        Me.OrbitPoints.Properties.Appearance.Options.UseTextOptions = True
        Me.OrbitPoints.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.OrbitPoints.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.OrbitPoints.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.SlateGray
        Me.OrbitPoints.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gray
        Me.OrbitPoints.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.OrbitPoints.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.OrbitPoints.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.OrbitPoints.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrbitPoints.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.OrbitPoints.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.OrbitPoints.Properties.ReadOnly = True
        Me.OrbitPoints.Size = New System.Drawing.Size(151, 20)
        Me.OrbitPoints.StyleController = Me.LayoutControl
        Me.OrbitPoints.TabIndex = 20
        '
        'Duration
        '
        Me.Duration.Enabled = False
        Me.Duration.Location = New System.Drawing.Point(169, 140)
        Me.Duration.Name = "Duration"
        Me.Duration.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Duration.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Duration.Properties.Appearance.Options.UseBackColor = True
        Me.Duration.Properties.Appearance.Options.UseBorderColor = True
        Me.Duration.Properties.Appearance.Options.UseTextOptions = True
        Me.Duration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Duration.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.Duration.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.SlateGray
        Me.Duration.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gray
        Me.Duration.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.Duration.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.Duration.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.Duration.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Duration.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Duration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Duration.Properties.ReadOnly = True
        Me.Duration.Size = New System.Drawing.Size(152, 20)
        Me.Duration.StyleController = Me.LayoutControl
        Me.Duration.TabIndex = 18
        '
        'EpochTime
        '
        Me.EpochTime.Location = New System.Drawing.Point(331, 95)
        Me.EpochTime.Name = "EpochTime"
        Me.EpochTime.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochTime.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochTime.Properties.Appearance.Options.UseBackColor = True
        Me.EpochTime.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochTime.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpochTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EpochTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.EpochTime.Size = New System.Drawing.Size(151, 20)
        Me.EpochTime.StyleController = Me.LayoutControl
        Me.EpochTime.TabIndex = 21
        '
        'TimeStep
        '
        Me.TimeStep.Enabled = False
        Me.TimeStep.Location = New System.Drawing.Point(331, 140)
        Me.TimeStep.Name = "TimeStep"
        Me.TimeStep.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TimeStep.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TimeStep.Properties.Appearance.Options.UseBackColor = True
        Me.TimeStep.Properties.Appearance.Options.UseBorderColor = True
        Me.TimeStep.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeStep.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TimeStep.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.TimeStep.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.SlateGray
        Me.TimeStep.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gray
        Me.TimeStep.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TimeStep.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.TimeStep.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TimeStep.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TimeStep.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TimeStep.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TimeStep.Properties.ReadOnly = True
        Me.TimeStep.Size = New System.Drawing.Size(151, 20)
        Me.TimeStep.StyleController = Me.LayoutControl
        Me.TimeStep.TabIndex = 19
        '
        'EpochDate
        '
        Me.EpochDate.EditValue = Nothing
        Me.EpochDate.Location = New System.Drawing.Point(169, 95)
        Me.EpochDate.Name = "EpochDate"
        Me.EpochDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EpochDate.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.EpochDate.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EpochDate.Properties.Appearance.Options.UseBackColor = True
        Me.EpochDate.Properties.Appearance.Options.UseBorderColor = True
        Me.EpochDate.Properties.Appearance.Options.UseForeColor = True
        Me.EpochDate.Properties.Appearance.Options.UseTextOptions = True
        Me.EpochDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EpochDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpochDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EpochDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.Gainsboro
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.EpochDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.EpochDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EpochDate.Properties.DisplayFormat.FormatString = ""
        Me.EpochDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.EpochDate.Properties.EditFormat.FormatString = ""
        Me.EpochDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.EpochDate.Properties.Mask.EditMask = ""
        Me.EpochDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.EpochDate.Size = New System.Drawing.Size(152, 20)
        Me.EpochDate.StyleController = Me.LayoutControl
        Me.EpochDate.TabIndex = 22
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(8, 95)
        Me.ID.Name = "ID"
        Me.ID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ID.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ID.Properties.Appearance.Options.UseBackColor = True
        Me.ID.Properties.Appearance.Options.UseBorderColor = True
        Me.ID.Properties.Appearance.Options.UseTextOptions = True
        Me.ID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ID.Size = New System.Drawing.Size(151, 20)
        Me.ID.StyleController = Me.LayoutControl
        Me.ID.TabIndex = 17
        '
        'MinimumRange
        '
        Me.MinimumRange.Location = New System.Drawing.Point(372, 40)
        Me.MinimumRange.Name = "MinimumRange"
        Me.MinimumRange.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MinimumRange.Properties.Appearance.BackColor2 = System.Drawing.Color.LightSlateGray
        Me.MinimumRange.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MinimumRange.Properties.Appearance.Options.UseBackColor = True
        Me.MinimumRange.Properties.Appearance.Options.UseBorderColor = True
        Me.MinimumRange.Properties.Appearance.Options.UseTextOptions = True
        Me.MinimumRange.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MinimumRange.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MinimumRange.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.SlateGray
        Me.MinimumRange.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MinimumRange.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MinimumRange.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MinimumRange.Size = New System.Drawing.Size(110, 20)
        Me.MinimumRange.StyleController = Me.LayoutControl
        Me.MinimumRange.TabIndex = 17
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
        Me.LayoutControlGroupMain.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroupMain.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroupMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroupMain.GroupBordersVisible = False
        Me.LayoutControlGroupMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCGExternal})
        Me.LayoutControlGroupMain.Name = "Root"
        Me.LayoutControlGroupMain.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroupMain.Size = New System.Drawing.Size(490, 190)
        Me.LayoutControlGroupMain.TextVisible = False
        '
        'LCGExternal
        '
        Me.LCGExternal.CustomizationFormText = "Dynamics"
        Me.LCGExternal.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILoad, Me.LCIExternalFile, Me.LCIPoints, Me.LCISimDuration, Me.LCIStep, Me.LCIID, Me.LCIEpochDate, Me.LCIEpochTime, Me.LCIMinRange, Me.EmptySpaceItem1, Me.EmptySpaceItem2})
        Me.LCGExternal.Location = New System.Drawing.Point(0, 0)
        Me.LCGExternal.Name = "LCGExternal"
        Me.LCGExternal.OptionsItemText.TextToControlDistance = 5
        Me.LCGExternal.Size = New System.Drawing.Size(490, 190)
        Me.LCGExternal.Text = "Spacecraft Dynamics"
        '
        'LCILoad
        '
        Me.LCILoad.Control = Me.LoadButton
        Me.LCILoad.CustomizationFormText = "LayoutControlItem1"
        Me.LCILoad.Location = New System.Drawing.Point(0, 0)
        Me.LCILoad.MinSize = New System.Drawing.Size(1, 24)
        Me.LCILoad.Name = "LCILoad"
        Me.LCILoad.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILoad.Size = New System.Drawing.Size(67, 45)
        Me.LCILoad.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILoad.Text = "LayoutControlItem1"
        Me.LCILoad.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILoad.TextVisible = False
        '
        'LCIExternalFile
        '
        Me.LCIExternalFile.Control = Me.ExternalFile
        Me.LCIExternalFile.CustomizationFormText = "External Spacecraft File"
        Me.LCIExternalFile.Location = New System.Drawing.Point(67, 0)
        Me.LCIExternalFile.MaxSize = New System.Drawing.Size(297, 45)
        Me.LCIExternalFile.MinSize = New System.Drawing.Size(297, 45)
        Me.LCIExternalFile.Name = "LCIExternalFile"
        Me.LCIExternalFile.Size = New System.Drawing.Size(297, 45)
        Me.LCIExternalFile.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIExternalFile.Text = "External Spacecraft File"
        Me.LCIExternalFile.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIExternalFile.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIPoints
        '
        Me.LCIPoints.Control = Me.OrbitPoints
        Me.LCIPoints.CustomizationFormText = "Number of orbit points"
        Me.LCIPoints.Location = New System.Drawing.Point(0, 100)
        Me.LCIPoints.Name = "LCIPoints"
        Me.LCIPoints.Size = New System.Drawing.Size(161, 45)
        Me.LCIPoints.Text = "Number of orbit points"
        Me.LCIPoints.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIPoints.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCISimDuration
        '
        Me.LCISimDuration.Control = Me.Duration
        Me.LCISimDuration.CustomizationFormText = "Simulation Duration [h]"
        Me.LCISimDuration.Location = New System.Drawing.Point(161, 100)
        Me.LCISimDuration.Name = "LCISimDuration"
        Me.LCISimDuration.Size = New System.Drawing.Size(162, 45)
        Me.LCISimDuration.Text = "Simulation Duration [h]"
        Me.LCISimDuration.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISimDuration.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIStep
        '
        Me.LCIStep.Control = Me.TimeStep
        Me.LCIStep.CustomizationFormText = "Time Step [s]"
        Me.LCIStep.Location = New System.Drawing.Point(323, 100)
        Me.LCIStep.Name = "LCIStep"
        Me.LCIStep.Size = New System.Drawing.Size(161, 45)
        Me.LCIStep.Text = "Time Step [s]"
        Me.LCIStep.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIStep.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIID
        '
        Me.LCIID.Control = Me.ID
        Me.LCIID.CustomizationFormText = "External Spacecraft File"
        Me.LCIID.Location = New System.Drawing.Point(0, 55)
        Me.LCIID.MaxSize = New System.Drawing.Size(297, 45)
        Me.LCIID.MinSize = New System.Drawing.Size(100, 45)
        Me.LCIID.Name = "LCIID"
        Me.LCIID.Size = New System.Drawing.Size(161, 45)
        Me.LCIID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIID.Text = "ID"
        Me.LCIID.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIID.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIEpochDate
        '
        Me.LCIEpochDate.Control = Me.EpochDate
        Me.LCIEpochDate.CustomizationFormText = "Epoch Date"
        Me.LCIEpochDate.Location = New System.Drawing.Point(161, 55)
        Me.LCIEpochDate.Name = "LCIEpochDate"
        Me.LCIEpochDate.Size = New System.Drawing.Size(162, 45)
        Me.LCIEpochDate.Text = "Epoch Date"
        Me.LCIEpochDate.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochDate.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIEpochTime
        '
        Me.LCIEpochTime.Control = Me.EpochTime
        Me.LCIEpochTime.CustomizationFormText = "Epoch Time"
        Me.LCIEpochTime.Location = New System.Drawing.Point(323, 55)
        Me.LCIEpochTime.Name = "LCIEpochTime"
        Me.LCIEpochTime.Size = New System.Drawing.Size(161, 45)
        Me.LCIEpochTime.Text = "Epoch Time"
        Me.LCIEpochTime.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIEpochTime.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIMinRange
        '
        Me.LCIMinRange.Control = Me.MinimumRange
        Me.LCIMinRange.CustomizationFormText = "Latitude [deg]"
        Me.LCIMinRange.Location = New System.Drawing.Point(364, 0)
        Me.LCIMinRange.MaxSize = New System.Drawing.Size(120, 0)
        Me.LCIMinRange.MinSize = New System.Drawing.Size(120, 39)
        Me.LCIMinRange.Name = "LCIMinRange"
        Me.LCIMinRange.Size = New System.Drawing.Size(120, 45)
        Me.LCIMinRange.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMinRange.Text = "Minimum Range [km]"
        Me.LCIMinRange.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LCIMinRange.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIMinRange.TextSize = New System.Drawing.Size(98, 13)
        Me.LCIMinRange.TextToControlDistance = 2
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 145)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(484, 22)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(484, 22)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(484, 22)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 45)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(484, 10)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(484, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(484, 10)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'ExtSatDynSubForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 190)
        Me.Controls.Add(Me.LayoutControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ExtSatDynSubForm"
        Me.Text = "ExtSatDynSubForm"
        CType(Me.LayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl.ResumeLayout(False)
        CType(Me.ExternalFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrbitPoints.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Duration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EpochDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimumRange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGExternal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIExternalFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISimDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEpochTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMinRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroupMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LoadButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ExternalFile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OrbitPoints As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Duration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EpochTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TimeStep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCGExternal As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCILoad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIExternalFile As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPoints As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISimDuration As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEpochTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EpochDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MinimumRange As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIMinRange As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
