Partial Class DataStorageForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataStorageForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Elevation = New DevExpress.XtraEditors.SimpleButton()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.StoreTXT = New DevExpress.XtraEditors.CheckButton()
        Me.ElevationVTVR = New DevExpress.XtraEditors.CheckButton()
        Me.AngleGainVTVR = New DevExpress.XtraEditors.CheckButton()
        Me.RangeVTVR = New DevExpress.XtraEditors.CheckButton()
        Me.PositionVTVR = New DevExpress.XtraEditors.CheckButton()
        Me.LinkBudgetVTVR = New DevExpress.XtraEditors.CheckButton()
        Me.PositionITIR = New DevExpress.XtraEditors.CheckButton()
        Me.ElevationITVR = New DevExpress.XtraEditors.CheckButton()
        Me.LinkBudgetITVR = New DevExpress.XtraEditors.CheckButton()
        Me.AngleGainITVR = New DevExpress.XtraEditors.CheckButton()
        Me.PositionITVR = New DevExpress.XtraEditors.CheckButton()
        Me.RangeITVR = New DevExpress.XtraEditors.CheckButton()
        Me.AngleAndGain = New DevExpress.XtraEditors.SimpleButton()
        Me.LinkBudget = New DevExpress.XtraEditors.SimpleButton()
        Me.RangeAndDoppler = New DevExpress.XtraEditors.SimpleButton()
        Me.Position = New DevExpress.XtraEditors.SimpleButton()
        Me.VTVR = New DevExpress.XtraEditors.SimpleButton()
        Me.ITIR = New DevExpress.XtraEditors.SimpleButton()
        Me.ITVR = New DevExpress.XtraEditors.SimpleButton()
        Me.ITGainHistogram = New DevExpress.XtraEditors.CheckButton()
        Me.ResolutionGain = New DevExpress.XtraEditors.TextEdit()
        Me.VictimElevation = New DevExpress.XtraEditors.CheckButton()
        Me.ResolutionElevation = New DevExpress.XtraEditors.TextEdit()
        Me.ElevationITIR = New DevExpress.XtraEditors.CheckButton()
        Me.PFDvsElevationPlot = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LCGMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGparameters = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIElevation1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevation2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevation3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevationVTVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevationITIR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevationITVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIAngleGainITVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILinkBudgetITVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPositionITVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStoreElevation5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevationVTVR3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPositionITIR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevationVTVR2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILinkBudget = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILinkBudgetVTVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngleGainVTVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAngleGain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRangeDoppler = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIPosition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRangeITVR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIResolution = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevationVTVR1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevationVTVR5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevationVTVR4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIResolution1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ResolutionGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResolutionElevation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGparameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevation1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevation2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevation3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevationVTVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevationITIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevationITVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngleGainITVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkBudgetITVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPositionITVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStoreElevation5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevationVTVR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPositionITIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevationVTVR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILinkBudgetVTVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngleGainVTVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAngleGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRangeDoppler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRangeITVR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIResolution, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevationVTVR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevationVTVR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevationVTVR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIResolution1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.Elevation)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Controls.Add(Me.StoreTXT)
        Me.LayoutControl1.Controls.Add(Me.ElevationVTVR)
        Me.LayoutControl1.Controls.Add(Me.AngleGainVTVR)
        Me.LayoutControl1.Controls.Add(Me.RangeVTVR)
        Me.LayoutControl1.Controls.Add(Me.PositionVTVR)
        Me.LayoutControl1.Controls.Add(Me.LinkBudgetVTVR)
        Me.LayoutControl1.Controls.Add(Me.PositionITIR)
        Me.LayoutControl1.Controls.Add(Me.ElevationITVR)
        Me.LayoutControl1.Controls.Add(Me.LinkBudgetITVR)
        Me.LayoutControl1.Controls.Add(Me.AngleGainITVR)
        Me.LayoutControl1.Controls.Add(Me.PositionITVR)
        Me.LayoutControl1.Controls.Add(Me.RangeITVR)
        Me.LayoutControl1.Controls.Add(Me.AngleAndGain)
        Me.LayoutControl1.Controls.Add(Me.LinkBudget)
        Me.LayoutControl1.Controls.Add(Me.RangeAndDoppler)
        Me.LayoutControl1.Controls.Add(Me.Position)
        Me.LayoutControl1.Controls.Add(Me.VTVR)
        Me.LayoutControl1.Controls.Add(Me.ITIR)
        Me.LayoutControl1.Controls.Add(Me.ITVR)
        Me.LayoutControl1.Controls.Add(Me.ITGainHistogram)
        Me.LayoutControl1.Controls.Add(Me.ResolutionGain)
        Me.LayoutControl1.Controls.Add(Me.VictimElevation)
        Me.LayoutControl1.Controls.Add(Me.ResolutionElevation)
        Me.LayoutControl1.Controls.Add(Me.ElevationITIR)
        Me.LayoutControl1.Controls.Add(Me.PFDvsElevationPlot)
        Me.LayoutControl1.Controls.Add(Me.LabelControl11)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(705, 515, 650, 183)
        Me.LayoutControl1.Root = Me.LCGMain
        Me.LayoutControl1.Size = New System.Drawing.Size(342, 535)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(0, 18)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(336, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(336, 18)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 22
        Me.LabelControl1.Text = "PARAMETERS STORAGE SELECTION"
        '
        'Elevation
        '
        Me.Elevation.AllowFocus = False
        Me.Elevation.Appearance.BackColor = System.Drawing.Color.White
        Me.Elevation.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Elevation.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Elevation.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Elevation.Appearance.Options.UseBackColor = True
        Me.Elevation.Appearance.Options.UseBorderColor = True
        Me.Elevation.Appearance.Options.UseFont = True
        Me.Elevation.Appearance.Options.UseForeColor = True
        Me.Elevation.Appearance.Options.UseTextOptions = True
        Me.Elevation.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Elevation.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Elevation.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Elevation.AppearanceHovered.Options.UseBackColor = True
        Me.Elevation.AppearanceHovered.Options.UseForeColor = True
        Me.Elevation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Elevation.Location = New System.Drawing.Point(5, 72)
        Me.Elevation.MaximumSize = New System.Drawing.Size(200, 40)
        Me.Elevation.MinimumSize = New System.Drawing.Size(200, 40)
        Me.Elevation.Name = "Elevation"
        Me.Elevation.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.Elevation.Size = New System.Drawing.Size(200, 40)
        Me.Elevation.StyleController = Me.LayoutControl1
        Me.Elevation.TabIndex = 21
        Me.Elevation.Text = "STORE ELEVATION"
        Me.Elevation.ToolTip = "Select / DeSelect All"
        '
        'CloseButton
        '
        Me.CloseButton.AllowFocus = False
        Me.CloseButton.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.CloseButton.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.CloseButton.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Appearance.Options.UseBackColor = True
        Me.CloseButton.Appearance.Options.UseBorderColor = True
        Me.CloseButton.Appearance.Options.UseFont = True
        Me.CloseButton.Appearance.Options.UseForeColor = True
        Me.CloseButton.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.CloseButton.AppearanceHovered.Options.UseBackColor = True
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CloseButton.ImageOptions.Image = CType(resources.GetObject("CloseButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(2, 483)
        Me.CloseButton.MinimumSize = New System.Drawing.Size(0, 50)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(338, 50)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "CLOSE"
        '
        'StoreTXT
        '
        Me.StoreTXT.AllowFocus = False
        Me.StoreTXT.Appearance.BackColor = System.Drawing.Color.White
        Me.StoreTXT.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.StoreTXT.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.StoreTXT.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.StoreTXT.Appearance.Options.UseBackColor = True
        Me.StoreTXT.Appearance.Options.UseBorderColor = True
        Me.StoreTXT.Appearance.Options.UseFont = True
        Me.StoreTXT.Appearance.Options.UseForeColor = True
        Me.StoreTXT.AppearanceHovered.BackColor = System.Drawing.Color.LightSlateGray
        Me.StoreTXT.AppearanceHovered.BorderColor = System.Drawing.Color.SlateGray
        Me.StoreTXT.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.StoreTXT.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.StoreTXT.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.StoreTXT.AppearanceHovered.Options.UseBackColor = True
        Me.StoreTXT.AppearanceHovered.Options.UseBorderColor = True
        Me.StoreTXT.AppearanceHovered.Options.UseFont = True
        Me.StoreTXT.AppearanceHovered.Options.UseForeColor = True
        Me.StoreTXT.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.StoreTXT.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.StoreTXT.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoreTXT.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.StoreTXT.AppearancePressed.Options.UseBackColor = True
        Me.StoreTXT.AppearancePressed.Options.UseBorderColor = True
        Me.StoreTXT.AppearancePressed.Options.UseFont = True
        Me.StoreTXT.AppearancePressed.Options.UseForeColor = True
        Me.StoreTXT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StoreTXT.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.StoreTXT.ImageOptions.ImageUri.Uri = "SendTXT;Size32x32;GrayScaled"
        Me.StoreTXT.Location = New System.Drawing.Point(209, 302)
        Me.StoreTXT.MaximumSize = New System.Drawing.Size(128, 0)
        Me.StoreTXT.MinimumSize = New System.Drawing.Size(128, 40)
        Me.StoreTXT.Name = "StoreTXT"
        Me.StoreTXT.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.StoreTXT.Size = New System.Drawing.Size(128, 40)
        Me.StoreTXT.StyleController = Me.LayoutControl1
        Me.StoreTXT.TabIndex = 18
        Me.StoreTXT.Text = "GENERATE TXT"
        Me.StoreTXT.ToolTip = "If checked, the tool will automatically produce a .txt file with recorded paramete" &
    "r." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The .txt generation is available also in LINK PARAMETERS DISPLAY."
        '
        'ElevationVTVR
        '
        Me.ElevationVTVR.AllowFocus = False
        Me.ElevationVTVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.ElevationVTVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.ElevationVTVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElevationVTVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.ElevationVTVR.Appearance.Options.UseBackColor = True
        Me.ElevationVTVR.Appearance.Options.UseBorderColor = True
        Me.ElevationVTVR.Appearance.Options.UseFont = True
        Me.ElevationVTVR.Appearance.Options.UseForeColor = True
        Me.ElevationVTVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.ElevationVTVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.ElevationVTVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElevationVTVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ElevationVTVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ElevationVTVR.AppearanceHovered.Options.UseBackColor = True
        Me.ElevationVTVR.AppearanceHovered.Options.UseBorderColor = True
        Me.ElevationVTVR.AppearanceHovered.Options.UseFont = True
        Me.ElevationVTVR.AppearanceHovered.Options.UseForeColor = True
        Me.ElevationVTVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ElevationVTVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.ElevationVTVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElevationVTVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ElevationVTVR.AppearancePressed.Options.UseBackColor = True
        Me.ElevationVTVR.AppearancePressed.Options.UseBorderColor = True
        Me.ElevationVTVR.AppearancePressed.Options.UseFont = True
        Me.ElevationVTVR.AppearancePressed.Options.UseForeColor = True
        Me.ElevationVTVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElevationVTVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ElevationVTVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.ElevationVTVR.Location = New System.Drawing.Point(209, 72)
        Me.ElevationVTVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.ElevationVTVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.ElevationVTVR.Name = "ElevationVTVR"
        Me.ElevationVTVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ElevationVTVR.Size = New System.Drawing.Size(40, 40)
        Me.ElevationVTVR.StyleController = Me.LayoutControl1
        Me.ElevationVTVR.TabIndex = 18
        Me.ElevationVTVR.ToolTip = "Check to store this parameter"
        '
        'AngleGainVTVR
        '
        Me.AngleGainVTVR.AllowFocus = False
        Me.AngleGainVTVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.AngleGainVTVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.AngleGainVTVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AngleGainVTVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.AngleGainVTVR.Appearance.Options.UseBackColor = True
        Me.AngleGainVTVR.Appearance.Options.UseBorderColor = True
        Me.AngleGainVTVR.Appearance.Options.UseFont = True
        Me.AngleGainVTVR.Appearance.Options.UseForeColor = True
        Me.AngleGainVTVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.AngleGainVTVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.AngleGainVTVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AngleGainVTVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AngleGainVTVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AngleGainVTVR.AppearanceHovered.Options.UseBackColor = True
        Me.AngleGainVTVR.AppearanceHovered.Options.UseBorderColor = True
        Me.AngleGainVTVR.AppearanceHovered.Options.UseFont = True
        Me.AngleGainVTVR.AppearanceHovered.Options.UseForeColor = True
        Me.AngleGainVTVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.AngleGainVTVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.AngleGainVTVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AngleGainVTVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.AngleGainVTVR.AppearancePressed.Options.UseBackColor = True
        Me.AngleGainVTVR.AppearancePressed.Options.UseBorderColor = True
        Me.AngleGainVTVR.AppearancePressed.Options.UseFont = True
        Me.AngleGainVTVR.AppearancePressed.Options.UseForeColor = True
        Me.AngleGainVTVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AngleGainVTVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AngleGainVTVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.AngleGainVTVR.Location = New System.Drawing.Point(209, 118)
        Me.AngleGainVTVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.AngleGainVTVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.AngleGainVTVR.Name = "AngleGainVTVR"
        Me.AngleGainVTVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AngleGainVTVR.Size = New System.Drawing.Size(40, 40)
        Me.AngleGainVTVR.StyleController = Me.LayoutControl1
        Me.AngleGainVTVR.TabIndex = 18
        Me.AngleGainVTVR.ToolTip = "Check to store this parameter"
        '
        'RangeVTVR
        '
        Me.RangeVTVR.AllowFocus = False
        Me.RangeVTVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.RangeVTVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.RangeVTVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RangeVTVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.RangeVTVR.Appearance.Options.UseBackColor = True
        Me.RangeVTVR.Appearance.Options.UseBorderColor = True
        Me.RangeVTVR.Appearance.Options.UseFont = True
        Me.RangeVTVR.Appearance.Options.UseForeColor = True
        Me.RangeVTVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.RangeVTVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.RangeVTVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RangeVTVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RangeVTVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.RangeVTVR.AppearanceHovered.Options.UseBackColor = True
        Me.RangeVTVR.AppearanceHovered.Options.UseBorderColor = True
        Me.RangeVTVR.AppearanceHovered.Options.UseFont = True
        Me.RangeVTVR.AppearanceHovered.Options.UseForeColor = True
        Me.RangeVTVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.RangeVTVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.RangeVTVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RangeVTVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.RangeVTVR.AppearancePressed.Options.UseBackColor = True
        Me.RangeVTVR.AppearancePressed.Options.UseBorderColor = True
        Me.RangeVTVR.AppearancePressed.Options.UseFont = True
        Me.RangeVTVR.AppearancePressed.Options.UseForeColor = True
        Me.RangeVTVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RangeVTVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RangeVTVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.RangeVTVR.Location = New System.Drawing.Point(209, 210)
        Me.RangeVTVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.RangeVTVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.RangeVTVR.Name = "RangeVTVR"
        Me.RangeVTVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.RangeVTVR.Size = New System.Drawing.Size(40, 40)
        Me.RangeVTVR.StyleController = Me.LayoutControl1
        Me.RangeVTVR.TabIndex = 18
        Me.RangeVTVR.ToolTip = "Check to store this parameter"
        '
        'PositionVTVR
        '
        Me.PositionVTVR.AllowFocus = False
        Me.PositionVTVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.PositionVTVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.PositionVTVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PositionVTVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.PositionVTVR.Appearance.Options.UseBackColor = True
        Me.PositionVTVR.Appearance.Options.UseBorderColor = True
        Me.PositionVTVR.Appearance.Options.UseFont = True
        Me.PositionVTVR.Appearance.Options.UseForeColor = True
        Me.PositionVTVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.PositionVTVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.PositionVTVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PositionVTVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PositionVTVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PositionVTVR.AppearanceHovered.Options.UseBackColor = True
        Me.PositionVTVR.AppearanceHovered.Options.UseBorderColor = True
        Me.PositionVTVR.AppearanceHovered.Options.UseFont = True
        Me.PositionVTVR.AppearanceHovered.Options.UseForeColor = True
        Me.PositionVTVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.PositionVTVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.PositionVTVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionVTVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.PositionVTVR.AppearancePressed.Options.UseBackColor = True
        Me.PositionVTVR.AppearancePressed.Options.UseBorderColor = True
        Me.PositionVTVR.AppearancePressed.Options.UseFont = True
        Me.PositionVTVR.AppearancePressed.Options.UseForeColor = True
        Me.PositionVTVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PositionVTVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.PositionVTVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.PositionVTVR.Location = New System.Drawing.Point(209, 256)
        Me.PositionVTVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.PositionVTVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.PositionVTVR.Name = "PositionVTVR"
        Me.PositionVTVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.PositionVTVR.Size = New System.Drawing.Size(40, 40)
        Me.PositionVTVR.StyleController = Me.LayoutControl1
        Me.PositionVTVR.TabIndex = 18
        Me.PositionVTVR.ToolTip = "Check to store this parameter"
        '
        'LinkBudgetVTVR
        '
        Me.LinkBudgetVTVR.AllowFocus = False
        Me.LinkBudgetVTVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.LinkBudgetVTVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.LinkBudgetVTVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LinkBudgetVTVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.LinkBudgetVTVR.Appearance.Options.UseBackColor = True
        Me.LinkBudgetVTVR.Appearance.Options.UseBorderColor = True
        Me.LinkBudgetVTVR.Appearance.Options.UseFont = True
        Me.LinkBudgetVTVR.Appearance.Options.UseForeColor = True
        Me.LinkBudgetVTVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.LinkBudgetVTVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.LinkBudgetVTVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LinkBudgetVTVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LinkBudgetVTVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LinkBudgetVTVR.AppearanceHovered.Options.UseBackColor = True
        Me.LinkBudgetVTVR.AppearanceHovered.Options.UseBorderColor = True
        Me.LinkBudgetVTVR.AppearanceHovered.Options.UseFont = True
        Me.LinkBudgetVTVR.AppearanceHovered.Options.UseForeColor = True
        Me.LinkBudgetVTVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.LinkBudgetVTVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.LinkBudgetVTVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkBudgetVTVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.LinkBudgetVTVR.AppearancePressed.Options.UseBackColor = True
        Me.LinkBudgetVTVR.AppearancePressed.Options.UseBorderColor = True
        Me.LinkBudgetVTVR.AppearancePressed.Options.UseFont = True
        Me.LinkBudgetVTVR.AppearancePressed.Options.UseForeColor = True
        Me.LinkBudgetVTVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkBudgetVTVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LinkBudgetVTVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.LinkBudgetVTVR.Location = New System.Drawing.Point(209, 164)
        Me.LinkBudgetVTVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.LinkBudgetVTVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.LinkBudgetVTVR.Name = "LinkBudgetVTVR"
        Me.LinkBudgetVTVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.LinkBudgetVTVR.Size = New System.Drawing.Size(40, 40)
        Me.LinkBudgetVTVR.StyleController = Me.LayoutControl1
        Me.LinkBudgetVTVR.TabIndex = 18
        Me.LinkBudgetVTVR.ToolTip = "Check to store this parameter"
        '
        'PositionITIR
        '
        Me.PositionITIR.AllowFocus = False
        Me.PositionITIR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.PositionITIR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.PositionITIR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PositionITIR.Appearance.ForeColor = System.Drawing.Color.White
        Me.PositionITIR.Appearance.Options.UseBackColor = True
        Me.PositionITIR.Appearance.Options.UseBorderColor = True
        Me.PositionITIR.Appearance.Options.UseFont = True
        Me.PositionITIR.Appearance.Options.UseForeColor = True
        Me.PositionITIR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.PositionITIR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.PositionITIR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PositionITIR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PositionITIR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PositionITIR.AppearanceHovered.Options.UseBackColor = True
        Me.PositionITIR.AppearanceHovered.Options.UseBorderColor = True
        Me.PositionITIR.AppearanceHovered.Options.UseFont = True
        Me.PositionITIR.AppearanceHovered.Options.UseForeColor = True
        Me.PositionITIR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.PositionITIR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.PositionITIR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionITIR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.PositionITIR.AppearancePressed.Options.UseBackColor = True
        Me.PositionITIR.AppearancePressed.Options.UseBorderColor = True
        Me.PositionITIR.AppearancePressed.Options.UseFont = True
        Me.PositionITIR.AppearancePressed.Options.UseForeColor = True
        Me.PositionITIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PositionITIR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.PositionITIR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.PositionITIR.Location = New System.Drawing.Point(253, 256)
        Me.PositionITIR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.PositionITIR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.PositionITIR.Name = "PositionITIR"
        Me.PositionITIR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.PositionITIR.Size = New System.Drawing.Size(40, 40)
        Me.PositionITIR.StyleController = Me.LayoutControl1
        Me.PositionITIR.TabIndex = 18
        Me.PositionITIR.ToolTip = "Check to store this parameter"
        '
        'ElevationITVR
        '
        Me.ElevationITVR.AllowFocus = False
        Me.ElevationITVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.ElevationITVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.ElevationITVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElevationITVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.ElevationITVR.Appearance.Options.UseBackColor = True
        Me.ElevationITVR.Appearance.Options.UseBorderColor = True
        Me.ElevationITVR.Appearance.Options.UseFont = True
        Me.ElevationITVR.Appearance.Options.UseForeColor = True
        Me.ElevationITVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.ElevationITVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.ElevationITVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElevationITVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ElevationITVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ElevationITVR.AppearanceHovered.Options.UseBackColor = True
        Me.ElevationITVR.AppearanceHovered.Options.UseBorderColor = True
        Me.ElevationITVR.AppearanceHovered.Options.UseFont = True
        Me.ElevationITVR.AppearanceHovered.Options.UseForeColor = True
        Me.ElevationITVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ElevationITVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.ElevationITVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElevationITVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ElevationITVR.AppearancePressed.Options.UseBackColor = True
        Me.ElevationITVR.AppearancePressed.Options.UseBorderColor = True
        Me.ElevationITVR.AppearancePressed.Options.UseFont = True
        Me.ElevationITVR.AppearancePressed.Options.UseForeColor = True
        Me.ElevationITVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElevationITVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ElevationITVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.ElevationITVR.Location = New System.Drawing.Point(297, 72)
        Me.ElevationITVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.ElevationITVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.ElevationITVR.Name = "ElevationITVR"
        Me.ElevationITVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ElevationITVR.Size = New System.Drawing.Size(40, 40)
        Me.ElevationITVR.StyleController = Me.LayoutControl1
        Me.ElevationITVR.TabIndex = 18
        Me.ElevationITVR.ToolTip = "Check to store this parameter"
        '
        'LinkBudgetITVR
        '
        Me.LinkBudgetITVR.AllowFocus = False
        Me.LinkBudgetITVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.LinkBudgetITVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.LinkBudgetITVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LinkBudgetITVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.LinkBudgetITVR.Appearance.Options.UseBackColor = True
        Me.LinkBudgetITVR.Appearance.Options.UseBorderColor = True
        Me.LinkBudgetITVR.Appearance.Options.UseFont = True
        Me.LinkBudgetITVR.Appearance.Options.UseForeColor = True
        Me.LinkBudgetITVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.LinkBudgetITVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.LinkBudgetITVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LinkBudgetITVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LinkBudgetITVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LinkBudgetITVR.AppearanceHovered.Options.UseBackColor = True
        Me.LinkBudgetITVR.AppearanceHovered.Options.UseBorderColor = True
        Me.LinkBudgetITVR.AppearanceHovered.Options.UseFont = True
        Me.LinkBudgetITVR.AppearanceHovered.Options.UseForeColor = True
        Me.LinkBudgetITVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.LinkBudgetITVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.LinkBudgetITVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkBudgetITVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.LinkBudgetITVR.AppearancePressed.Options.UseBackColor = True
        Me.LinkBudgetITVR.AppearancePressed.Options.UseBorderColor = True
        Me.LinkBudgetITVR.AppearancePressed.Options.UseFont = True
        Me.LinkBudgetITVR.AppearancePressed.Options.UseForeColor = True
        Me.LinkBudgetITVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkBudgetITVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LinkBudgetITVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.LinkBudgetITVR.Location = New System.Drawing.Point(297, 164)
        Me.LinkBudgetITVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.LinkBudgetITVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.LinkBudgetITVR.Name = "LinkBudgetITVR"
        Me.LinkBudgetITVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.LinkBudgetITVR.Size = New System.Drawing.Size(40, 40)
        Me.LinkBudgetITVR.StyleController = Me.LayoutControl1
        Me.LinkBudgetITVR.TabIndex = 18
        Me.LinkBudgetITVR.ToolTip = "Check to store this parameter"
        '
        'AngleGainITVR
        '
        Me.AngleGainITVR.AllowFocus = False
        Me.AngleGainITVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.AngleGainITVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.AngleGainITVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AngleGainITVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.AngleGainITVR.Appearance.Options.UseBackColor = True
        Me.AngleGainITVR.Appearance.Options.UseBorderColor = True
        Me.AngleGainITVR.Appearance.Options.UseFont = True
        Me.AngleGainITVR.Appearance.Options.UseForeColor = True
        Me.AngleGainITVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.AngleGainITVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.AngleGainITVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AngleGainITVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AngleGainITVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AngleGainITVR.AppearanceHovered.Options.UseBackColor = True
        Me.AngleGainITVR.AppearanceHovered.Options.UseBorderColor = True
        Me.AngleGainITVR.AppearanceHovered.Options.UseFont = True
        Me.AngleGainITVR.AppearanceHovered.Options.UseForeColor = True
        Me.AngleGainITVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.AngleGainITVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.AngleGainITVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AngleGainITVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.AngleGainITVR.AppearancePressed.Options.UseBackColor = True
        Me.AngleGainITVR.AppearancePressed.Options.UseBorderColor = True
        Me.AngleGainITVR.AppearancePressed.Options.UseFont = True
        Me.AngleGainITVR.AppearancePressed.Options.UseForeColor = True
        Me.AngleGainITVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AngleGainITVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AngleGainITVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.AngleGainITVR.Location = New System.Drawing.Point(297, 118)
        Me.AngleGainITVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.AngleGainITVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.AngleGainITVR.Name = "AngleGainITVR"
        Me.AngleGainITVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AngleGainITVR.Size = New System.Drawing.Size(40, 40)
        Me.AngleGainITVR.StyleController = Me.LayoutControl1
        Me.AngleGainITVR.TabIndex = 18
        Me.AngleGainITVR.ToolTip = "Check to store this parameter"
        '
        'PositionITVR
        '
        Me.PositionITVR.AllowFocus = False
        Me.PositionITVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.PositionITVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.PositionITVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PositionITVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.PositionITVR.Appearance.Options.UseBackColor = True
        Me.PositionITVR.Appearance.Options.UseBorderColor = True
        Me.PositionITVR.Appearance.Options.UseFont = True
        Me.PositionITVR.Appearance.Options.UseForeColor = True
        Me.PositionITVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.PositionITVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.PositionITVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PositionITVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PositionITVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PositionITVR.AppearanceHovered.Options.UseBackColor = True
        Me.PositionITVR.AppearanceHovered.Options.UseBorderColor = True
        Me.PositionITVR.AppearanceHovered.Options.UseFont = True
        Me.PositionITVR.AppearanceHovered.Options.UseForeColor = True
        Me.PositionITVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.PositionITVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.PositionITVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionITVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.PositionITVR.AppearancePressed.Options.UseBackColor = True
        Me.PositionITVR.AppearancePressed.Options.UseBorderColor = True
        Me.PositionITVR.AppearancePressed.Options.UseFont = True
        Me.PositionITVR.AppearancePressed.Options.UseForeColor = True
        Me.PositionITVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PositionITVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.PositionITVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.PositionITVR.Location = New System.Drawing.Point(297, 256)
        Me.PositionITVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.PositionITVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.PositionITVR.Name = "PositionITVR"
        Me.PositionITVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.PositionITVR.Size = New System.Drawing.Size(40, 40)
        Me.PositionITVR.StyleController = Me.LayoutControl1
        Me.PositionITVR.TabIndex = 18
        Me.PositionITVR.ToolTip = "Check to store this parameter"
        '
        'RangeITVR
        '
        Me.RangeITVR.AllowFocus = False
        Me.RangeITVR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.RangeITVR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.RangeITVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RangeITVR.Appearance.ForeColor = System.Drawing.Color.White
        Me.RangeITVR.Appearance.Options.UseBackColor = True
        Me.RangeITVR.Appearance.Options.UseBorderColor = True
        Me.RangeITVR.Appearance.Options.UseFont = True
        Me.RangeITVR.Appearance.Options.UseForeColor = True
        Me.RangeITVR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.RangeITVR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.RangeITVR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RangeITVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RangeITVR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.RangeITVR.AppearanceHovered.Options.UseBackColor = True
        Me.RangeITVR.AppearanceHovered.Options.UseBorderColor = True
        Me.RangeITVR.AppearanceHovered.Options.UseFont = True
        Me.RangeITVR.AppearanceHovered.Options.UseForeColor = True
        Me.RangeITVR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.RangeITVR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.RangeITVR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RangeITVR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.RangeITVR.AppearancePressed.Options.UseBackColor = True
        Me.RangeITVR.AppearancePressed.Options.UseBorderColor = True
        Me.RangeITVR.AppearancePressed.Options.UseFont = True
        Me.RangeITVR.AppearancePressed.Options.UseForeColor = True
        Me.RangeITVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RangeITVR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.RangeITVR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.RangeITVR.Location = New System.Drawing.Point(297, 210)
        Me.RangeITVR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.RangeITVR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.RangeITVR.Name = "RangeITVR"
        Me.RangeITVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.RangeITVR.Size = New System.Drawing.Size(40, 40)
        Me.RangeITVR.StyleController = Me.LayoutControl1
        Me.RangeITVR.TabIndex = 18
        Me.RangeITVR.ToolTip = "Check to store this parameter"
        '
        'AngleAndGain
        '
        Me.AngleAndGain.AllowFocus = False
        Me.AngleAndGain.Appearance.BackColor = System.Drawing.Color.White
        Me.AngleAndGain.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AngleAndGain.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AngleAndGain.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.AngleAndGain.Appearance.Options.UseBackColor = True
        Me.AngleAndGain.Appearance.Options.UseBorderColor = True
        Me.AngleAndGain.Appearance.Options.UseFont = True
        Me.AngleAndGain.Appearance.Options.UseForeColor = True
        Me.AngleAndGain.Appearance.Options.UseTextOptions = True
        Me.AngleAndGain.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AngleAndGain.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.AngleAndGain.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AngleAndGain.AppearanceHovered.Options.UseBackColor = True
        Me.AngleAndGain.AppearanceHovered.Options.UseForeColor = True
        Me.AngleAndGain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AngleAndGain.Location = New System.Drawing.Point(5, 118)
        Me.AngleAndGain.MaximumSize = New System.Drawing.Size(200, 40)
        Me.AngleAndGain.MinimumSize = New System.Drawing.Size(200, 40)
        Me.AngleAndGain.Name = "AngleAndGain"
        Me.AngleAndGain.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AngleAndGain.Size = New System.Drawing.Size(200, 40)
        Me.AngleAndGain.StyleController = Me.LayoutControl1
        Me.AngleAndGain.TabIndex = 21
        Me.AngleAndGain.Text = "STORE ANTENNA ANGLE AND GAIN"
        Me.AngleAndGain.ToolTip = "Select / DeSelect All"
        '
        'LinkBudget
        '
        Me.LinkBudget.AllowFocus = False
        Me.LinkBudget.Appearance.BackColor = System.Drawing.Color.White
        Me.LinkBudget.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.LinkBudget.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LinkBudget.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.LinkBudget.Appearance.Options.UseBackColor = True
        Me.LinkBudget.Appearance.Options.UseBorderColor = True
        Me.LinkBudget.Appearance.Options.UseFont = True
        Me.LinkBudget.Appearance.Options.UseForeColor = True
        Me.LinkBudget.Appearance.Options.UseTextOptions = True
        Me.LinkBudget.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LinkBudget.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.LinkBudget.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.LinkBudget.AppearanceHovered.Options.UseBackColor = True
        Me.LinkBudget.AppearanceHovered.Options.UseForeColor = True
        Me.LinkBudget.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkBudget.Location = New System.Drawing.Point(5, 164)
        Me.LinkBudget.MaximumSize = New System.Drawing.Size(200, 40)
        Me.LinkBudget.MinimumSize = New System.Drawing.Size(200, 40)
        Me.LinkBudget.Name = "LinkBudget"
        Me.LinkBudget.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.LinkBudget.Size = New System.Drawing.Size(200, 40)
        Me.LinkBudget.StyleController = Me.LayoutControl1
        Me.LinkBudget.TabIndex = 21
        Me.LinkBudget.Text = "STORE LINK BUDGET"
        Me.LinkBudget.ToolTip = "Select / DeSelect All"
        '
        'RangeAndDoppler
        '
        Me.RangeAndDoppler.AllowFocus = False
        Me.RangeAndDoppler.Appearance.BackColor = System.Drawing.Color.White
        Me.RangeAndDoppler.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.RangeAndDoppler.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RangeAndDoppler.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.RangeAndDoppler.Appearance.Options.UseBackColor = True
        Me.RangeAndDoppler.Appearance.Options.UseBorderColor = True
        Me.RangeAndDoppler.Appearance.Options.UseFont = True
        Me.RangeAndDoppler.Appearance.Options.UseForeColor = True
        Me.RangeAndDoppler.Appearance.Options.UseTextOptions = True
        Me.RangeAndDoppler.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RangeAndDoppler.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.RangeAndDoppler.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.RangeAndDoppler.AppearanceHovered.Options.UseBackColor = True
        Me.RangeAndDoppler.AppearanceHovered.Options.UseForeColor = True
        Me.RangeAndDoppler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RangeAndDoppler.Location = New System.Drawing.Point(5, 210)
        Me.RangeAndDoppler.MaximumSize = New System.Drawing.Size(200, 40)
        Me.RangeAndDoppler.MinimumSize = New System.Drawing.Size(200, 40)
        Me.RangeAndDoppler.Name = "RangeAndDoppler"
        Me.RangeAndDoppler.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.RangeAndDoppler.Size = New System.Drawing.Size(200, 40)
        Me.RangeAndDoppler.StyleController = Me.LayoutControl1
        Me.RangeAndDoppler.TabIndex = 21
        Me.RangeAndDoppler.Text = "STORE RANGE AND DOPPLER"
        Me.RangeAndDoppler.ToolTip = "Select / DeSelect All"
        '
        'Position
        '
        Me.Position.AllowFocus = False
        Me.Position.Appearance.BackColor = System.Drawing.Color.White
        Me.Position.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Position.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Position.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Position.Appearance.Options.UseBackColor = True
        Me.Position.Appearance.Options.UseBorderColor = True
        Me.Position.Appearance.Options.UseFont = True
        Me.Position.Appearance.Options.UseForeColor = True
        Me.Position.Appearance.Options.UseTextOptions = True
        Me.Position.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Position.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Position.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Position.AppearanceHovered.Options.UseBackColor = True
        Me.Position.AppearanceHovered.Options.UseForeColor = True
        Me.Position.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Position.Location = New System.Drawing.Point(5, 256)
        Me.Position.MaximumSize = New System.Drawing.Size(200, 40)
        Me.Position.MinimumSize = New System.Drawing.Size(200, 40)
        Me.Position.Name = "Position"
        Me.Position.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.Position.Size = New System.Drawing.Size(200, 40)
        Me.Position.StyleController = Me.LayoutControl1
        Me.Position.TabIndex = 21
        Me.Position.Text = "STORE POSITIONS"
        Me.Position.ToolTip = "Select / DeSelect All"
        '
        'VTVR
        '
        Me.VTVR.AllowFocus = False
        Me.VTVR.Appearance.BackColor = System.Drawing.Color.White
        Me.VTVR.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.VTVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VTVR.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.VTVR.Appearance.Options.UseBackColor = True
        Me.VTVR.Appearance.Options.UseBorderColor = True
        Me.VTVR.Appearance.Options.UseFont = True
        Me.VTVR.Appearance.Options.UseForeColor = True
        Me.VTVR.Appearance.Options.UseTextOptions = True
        Me.VTVR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.VTVR.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.VTVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.VTVR.AppearanceHovered.Options.UseBackColor = True
        Me.VTVR.AppearanceHovered.Options.UseForeColor = True
        Me.VTVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VTVR.Location = New System.Drawing.Point(209, 28)
        Me.VTVR.MaximumSize = New System.Drawing.Size(40, 40)
        Me.VTVR.MinimumSize = New System.Drawing.Size(40, 40)
        Me.VTVR.Name = "VTVR"
        Me.VTVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.VTVR.Size = New System.Drawing.Size(40, 40)
        Me.VTVR.StyleController = Me.LayoutControl1
        Me.VTVR.TabIndex = 21
        Me.VTVR.Text = "VTVR"
        Me.VTVR.ToolTip = "Select / DeSelect All"
        '
        'ITIR
        '
        Me.ITIR.AllowFocus = False
        Me.ITIR.Appearance.BackColor = System.Drawing.Color.White
        Me.ITIR.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ITIR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ITIR.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ITIR.Appearance.Options.UseBackColor = True
        Me.ITIR.Appearance.Options.UseBorderColor = True
        Me.ITIR.Appearance.Options.UseFont = True
        Me.ITIR.Appearance.Options.UseForeColor = True
        Me.ITIR.Appearance.Options.UseTextOptions = True
        Me.ITIR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ITIR.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ITIR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ITIR.AppearanceHovered.Options.UseBackColor = True
        Me.ITIR.AppearanceHovered.Options.UseForeColor = True
        Me.ITIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ITIR.Location = New System.Drawing.Point(253, 28)
        Me.ITIR.MaximumSize = New System.Drawing.Size(40, 40)
        Me.ITIR.MinimumSize = New System.Drawing.Size(40, 40)
        Me.ITIR.Name = "ITIR"
        Me.ITIR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ITIR.Size = New System.Drawing.Size(40, 40)
        Me.ITIR.StyleController = Me.LayoutControl1
        Me.ITIR.TabIndex = 21
        Me.ITIR.Text = "ITIR"
        Me.ITIR.ToolTip = "Select / DeSelect All"
        '
        'ITVR
        '
        Me.ITVR.AllowFocus = False
        Me.ITVR.Appearance.BackColor = System.Drawing.Color.White
        Me.ITVR.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ITVR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ITVR.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ITVR.Appearance.Options.UseBackColor = True
        Me.ITVR.Appearance.Options.UseBorderColor = True
        Me.ITVR.Appearance.Options.UseFont = True
        Me.ITVR.Appearance.Options.UseForeColor = True
        Me.ITVR.Appearance.Options.UseTextOptions = True
        Me.ITVR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ITVR.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ITVR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ITVR.AppearanceHovered.Options.UseBackColor = True
        Me.ITVR.AppearanceHovered.Options.UseForeColor = True
        Me.ITVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ITVR.Location = New System.Drawing.Point(297, 28)
        Me.ITVR.MaximumSize = New System.Drawing.Size(40, 40)
        Me.ITVR.MinimumSize = New System.Drawing.Size(40, 40)
        Me.ITVR.Name = "ITVR"
        Me.ITVR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ITVR.Size = New System.Drawing.Size(40, 40)
        Me.ITVR.StyleController = Me.LayoutControl1
        Me.ITVR.TabIndex = 21
        Me.ITVR.Text = "ITVR"
        Me.ITVR.ToolTip = "Select / DeSelect All"
        '
        'ITGainHistogram
        '
        Me.ITGainHistogram.AllowFocus = False
        Me.ITGainHistogram.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.ITGainHistogram.Appearance.BorderColor = System.Drawing.Color.Maroon
        Me.ITGainHistogram.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ITGainHistogram.Appearance.ForeColor = System.Drawing.Color.White
        Me.ITGainHistogram.Appearance.Options.UseBackColor = True
        Me.ITGainHistogram.Appearance.Options.UseBorderColor = True
        Me.ITGainHistogram.Appearance.Options.UseFont = True
        Me.ITGainHistogram.Appearance.Options.UseForeColor = True
        Me.ITGainHistogram.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.ITGainHistogram.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.ITGainHistogram.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ITGainHistogram.AppearanceDisabled.Options.UseBackColor = True
        Me.ITGainHistogram.AppearanceDisabled.Options.UseBorderColor = True
        Me.ITGainHistogram.AppearanceDisabled.Options.UseForeColor = True
        Me.ITGainHistogram.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.ITGainHistogram.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ITGainHistogram.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ITGainHistogram.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ITGainHistogram.AppearanceHovered.Options.UseBackColor = True
        Me.ITGainHistogram.AppearanceHovered.Options.UseFont = True
        Me.ITGainHistogram.AppearanceHovered.Options.UseForeColor = True
        Me.ITGainHistogram.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ITGainHistogram.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.ITGainHistogram.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ITGainHistogram.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ITGainHistogram.AppearancePressed.Options.UseBackColor = True
        Me.ITGainHistogram.AppearancePressed.Options.UseBorderColor = True
        Me.ITGainHistogram.AppearancePressed.Options.UseFont = True
        Me.ITGainHistogram.AppearancePressed.Options.UseForeColor = True
        Me.ITGainHistogram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ITGainHistogram.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ITGainHistogram.ImageOptions.Image = CType(resources.GetObject("ITGainHistogram.ImageOptions.Image"), System.Drawing.Image)
        Me.ITGainHistogram.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.ITGainHistogram.Location = New System.Drawing.Point(5, 385)
        Me.ITGainHistogram.MaximumSize = New System.Drawing.Size(108, 40)
        Me.ITGainHistogram.MinimumSize = New System.Drawing.Size(108, 40)
        Me.ITGainHistogram.Name = "ITGainHistogram"
        Me.ITGainHistogram.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ITGainHistogram.Size = New System.Drawing.Size(108, 40)
        Me.ITGainHistogram.StyleController = Me.LayoutControl1
        Me.ITGainHistogram.TabIndex = 18
        Me.ITGainHistogram.Text = "IT Gain " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Histogram"
        Me.ITGainHistogram.ToolTip = "Check to output IT Gain Histogram"
        '
        'ResolutionGain
        '
        Me.ResolutionGain.EditValue = -190.0!
        Me.ResolutionGain.Location = New System.Drawing.Point(5, 444)
        Me.ResolutionGain.MaximumSize = New System.Drawing.Size(108, 0)
        Me.ResolutionGain.MinimumSize = New System.Drawing.Size(108, 0)
        Me.ResolutionGain.Name = "ResolutionGain"
        Me.ResolutionGain.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ResolutionGain.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ResolutionGain.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ResolutionGain.Properties.Appearance.Options.UseBackColor = True
        Me.ResolutionGain.Properties.Appearance.Options.UseBorderColor = True
        Me.ResolutionGain.Properties.Appearance.Options.UseForeColor = True
        Me.ResolutionGain.Properties.Appearance.Options.UseTextOptions = True
        Me.ResolutionGain.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ResolutionGain.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.ResolutionGain.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ResolutionGain.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.ResolutionGain.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.ResolutionGain.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ResolutionGain.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ResolutionGain.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ResolutionGain.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ResolutionGain.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ResolutionGain.Size = New System.Drawing.Size(108, 20)
        Me.ResolutionGain.StyleController = Me.LayoutControl1
        Me.ResolutionGain.TabIndex = 20
        '
        'VictimElevation
        '
        Me.VictimElevation.AllowFocus = False
        Me.VictimElevation.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.VictimElevation.Appearance.BorderColor = System.Drawing.Color.Maroon
        Me.VictimElevation.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VictimElevation.Appearance.ForeColor = System.Drawing.Color.White
        Me.VictimElevation.Appearance.Options.UseBackColor = True
        Me.VictimElevation.Appearance.Options.UseBorderColor = True
        Me.VictimElevation.Appearance.Options.UseFont = True
        Me.VictimElevation.Appearance.Options.UseForeColor = True
        Me.VictimElevation.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.VictimElevation.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.VictimElevation.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.VictimElevation.AppearanceDisabled.Options.UseBackColor = True
        Me.VictimElevation.AppearanceDisabled.Options.UseBorderColor = True
        Me.VictimElevation.AppearanceDisabled.Options.UseForeColor = True
        Me.VictimElevation.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.VictimElevation.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.VictimElevation.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.VictimElevation.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.VictimElevation.AppearanceHovered.Options.UseBackColor = True
        Me.VictimElevation.AppearanceHovered.Options.UseFont = True
        Me.VictimElevation.AppearanceHovered.Options.UseForeColor = True
        Me.VictimElevation.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.VictimElevation.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.VictimElevation.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VictimElevation.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.VictimElevation.AppearancePressed.Options.UseBackColor = True
        Me.VictimElevation.AppearancePressed.Options.UseBorderColor = True
        Me.VictimElevation.AppearancePressed.Options.UseFont = True
        Me.VictimElevation.AppearancePressed.Options.UseForeColor = True
        Me.VictimElevation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VictimElevation.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.VictimElevation.ImageOptions.Image = CType(resources.GetObject("VictimElevation.ImageOptions.Image"), System.Drawing.Image)
        Me.VictimElevation.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.VictimElevation.Location = New System.Drawing.Point(229, 385)
        Me.VictimElevation.MaximumSize = New System.Drawing.Size(108, 40)
        Me.VictimElevation.MinimumSize = New System.Drawing.Size(108, 40)
        Me.VictimElevation.Name = "VictimElevation"
        Me.VictimElevation.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.VictimElevation.Size = New System.Drawing.Size(108, 40)
        Me.VictimElevation.StyleController = Me.LayoutControl1
        Me.VictimElevation.TabIndex = 18
        Me.VictimElevation.Text = "Victim Elev." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Histogram"
        Me.VictimElevation.ToolTip = "Check to store this parameter"
        '
        'ResolutionElevation
        '
        Me.ResolutionElevation.EditValue = -190.0!
        Me.ResolutionElevation.Location = New System.Drawing.Point(229, 444)
        Me.ResolutionElevation.MaximumSize = New System.Drawing.Size(108, 0)
        Me.ResolutionElevation.MinimumSize = New System.Drawing.Size(108, 0)
        Me.ResolutionElevation.Name = "ResolutionElevation"
        Me.ResolutionElevation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ResolutionElevation.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ResolutionElevation.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ResolutionElevation.Properties.Appearance.Options.UseBackColor = True
        Me.ResolutionElevation.Properties.Appearance.Options.UseBorderColor = True
        Me.ResolutionElevation.Properties.Appearance.Options.UseForeColor = True
        Me.ResolutionElevation.Properties.Appearance.Options.UseTextOptions = True
        Me.ResolutionElevation.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ResolutionElevation.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.ResolutionElevation.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ResolutionElevation.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.ResolutionElevation.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.ResolutionElevation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ResolutionElevation.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ResolutionElevation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ResolutionElevation.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ResolutionElevation.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ResolutionElevation.Size = New System.Drawing.Size(108, 20)
        Me.ResolutionElevation.StyleController = Me.LayoutControl1
        Me.ResolutionElevation.TabIndex = 20
        '
        'ElevationITIR
        '
        Me.ElevationITIR.AllowFocus = False
        Me.ElevationITIR.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.ElevationITIR.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.ElevationITIR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElevationITIR.Appearance.ForeColor = System.Drawing.Color.White
        Me.ElevationITIR.Appearance.Options.UseBackColor = True
        Me.ElevationITIR.Appearance.Options.UseBorderColor = True
        Me.ElevationITIR.Appearance.Options.UseFont = True
        Me.ElevationITIR.Appearance.Options.UseForeColor = True
        Me.ElevationITIR.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.ElevationITIR.AppearanceHovered.BorderColor = System.Drawing.Color.Maroon
        Me.ElevationITIR.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElevationITIR.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ElevationITIR.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ElevationITIR.AppearanceHovered.Options.UseBackColor = True
        Me.ElevationITIR.AppearanceHovered.Options.UseBorderColor = True
        Me.ElevationITIR.AppearanceHovered.Options.UseFont = True
        Me.ElevationITIR.AppearanceHovered.Options.UseForeColor = True
        Me.ElevationITIR.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ElevationITIR.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.ElevationITIR.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElevationITIR.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ElevationITIR.AppearancePressed.Options.UseBackColor = True
        Me.ElevationITIR.AppearancePressed.Options.UseBorderColor = True
        Me.ElevationITIR.AppearancePressed.Options.UseFont = True
        Me.ElevationITIR.AppearancePressed.Options.UseForeColor = True
        Me.ElevationITIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElevationITIR.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ElevationITIR.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.ElevationITIR.Location = New System.Drawing.Point(253, 72)
        Me.ElevationITIR.MaximumSize = New System.Drawing.Size(40, 0)
        Me.ElevationITIR.MinimumSize = New System.Drawing.Size(0, 40)
        Me.ElevationITIR.Name = "ElevationITIR"
        Me.ElevationITIR.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ElevationITIR.Size = New System.Drawing.Size(40, 40)
        Me.ElevationITIR.StyleController = Me.LayoutControl1
        Me.ElevationITIR.TabIndex = 18
        Me.ElevationITIR.ToolTip = "Check to store this parameter"
        '
        'PFDvsElevationPlot
        '
        Me.PFDvsElevationPlot.AllowFocus = False
        Me.PFDvsElevationPlot.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.PFDvsElevationPlot.Appearance.BorderColor = System.Drawing.Color.Maroon
        Me.PFDvsElevationPlot.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PFDvsElevationPlot.Appearance.ForeColor = System.Drawing.Color.White
        Me.PFDvsElevationPlot.Appearance.Options.UseBackColor = True
        Me.PFDvsElevationPlot.Appearance.Options.UseBorderColor = True
        Me.PFDvsElevationPlot.Appearance.Options.UseFont = True
        Me.PFDvsElevationPlot.Appearance.Options.UseForeColor = True
        Me.PFDvsElevationPlot.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.PFDvsElevationPlot.AppearanceDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.PFDvsElevationPlot.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.PFDvsElevationPlot.AppearanceDisabled.Options.UseBackColor = True
        Me.PFDvsElevationPlot.AppearanceDisabled.Options.UseBorderColor = True
        Me.PFDvsElevationPlot.AppearanceDisabled.Options.UseForeColor = True
        Me.PFDvsElevationPlot.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.PFDvsElevationPlot.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PFDvsElevationPlot.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PFDvsElevationPlot.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PFDvsElevationPlot.AppearanceHovered.Options.UseBackColor = True
        Me.PFDvsElevationPlot.AppearanceHovered.Options.UseFont = True
        Me.PFDvsElevationPlot.AppearanceHovered.Options.UseForeColor = True
        Me.PFDvsElevationPlot.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.PFDvsElevationPlot.AppearancePressed.BorderColor = System.Drawing.Color.DarkGreen
        Me.PFDvsElevationPlot.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFDvsElevationPlot.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.PFDvsElevationPlot.AppearancePressed.Options.UseBackColor = True
        Me.PFDvsElevationPlot.AppearancePressed.Options.UseBorderColor = True
        Me.PFDvsElevationPlot.AppearancePressed.Options.UseFont = True
        Me.PFDvsElevationPlot.AppearancePressed.Options.UseForeColor = True
        Me.PFDvsElevationPlot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PFDvsElevationPlot.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.PFDvsElevationPlot.ImageOptions.Image = CType(resources.GetObject("PFDvsElevationPlot.ImageOptions.Image"), System.Drawing.Image)
        Me.PFDvsElevationPlot.ImageOptions.ImageUri.Uri = "EditDataSource;Size32x32;GrayScaled"
        Me.PFDvsElevationPlot.Location = New System.Drawing.Point(117, 385)
        Me.PFDvsElevationPlot.MaximumSize = New System.Drawing.Size(108, 40)
        Me.PFDvsElevationPlot.MinimumSize = New System.Drawing.Size(108, 40)
        Me.PFDvsElevationPlot.Name = "PFDvsElevationPlot"
        Me.PFDvsElevationPlot.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.PFDvsElevationPlot.Size = New System.Drawing.Size(108, 40)
        Me.PFDvsElevationPlot.StyleController = Me.LayoutControl1
        Me.PFDvsElevationPlot.TabIndex = 18
        Me.PFDvsElevationPlot.Text = "PFD vs Elev. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Plot"
        Me.PFDvsElevationPlot.ToolTip = "Activate it to plot the PFD vs Elevation"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.Location = New System.Drawing.Point(3, 360)
        Me.LabelControl11.MaximumSize = New System.Drawing.Size(0, 18)
        Me.LabelControl11.MinimumSize = New System.Drawing.Size(336, 18)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(336, 18)
        Me.LabelControl11.StyleController = Me.LayoutControl1
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = "ADDITIONAL OUTPUTS"
        '
        'LCGMain
        '
        Me.LCGMain.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LCGMain.AppearanceGroup.Options.UseBackColor = True
        Me.LCGMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGMain.GroupBordersVisible = False
        Me.LCGMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem5, Me.EmptySpaceItem6, Me.LCGparameters, Me.LayoutControlGroup1})
        Me.LCGMain.Name = "Root"
        Me.LCGMain.OptionsItemText.TextToControlDistance = 5
        Me.LCGMain.Size = New System.Drawing.Size(342, 535)
        Me.LCGMain.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CloseButton
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 481)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(342, 54)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 347)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(342, 10)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 469)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(342, 12)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGparameters
        '
        Me.LCGparameters.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGparameters.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGparameters.CustomizationFormText = "LCGparameters"
        Me.LCGparameters.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem4, Me.LCIElevation1, Me.LCIElevation2, Me.LCIElevation3, Me.LCIElevation, Me.LCIElevationVTVR, Me.LCIElevationITIR, Me.LCIElevationITVR, Me.EmptySpaceItem1, Me.LCIAngleGainITVR, Me.LCILinkBudgetITVR, Me.LCIPositionITVR, Me.LCIStoreElevation5, Me.LCIElevationVTVR3, Me.LCIPositionITIR, Me.LCIElevationVTVR2, Me.LCILinkBudget, Me.LCILinkBudgetVTVR, Me.LCIAngleGainVTVR, Me.LCIAngleGain, Me.LCIRangeDoppler, Me.EmptySpaceItem2, Me.LCIPosition, Me.LCIRangeITVR, Me.LayoutControlItem1})
        Me.LCGparameters.Location = New System.Drawing.Point(0, 0)
        Me.LCGparameters.Name = "LCGparameters"
        Me.LCGparameters.Size = New System.Drawing.Size(342, 347)
        Me.LCGparameters.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 23)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(204, 30)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(204, 44)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIElevation1
        '
        Me.LCIElevation1.Control = Me.VTVR
        Me.LCIElevation1.CustomizationFormText = "LCIElevation"
        Me.LCIElevation1.Location = New System.Drawing.Point(204, 23)
        Me.LCIElevation1.Name = "LCIElevation1"
        Me.LCIElevation1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIElevation1.Size = New System.Drawing.Size(44, 44)
        Me.LCIElevation1.Text = "LCIElevation"
        Me.LCIElevation1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevation1.TextVisible = False
        '
        'LCIElevation2
        '
        Me.LCIElevation2.Control = Me.ITIR
        Me.LCIElevation2.CustomizationFormText = "LCIElevation"
        Me.LCIElevation2.Location = New System.Drawing.Point(248, 23)
        Me.LCIElevation2.Name = "LCIElevation2"
        Me.LCIElevation2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIElevation2.Size = New System.Drawing.Size(44, 44)
        Me.LCIElevation2.Text = "LCIElevation"
        Me.LCIElevation2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevation2.TextVisible = False
        '
        'LCIElevation3
        '
        Me.LCIElevation3.Control = Me.ITVR
        Me.LCIElevation3.CustomizationFormText = "LCIElevation"
        Me.LCIElevation3.Location = New System.Drawing.Point(292, 23)
        Me.LCIElevation3.Name = "LCIElevation3"
        Me.LCIElevation3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIElevation3.Size = New System.Drawing.Size(44, 44)
        Me.LCIElevation3.Text = "LCIElevation"
        Me.LCIElevation3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevation3.TextVisible = False
        '
        'LCIElevation
        '
        Me.LCIElevation.Control = Me.Elevation
        Me.LCIElevation.Location = New System.Drawing.Point(0, 67)
        Me.LCIElevation.Name = "LCIElevation"
        Me.LCIElevation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIElevation.Size = New System.Drawing.Size(204, 46)
        Me.LCIElevation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevation.TextVisible = False
        '
        'LCIElevationVTVR
        '
        Me.LCIElevationVTVR.Control = Me.ElevationVTVR
        Me.LCIElevationVTVR.CustomizationFormText = "LCIEventLog"
        Me.LCIElevationVTVR.Location = New System.Drawing.Point(204, 67)
        Me.LCIElevationVTVR.Name = "LCIElevationVTVR"
        Me.LCIElevationVTVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIElevationVTVR.Size = New System.Drawing.Size(44, 46)
        Me.LCIElevationVTVR.Text = "LCIEventLog"
        Me.LCIElevationVTVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevationVTVR.TextVisible = False
        '
        'LCIElevationITIR
        '
        Me.LCIElevationITIR.Control = Me.ElevationITIR
        Me.LCIElevationITIR.CustomizationFormText = "LCIEventLog"
        Me.LCIElevationITIR.Location = New System.Drawing.Point(248, 67)
        Me.LCIElevationITIR.Name = "LCIElevationITIR"
        Me.LCIElevationITIR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIElevationITIR.Size = New System.Drawing.Size(44, 46)
        Me.LCIElevationITIR.Text = "LCIEventLog"
        Me.LCIElevationITIR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevationITIR.TextVisible = False
        '
        'LCIElevationITVR
        '
        Me.LCIElevationITVR.Control = Me.ElevationITVR
        Me.LCIElevationITVR.CustomizationFormText = "LCIEventLog"
        Me.LCIElevationITVR.Location = New System.Drawing.Point(292, 67)
        Me.LCIElevationITVR.Name = "LCIElevationITVR"
        Me.LCIElevationITVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIElevationITVR.Size = New System.Drawing.Size(44, 46)
        Me.LCIElevationITVR.Text = "LCIEventLog"
        Me.LCIElevationITVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevationITVR.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(248, 113)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(44, 138)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIAngleGainITVR
        '
        Me.LCIAngleGainITVR.Control = Me.AngleGainITVR
        Me.LCIAngleGainITVR.CustomizationFormText = "LCIEventLog"
        Me.LCIAngleGainITVR.Location = New System.Drawing.Point(292, 113)
        Me.LCIAngleGainITVR.Name = "LCIAngleGainITVR"
        Me.LCIAngleGainITVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIAngleGainITVR.Size = New System.Drawing.Size(44, 46)
        Me.LCIAngleGainITVR.Text = "LCIEventLog"
        Me.LCIAngleGainITVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngleGainITVR.TextVisible = False
        '
        'LCILinkBudgetITVR
        '
        Me.LCILinkBudgetITVR.Control = Me.LinkBudgetITVR
        Me.LCILinkBudgetITVR.CustomizationFormText = "LCIEventLog"
        Me.LCILinkBudgetITVR.Location = New System.Drawing.Point(292, 159)
        Me.LCILinkBudgetITVR.Name = "LCILinkBudgetITVR"
        Me.LCILinkBudgetITVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCILinkBudgetITVR.Size = New System.Drawing.Size(44, 46)
        Me.LCILinkBudgetITVR.Text = "LCIEventLog"
        Me.LCILinkBudgetITVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinkBudgetITVR.TextVisible = False
        '
        'LCIPositionITVR
        '
        Me.LCIPositionITVR.Control = Me.PositionITVR
        Me.LCIPositionITVR.CustomizationFormText = "LCIEventLog"
        Me.LCIPositionITVR.Location = New System.Drawing.Point(292, 251)
        Me.LCIPositionITVR.Name = "LCIPositionITVR"
        Me.LCIPositionITVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIPositionITVR.Size = New System.Drawing.Size(44, 46)
        Me.LCIPositionITVR.Text = "LCIEventLog"
        Me.LCIPositionITVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPositionITVR.TextVisible = False
        '
        'LCIStoreElevation5
        '
        Me.LCIStoreElevation5.Control = Me.StoreTXT
        Me.LCIStoreElevation5.CustomizationFormText = "LCIEventLog"
        Me.LCIStoreElevation5.Location = New System.Drawing.Point(204, 297)
        Me.LCIStoreElevation5.Name = "LCIStoreElevation5"
        Me.LCIStoreElevation5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIStoreElevation5.Size = New System.Drawing.Size(132, 44)
        Me.LCIStoreElevation5.Text = "LCIEventLog"
        Me.LCIStoreElevation5.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIStoreElevation5.TextVisible = False
        '
        'LCIElevationVTVR3
        '
        Me.LCIElevationVTVR3.Control = Me.PositionVTVR
        Me.LCIElevationVTVR3.CustomizationFormText = "LCIEventLog"
        Me.LCIElevationVTVR3.Location = New System.Drawing.Point(204, 251)
        Me.LCIElevationVTVR3.Name = "LCIElevationVTVR3"
        Me.LCIElevationVTVR3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIElevationVTVR3.Size = New System.Drawing.Size(44, 46)
        Me.LCIElevationVTVR3.Text = "LCIEventLog"
        Me.LCIElevationVTVR3.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevationVTVR3.TextVisible = False
        '
        'LCIPositionITIR
        '
        Me.LCIPositionITIR.Control = Me.PositionITIR
        Me.LCIPositionITIR.CustomizationFormText = "LCIEventLog"
        Me.LCIPositionITIR.Location = New System.Drawing.Point(248, 251)
        Me.LCIPositionITIR.Name = "LCIPositionITIR"
        Me.LCIPositionITIR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIPositionITIR.Size = New System.Drawing.Size(44, 46)
        Me.LCIPositionITIR.Text = "LCIEventLog"
        Me.LCIPositionITIR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPositionITIR.TextVisible = False
        '
        'LCIElevationVTVR2
        '
        Me.LCIElevationVTVR2.Control = Me.RangeVTVR
        Me.LCIElevationVTVR2.CustomizationFormText = "LCIEventLog"
        Me.LCIElevationVTVR2.Location = New System.Drawing.Point(204, 205)
        Me.LCIElevationVTVR2.Name = "LCIElevationVTVR2"
        Me.LCIElevationVTVR2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIElevationVTVR2.Size = New System.Drawing.Size(44, 46)
        Me.LCIElevationVTVR2.Text = "LCIEventLog"
        Me.LCIElevationVTVR2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevationVTVR2.TextVisible = False
        '
        'LCILinkBudget
        '
        Me.LCILinkBudget.Control = Me.LinkBudget
        Me.LCILinkBudget.CustomizationFormText = "LCIElevation"
        Me.LCILinkBudget.Location = New System.Drawing.Point(0, 159)
        Me.LCILinkBudget.Name = "LCILinkBudget"
        Me.LCILinkBudget.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCILinkBudget.Size = New System.Drawing.Size(204, 46)
        Me.LCILinkBudget.Text = "LCIElevation"
        Me.LCILinkBudget.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinkBudget.TextVisible = False
        '
        'LCILinkBudgetVTVR
        '
        Me.LCILinkBudgetVTVR.Control = Me.LinkBudgetVTVR
        Me.LCILinkBudgetVTVR.CustomizationFormText = "LCIEventLog"
        Me.LCILinkBudgetVTVR.Location = New System.Drawing.Point(204, 159)
        Me.LCILinkBudgetVTVR.Name = "LCILinkBudgetVTVR"
        Me.LCILinkBudgetVTVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCILinkBudgetVTVR.Size = New System.Drawing.Size(44, 46)
        Me.LCILinkBudgetVTVR.Text = "LCIEventLog"
        Me.LCILinkBudgetVTVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILinkBudgetVTVR.TextVisible = False
        '
        'LCIAngleGainVTVR
        '
        Me.LCIAngleGainVTVR.Control = Me.AngleGainVTVR
        Me.LCIAngleGainVTVR.CustomizationFormText = "LCIEventLog"
        Me.LCIAngleGainVTVR.Location = New System.Drawing.Point(204, 113)
        Me.LCIAngleGainVTVR.Name = "LCIAngleGainVTVR"
        Me.LCIAngleGainVTVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIAngleGainVTVR.Size = New System.Drawing.Size(44, 46)
        Me.LCIAngleGainVTVR.Text = "LCIEventLog"
        Me.LCIAngleGainVTVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngleGainVTVR.TextVisible = False
        '
        'LCIAngleGain
        '
        Me.LCIAngleGain.Control = Me.AngleAndGain
        Me.LCIAngleGain.CustomizationFormText = "LCIElevation"
        Me.LCIAngleGain.Location = New System.Drawing.Point(0, 113)
        Me.LCIAngleGain.Name = "LCIAngleGain"
        Me.LCIAngleGain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIAngleGain.Size = New System.Drawing.Size(204, 46)
        Me.LCIAngleGain.Text = "LCIElevation"
        Me.LCIAngleGain.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAngleGain.TextVisible = False
        '
        'LCIRangeDoppler
        '
        Me.LCIRangeDoppler.Control = Me.RangeAndDoppler
        Me.LCIRangeDoppler.CustomizationFormText = "LCIElevation"
        Me.LCIRangeDoppler.Location = New System.Drawing.Point(0, 205)
        Me.LCIRangeDoppler.Name = "LCIRangeDoppler"
        Me.LCIRangeDoppler.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIRangeDoppler.Size = New System.Drawing.Size(204, 46)
        Me.LCIRangeDoppler.Text = "LCIElevation"
        Me.LCIRangeDoppler.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIRangeDoppler.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 297)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(110, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(204, 44)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIPosition
        '
        Me.LCIPosition.Control = Me.Position
        Me.LCIPosition.CustomizationFormText = "LCIElevation"
        Me.LCIPosition.Location = New System.Drawing.Point(0, 251)
        Me.LCIPosition.Name = "LCIPosition"
        Me.LCIPosition.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIPosition.Size = New System.Drawing.Size(204, 46)
        Me.LCIPosition.Text = "LCIElevation"
        Me.LCIPosition.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPosition.TextVisible = False
        '
        'LCIRangeITVR
        '
        Me.LCIRangeITVR.Control = Me.RangeITVR
        Me.LCIRangeITVR.CustomizationFormText = "LCIEventLog"
        Me.LCIRangeITVR.Location = New System.Drawing.Point(292, 205)
        Me.LCIRangeITVR.Name = "LCIRangeITVR"
        Me.LCIRangeITVR.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 4)
        Me.LCIRangeITVR.Size = New System.Drawing.Size(44, 46)
        Me.LCIRangeITVR.Text = "LCIEventLog"
        Me.LCIRangeITVR.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIRangeITVR.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 5)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(336, 23)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIResolution, Me.LCIElevationVTVR1, Me.LCIElevationVTVR5, Me.LCIElevationVTVR4, Me.LCIResolution1, Me.LayoutControlItem3, Me.EmptySpaceItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 357)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(342, 112)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIResolution
        '
        Me.LCIResolution.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIResolution.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIResolution.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIResolution.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIResolution.AppearanceItemCaptionDisabled.ForeColor = System.Drawing.Color.White
        Me.LCIResolution.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.LCIResolution.Control = Me.ResolutionGain
        Me.LCIResolution.CustomizationFormText = "Resolution Gain"
        Me.LCIResolution.Location = New System.Drawing.Point(0, 67)
        Me.LCIResolution.Name = "LCIResolution"
        Me.LCIResolution.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIResolution.Size = New System.Drawing.Size(112, 39)
        Me.LCIResolution.Text = "Resolution [dBi] "
        Me.LCIResolution.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIResolution.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIResolution.TextSize = New System.Drawing.Size(78, 13)
        Me.LCIResolution.TextToControlDistance = 2
        '
        'LCIElevationVTVR1
        '
        Me.LCIElevationVTVR1.Control = Me.ITGainHistogram
        Me.LCIElevationVTVR1.CustomizationFormText = "LCIEventLog"
        Me.LCIElevationVTVR1.Location = New System.Drawing.Point(0, 23)
        Me.LCIElevationVTVR1.Name = "LCIElevationVTVR1"
        Me.LCIElevationVTVR1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIElevationVTVR1.Size = New System.Drawing.Size(112, 44)
        Me.LCIElevationVTVR1.Text = "LCIEventLog"
        Me.LCIElevationVTVR1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevationVTVR1.TextVisible = False
        '
        'LCIElevationVTVR5
        '
        Me.LCIElevationVTVR5.Control = Me.PFDvsElevationPlot
        Me.LCIElevationVTVR5.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCIElevationVTVR5.CustomizationFormText = "LCIEventLog"
        Me.LCIElevationVTVR5.Location = New System.Drawing.Point(112, 23)
        Me.LCIElevationVTVR5.Name = "LCIElevationVTVR5"
        Me.LCIElevationVTVR5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIElevationVTVR5.Size = New System.Drawing.Size(112, 44)
        Me.LCIElevationVTVR5.Text = "LCIEventLog"
        Me.LCIElevationVTVR5.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevationVTVR5.TextVisible = False
        '
        'LCIElevationVTVR4
        '
        Me.LCIElevationVTVR4.Control = Me.VictimElevation
        Me.LCIElevationVTVR4.CustomizationFormText = "LCIEventLog"
        Me.LCIElevationVTVR4.Location = New System.Drawing.Point(224, 23)
        Me.LCIElevationVTVR4.Name = "LCIElevationVTVR4"
        Me.LCIElevationVTVR4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIElevationVTVR4.Size = New System.Drawing.Size(112, 44)
        Me.LCIElevationVTVR4.Text = "LCIEventLog"
        Me.LCIElevationVTVR4.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevationVTVR4.TextVisible = False
        '
        'LCIResolution1
        '
        Me.LCIResolution1.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCIResolution1.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCIResolution1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIResolution1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIResolution1.AppearanceItemCaptionDisabled.ForeColor = System.Drawing.Color.White
        Me.LCIResolution1.AppearanceItemCaptionDisabled.Options.UseForeColor = True
        Me.LCIResolution1.Control = Me.ResolutionElevation
        Me.LCIResolution1.Location = New System.Drawing.Point(224, 67)
        Me.LCIResolution1.Name = "LCIResolution1"
        Me.LCIResolution1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIResolution1.Size = New System.Drawing.Size(112, 39)
        Me.LCIResolution1.Text = "Resolution [deg]"
        Me.LCIResolution1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCIResolution1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIResolution1.TextSize = New System.Drawing.Size(79, 13)
        Me.LCIResolution1.TextToControlDistance = 2
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl11
        Me.LayoutControlItem3.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 5)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(336, 23)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(112, 67)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(112, 39)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'DataStorageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(342, 535)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "DataStorageForm"
        Me.Text = "Data Storage Settings"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ResolutionGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResolutionElevation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGparameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevation1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevation2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevation3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevationVTVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevationITIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevationITVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngleGainITVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkBudgetITVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPositionITVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStoreElevation5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevationVTVR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPositionITIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevationVTVR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkBudget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILinkBudgetVTVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngleGainVTVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAngleGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRangeDoppler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRangeITVR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIResolution, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevationVTVR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevationVTVR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevationVTVR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIResolution1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
