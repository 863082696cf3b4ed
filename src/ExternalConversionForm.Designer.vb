<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExternalConversionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExternalConversionForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.MaximumDuration = New DevExpress.XtraEditors.TextEdit()
        Me.InterpolationSteps = New DevExpress.XtraEditors.TextEdit()
        Me.NewName = New DevExpress.XtraEditors.TextEdit()
        Me.LoadButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ExternalFile = New DevExpress.XtraEditors.TextEdit()
        Me.OrbitPoints = New DevExpress.XtraEditors.TextEdit()
        Me.Duration = New DevExpress.XtraEditors.TextEdit()
        Me.TimeStep = New DevExpress.XtraEditors.TextEdit()
        Me.InterpolateButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCILoad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIExternalFile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIInterpolationStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDuration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINewName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPoints = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISimDuration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIManual = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIClose = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.MaximumDuration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterpolationSteps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExternalFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrbitPoints.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Duration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIExternalFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIInterpolationStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINewName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISimDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIManual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.MaximumDuration)
        Me.LayoutControl1.Controls.Add(Me.InterpolationSteps)
        Me.LayoutControl1.Controls.Add(Me.NewName)
        Me.LayoutControl1.Controls.Add(Me.LoadButton)
        Me.LayoutControl1.Controls.Add(Me.ExternalFile)
        Me.LayoutControl1.Controls.Add(Me.OrbitPoints)
        Me.LayoutControl1.Controls.Add(Me.Duration)
        Me.LayoutControl1.Controls.Add(Me.TimeStep)
        Me.LayoutControl1.Controls.Add(Me.InterpolateButton)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(366, 258)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'MaximumDuration
        '
        Me.MaximumDuration.EditValue = ""
        Me.MaximumDuration.Location = New System.Drawing.Point(185, 149)
        Me.MaximumDuration.Name = "MaximumDuration"
        Me.MaximumDuration.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.MaximumDuration.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.MaximumDuration.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.MaximumDuration.Properties.Appearance.Options.UseBackColor = True
        Me.MaximumDuration.Properties.Appearance.Options.UseBorderColor = True
        Me.MaximumDuration.Properties.Appearance.Options.UseForeColor = True
        Me.MaximumDuration.Properties.Appearance.Options.UseTextOptions = True
        Me.MaximumDuration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MaximumDuration.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaximumDuration.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MaximumDuration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.MaximumDuration.Size = New System.Drawing.Size(175, 20)
        Me.MaximumDuration.StyleController = Me.LayoutControl1
        Me.MaximumDuration.TabIndex = 7
        '
        'InterpolationSteps
        '
        Me.InterpolationSteps.EditValue = ""
        Me.InterpolationSteps.Location = New System.Drawing.Point(6, 149)
        Me.InterpolationSteps.Name = "InterpolationSteps"
        Me.InterpolationSteps.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.InterpolationSteps.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.InterpolationSteps.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.InterpolationSteps.Properties.Appearance.Options.UseBackColor = True
        Me.InterpolationSteps.Properties.Appearance.Options.UseBorderColor = True
        Me.InterpolationSteps.Properties.Appearance.Options.UseForeColor = True
        Me.InterpolationSteps.Properties.Appearance.Options.UseTextOptions = True
        Me.InterpolationSteps.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.InterpolationSteps.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InterpolationSteps.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.InterpolationSteps.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.InterpolationSteps.Size = New System.Drawing.Size(175, 20)
        Me.InterpolationSteps.StyleController = Me.LayoutControl1
        Me.InterpolationSteps.TabIndex = 7
        '
        'NewName
        '
        Me.NewName.EditValue = ""
        Me.NewName.Location = New System.Drawing.Point(6, 107)
        Me.NewName.Name = "NewName"
        Me.NewName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NewName.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.NewName.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.NewName.Properties.Appearance.Options.UseBackColor = True
        Me.NewName.Properties.Appearance.Options.UseBorderColor = True
        Me.NewName.Properties.Appearance.Options.UseForeColor = True
        Me.NewName.Properties.Appearance.Options.UseTextOptions = True
        Me.NewName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NewName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NewName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NewName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.NewName.Size = New System.Drawing.Size(354, 20)
        Me.NewName.StyleController = Me.LayoutControl1
        Me.NewName.TabIndex = 7
        '
        'LoadButton
        '
        Me.LoadButton.AllowFocus = False
        Me.LoadButton.Appearance.BackColor = System.Drawing.Color.White
        Me.LoadButton.Appearance.BorderColor = System.Drawing.Color.Snow
        Me.LoadButton.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LoadButton.Appearance.Options.UseBackColor = True
        Me.LoadButton.Appearance.Options.UseBorderColor = True
        Me.LoadButton.Appearance.Options.UseForeColor = True
        Me.LoadButton.AppearanceHovered.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LoadButton.AppearanceHovered.Options.UseForeColor = True
        Me.LoadButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.LoadButton.ImageOptions.Image = CType(resources.GetObject("LoadButton.ImageOptions.Image"), System.Drawing.Image)
        Me.LoadButton.ImageOptions.ImageUri.Uri = "Open;GrayScaled"
        Me.LoadButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.LoadButton.Location = New System.Drawing.Point(6, 6)
        Me.LoadButton.MaximumSize = New System.Drawing.Size(0, 20)
        Me.LoadButton.MinimumSize = New System.Drawing.Size(0, 20)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(39, 20)
        Me.LoadButton.StyleController = Me.LayoutControl1
        Me.LoadButton.TabIndex = 23
        '
        'ExternalFile
        '
        Me.ExternalFile.Location = New System.Drawing.Point(168, 6)
        Me.ExternalFile.Name = "ExternalFile"
        Me.ExternalFile.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ExternalFile.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ExternalFile.Properties.Appearance.Options.UseBackColor = True
        Me.ExternalFile.Properties.Appearance.Options.UseBorderColor = True
        Me.ExternalFile.Properties.Appearance.Options.UseTextOptions = True
        Me.ExternalFile.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ExternalFile.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExternalFile.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ExternalFile.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ExternalFile.Properties.ReadOnly = True
        Me.ExternalFile.Size = New System.Drawing.Size(192, 20)
        Me.ExternalFile.StyleController = Me.LayoutControl1
        Me.ExternalFile.TabIndex = 17
        '
        'OrbitPoints
        '
        Me.OrbitPoints.Location = New System.Drawing.Point(125, 48)
        Me.OrbitPoints.Name = "OrbitPoints"
        Me.OrbitPoints.Properties.AllowFocused = False
        Me.OrbitPoints.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.OrbitPoints.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.OrbitPoints.Properties.Appearance.Options.UseBackColor = True
        Me.OrbitPoints.Properties.Appearance.Options.UseBorderColor = True
        Me.OrbitPoints.Properties.Appearance.Options.UseTextOptions = True
        Me.OrbitPoints.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.OrbitPoints.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OrbitPoints.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.OrbitPoints.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.OrbitPoints.Properties.ReadOnly = True
        Me.OrbitPoints.Size = New System.Drawing.Size(116, 20)
        Me.OrbitPoints.StyleController = Me.LayoutControl1
        Me.OrbitPoints.TabIndex = 20
        '
        'Duration
        '
        Me.Duration.Location = New System.Drawing.Point(245, 48)
        Me.Duration.Name = "Duration"
        Me.Duration.Properties.AllowFocused = False
        Me.Duration.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Duration.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Duration.Properties.Appearance.Options.UseBackColor = True
        Me.Duration.Properties.Appearance.Options.UseBorderColor = True
        Me.Duration.Properties.Appearance.Options.UseTextOptions = True
        Me.Duration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Duration.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Duration.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Duration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.Duration.Properties.ReadOnly = True
        Me.Duration.Size = New System.Drawing.Size(115, 20)
        Me.Duration.StyleController = Me.LayoutControl1
        Me.Duration.TabIndex = 18
        '
        'TimeStep
        '
        Me.TimeStep.Location = New System.Drawing.Point(6, 48)
        Me.TimeStep.Name = "TimeStep"
        Me.TimeStep.Properties.AllowFocused = False
        Me.TimeStep.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TimeStep.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.TimeStep.Properties.Appearance.Options.UseBackColor = True
        Me.TimeStep.Properties.Appearance.Options.UseBorderColor = True
        Me.TimeStep.Properties.Appearance.Options.UseTextOptions = True
        Me.TimeStep.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TimeStep.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TimeStep.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TimeStep.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TimeStep.Properties.ReadOnly = True
        Me.TimeStep.Size = New System.Drawing.Size(115, 20)
        Me.TimeStep.StyleController = Me.LayoutControl1
        Me.TimeStep.TabIndex = 19
        '
        'InterpolateButton
        '
        Me.InterpolateButton.AllowFocus = False
        Me.InterpolateButton.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.InterpolateButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.InterpolateButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterpolateButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.InterpolateButton.Appearance.Options.UseBackColor = True
        Me.InterpolateButton.Appearance.Options.UseBorderColor = True
        Me.InterpolateButton.Appearance.Options.UseFont = True
        Me.InterpolateButton.Appearance.Options.UseForeColor = True
        Me.InterpolateButton.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.InterpolateButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.InterpolateButton.AppearanceHovered.Options.UseBackColor = True
        Me.InterpolateButton.AppearanceHovered.Options.UseForeColor = True
        Me.InterpolateButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InterpolateButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.InterpolateButton.ImageOptions.Image = CType(resources.GetObject("InterpolateButton.ImageOptions.Image"), System.Drawing.Image)
        Me.InterpolateButton.ImageOptions.ImageUri.Uri = "Backward;GrayScaled"
        Me.InterpolateButton.Location = New System.Drawing.Point(6, 173)
        Me.InterpolateButton.MinimumSize = New System.Drawing.Size(0, 35)
        Me.InterpolateButton.Name = "InterpolateButton"
        Me.InterpolateButton.Size = New System.Drawing.Size(354, 35)
        Me.InterpolateButton.StyleController = Me.LayoutControl1
        Me.InterpolateButton.TabIndex = 24
        Me.InterpolateButton.Text = "INTERPOLATE"
        '
        'CloseButton
        '
        Me.CloseButton.AllowFocus = False
        Me.CloseButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CloseButton.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CloseButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Appearance.Options.UseBackColor = True
        Me.CloseButton.Appearance.Options.UseBorderColor = True
        Me.CloseButton.Appearance.Options.UseFont = True
        Me.CloseButton.Appearance.Options.UseForeColor = True
        Me.CloseButton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CloseButton.AppearanceHovered.Options.UseBackColor = True
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.CloseButton.ImageOptions.Image = CType(resources.GetObject("CloseButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(6, 230)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(354, 22)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "CLOSE"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCILoad, Me.LCIExternalFile, Me.LCIInterpolationStep, Me.LCIDuration, Me.LCINewName, Me.LCIStep, Me.LCIPoints, Me.LCISimDuration, Me.EmptySpaceItem1, Me.LCIManual, Me.LCIClose, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 4)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(366, 258)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCILoad
        '
        Me.LCILoad.Control = Me.LoadButton
        Me.LCILoad.CustomizationFormText = "LayoutControlItem1"
        Me.LCILoad.Location = New System.Drawing.Point(0, 0)
        Me.LCILoad.MaxSize = New System.Drawing.Size(0, 24)
        Me.LCILoad.MinSize = New System.Drawing.Size(1, 24)
        Me.LCILoad.Name = "LCILoad"
        Me.LCILoad.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCILoad.Size = New System.Drawing.Size(43, 24)
        Me.LCILoad.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCILoad.Text = "LayoutControlItem1"
        Me.LCILoad.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILoad.TextVisible = False
        '
        'LCIExternalFile
        '
        Me.LCIExternalFile.Control = Me.ExternalFile
        Me.LCIExternalFile.CustomizationFormText = "External Spacecraft File"
        Me.LCIExternalFile.Location = New System.Drawing.Point(43, 0)
        Me.LCIExternalFile.MaxSize = New System.Drawing.Size(315, 24)
        Me.LCIExternalFile.MinSize = New System.Drawing.Size(315, 1)
        Me.LCIExternalFile.Name = "LCIExternalFile"
        Me.LCIExternalFile.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIExternalFile.Size = New System.Drawing.Size(315, 24)
        Me.LCIExternalFile.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIExternalFile.Text = "External Spacecraft File"
        Me.LCIExternalFile.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIInterpolationStep
        '
        Me.LCIInterpolationStep.Control = Me.InterpolationSteps
        Me.LCIInterpolationStep.CustomizationFormText = "Duration"
        Me.LCIInterpolationStep.Location = New System.Drawing.Point(0, 125)
        Me.LCIInterpolationStep.Name = "LCIInterpolationStep"
        Me.LCIInterpolationStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIInterpolationStep.Size = New System.Drawing.Size(179, 42)
        Me.LCIInterpolationStep.Text = "Interpolation Factor"
        Me.LCIInterpolationStep.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIInterpolationStep.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIDuration
        '
        Me.LCIDuration.Control = Me.MaximumDuration
        Me.LCIDuration.CustomizationFormText = "Duration"
        Me.LCIDuration.Location = New System.Drawing.Point(179, 125)
        Me.LCIDuration.Name = "LCIDuration"
        Me.LCIDuration.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDuration.Size = New System.Drawing.Size(179, 42)
        Me.LCIDuration.Text = "Duration [h]"
        Me.LCIDuration.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIDuration.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCINewName
        '
        Me.LCINewName.Control = Me.NewName
        Me.LCINewName.CustomizationFormText = "Duration"
        Me.LCINewName.Location = New System.Drawing.Point(0, 83)
        Me.LCINewName.Name = "LCINewName"
        Me.LCINewName.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINewName.Size = New System.Drawing.Size(358, 42)
        Me.LCINewName.Text = "New External Filename"
        Me.LCINewName.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCINewName.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIStep
        '
        Me.LCIStep.Control = Me.TimeStep
        Me.LCIStep.CustomizationFormText = "Time Step"
        Me.LCIStep.Location = New System.Drawing.Point(0, 24)
        Me.LCIStep.Name = "LCIStep"
        Me.LCIStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIStep.Size = New System.Drawing.Size(119, 42)
        Me.LCIStep.Text = "Time Step [s]"
        Me.LCIStep.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIStep.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCIPoints
        '
        Me.LCIPoints.Control = Me.OrbitPoints
        Me.LCIPoints.CustomizationFormText = "Number of orbit points"
        Me.LCIPoints.Location = New System.Drawing.Point(119, 24)
        Me.LCIPoints.Name = "LCIPoints"
        Me.LCIPoints.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPoints.Size = New System.Drawing.Size(120, 42)
        Me.LCIPoints.Text = "Number of orbit points"
        Me.LCIPoints.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIPoints.TextSize = New System.Drawing.Size(114, 13)
        '
        'LCISimDuration
        '
        Me.LCISimDuration.Control = Me.Duration
        Me.LCISimDuration.CustomizationFormText = "Simulation Duration"
        Me.LCISimDuration.Location = New System.Drawing.Point(239, 24)
        Me.LCISimDuration.Name = "LCISimDuration"
        Me.LCISimDuration.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISimDuration.Size = New System.Drawing.Size(119, 42)
        Me.LCISimDuration.Text = "Duration [h]"
        Me.LCISimDuration.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISimDuration.TextSize = New System.Drawing.Size(114, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 66)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(358, 17)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIManual
        '
        Me.LCIManual.Control = Me.InterpolateButton
        Me.LCIManual.CustomizationFormText = "LCIManual"
        Me.LCIManual.Location = New System.Drawing.Point(0, 167)
        Me.LCIManual.MinSize = New System.Drawing.Size(1, 39)
        Me.LCIManual.Name = "LCIManual"
        Me.LCIManual.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIManual.Size = New System.Drawing.Size(358, 39)
        Me.LCIManual.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIManual.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIManual.TextVisible = False
        '
        'LCIClose
        '
        Me.LCIClose.Control = Me.CloseButton
        Me.LCIClose.CustomizationFormText = "LayoutControlItem2"
        Me.LCIClose.Location = New System.Drawing.Point(0, 224)
        Me.LCIClose.Name = "LCIClose"
        Me.LCIClose.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIClose.Size = New System.Drawing.Size(358, 26)
        Me.LCIClose.Text = "LayoutControlItem2"
        Me.LCIClose.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIClose.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 206)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(358, 18)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'ExternalConversionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 258)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ExternalConversionForm"
        Me.Text = "External File Conversion"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.MaximumDuration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterpolationSteps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExternalFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrbitPoints.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Duration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeStep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIExternalFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIInterpolationStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINewName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISimDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIManual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents MaximumDuration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents InterpolationSteps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NewName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDuration As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIInterpolationStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINewName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LoadButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ExternalFile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCILoad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIExternalFile As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents OrbitPoints As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Duration As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TimeStep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPoints As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISimDuration As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents InterpolateButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIManual As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
