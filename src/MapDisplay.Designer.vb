Partial Class MapDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim GeoMapCoordinateSystem1 As DevExpress.XtraMap.GeoMapCoordinateSystem = New DevExpress.XtraMap.GeoMapCoordinateSystem()
        Dim EPSG4326Projection1 As DevExpress.XtraMap.EPSG4326Projection = New DevExpress.XtraMap.EPSG4326Projection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MapDisplay))
        Me.ShapefileDataAdapter2 = New DevExpress.XtraMap.ShapefileDataAdapter()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.AntennaAngle = New DevExpress.XtraEditors.TextEdit()
        Me.MapSubTrack = New DevExpress.XtraMap.MapControl()
        Me.ShowSubTrack = New DevExpress.XtraEditors.CheckButton()
        Me.ShowHorizon = New DevExpress.XtraEditors.CheckButton()
        Me.ShowElevation = New DevExpress.XtraEditors.CheckButton()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ClearSubtrackButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ShowLink = New DevExpress.XtraEditors.CheckButton()
        Me.NextStep = New DevExpress.XtraEditors.SimpleButton()
        Me.SingleStep = New DevExpress.XtraEditors.SimpleButton()
        Me.LCStatus = New DevExpress.XtraEditors.LabelControl()
        Me.ShowAFootprint = New DevExpress.XtraEditors.CheckButton()
        Me.AKeepTrack = New DevExpress.XtraEditors.CheckButton()
        Me.AClearFootprint = New DevExpress.XtraEditors.SimpleButton()
        Me.ShowPlayerID = New DevExpress.XtraEditors.CheckButton()
        Me.Print = New DevExpress.XtraEditors.SimpleButton()
        Me.Image = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISingleStep = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINext = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGAntennaAngle = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.AntennaAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapSubTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISingleStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGAntennaAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.AntennaAngle)
        Me.LayoutControl1.Controls.Add(Me.MapSubTrack)
        Me.LayoutControl1.Controls.Add(Me.ShowSubTrack)
        Me.LayoutControl1.Controls.Add(Me.ShowHorizon)
        Me.LayoutControl1.Controls.Add(Me.ShowElevation)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Controls.Add(Me.ClearSubtrackButton)
        Me.LayoutControl1.Controls.Add(Me.ShowLink)
        Me.LayoutControl1.Controls.Add(Me.NextStep)
        Me.LayoutControl1.Controls.Add(Me.SingleStep)
        Me.LayoutControl1.Controls.Add(Me.LCStatus)
        Me.LayoutControl1.Controls.Add(Me.ShowAFootprint)
        Me.LayoutControl1.Controls.Add(Me.AKeepTrack)
        Me.LayoutControl1.Controls.Add(Me.AClearFootprint)
        Me.LayoutControl1.Controls.Add(Me.ShowPlayerID)
        Me.LayoutControl1.Controls.Add(Me.Print)
        Me.LayoutControl1.Controls.Add(Me.Image)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(707, 558)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'AntennaAngle
        '
        Me.AntennaAngle.Location = New System.Drawing.Point(438, 530)
        Me.AntennaAngle.MaximumSize = New System.Drawing.Size(0, 26)
        Me.AntennaAngle.MinimumSize = New System.Drawing.Size(0, 26)
        Me.AntennaAngle.Name = "AntennaAngle"
        Me.AntennaAngle.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.AntennaAngle.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.AntennaAngle.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.AntennaAngle.Properties.Appearance.Options.UseBorderColor = True
        Me.AntennaAngle.Properties.Appearance.Options.UseFont = True
        Me.AntennaAngle.Properties.Appearance.Options.UseForeColor = True
        Me.AntennaAngle.Properties.Appearance.Options.UseTextOptions = True
        Me.AntennaAngle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AntennaAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.AntennaAngle.Size = New System.Drawing.Size(50, 26)
        Me.AntennaAngle.StyleController = Me.LayoutControl1
        Me.AntennaAngle.TabIndex = 16
        '
        'MapSubTrack
        '
        Me.MapSubTrack.BackColor = System.Drawing.Color.White
        GeoMapCoordinateSystem1.Projection = EPSG4326Projection1
        Me.MapSubTrack.CoordinateSystem = GeoMapCoordinateSystem1
        Me.MapSubTrack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MapSubTrack.InitialMapSize = New System.Drawing.Size(580, 400)
        Me.MapSubTrack.Location = New System.Drawing.Point(2, 42)
        Me.MapSubTrack.Name = "MapSubTrack"
        Me.MapSubTrack.NavigationPanelOptions.BackgroundStyle.Fill = System.Drawing.Color.Transparent
        Me.MapSubTrack.NavigationPanelOptions.CoordinatesStyle.TextColor = System.Drawing.Color.SlateGray
        Me.MapSubTrack.NavigationPanelOptions.ItemStyle.Fill = System.Drawing.Color.SlateGray
        Me.MapSubTrack.NavigationPanelOptions.ScaleStyle.TextColor = System.Drawing.Color.SlateGray
        Me.MapSubTrack.Size = New System.Drawing.Size(703, 444)
        Me.MapSubTrack.TabIndex = 15
        '
        'ShowSubTrack
        '
        Me.ShowSubTrack.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ShowSubTrack.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ShowSubTrack.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowSubTrack.Appearance.ForeColor = System.Drawing.Color.White
        Me.ShowSubTrack.Appearance.Options.UseBackColor = True
        Me.ShowSubTrack.Appearance.Options.UseBorderColor = True
        Me.ShowSubTrack.Appearance.Options.UseFont = True
        Me.ShowSubTrack.Appearance.Options.UseForeColor = True
        Me.ShowSubTrack.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShowSubTrack.AppearanceHovered.Options.UseBackColor = True
        Me.ShowSubTrack.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ShowSubTrack.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowSubTrack.AppearancePressed.Options.UseBackColor = True
        Me.ShowSubTrack.AppearancePressed.Options.UseForeColor = True
        Me.ShowSubTrack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowSubTrack.Location = New System.Drawing.Point(2, 500)
        Me.ShowSubTrack.MaximumSize = New System.Drawing.Size(92, 26)
        Me.ShowSubTrack.MinimumSize = New System.Drawing.Size(92, 26)
        Me.ShowSubTrack.Name = "ShowSubTrack"
        Me.ShowSubTrack.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ShowSubTrack.Size = New System.Drawing.Size(92, 26)
        Me.ShowSubTrack.StyleController = Me.LayoutControl1
        Me.ShowSubTrack.TabIndex = 13
        Me.ShowSubTrack.Text = "Subtrack"
        '
        'ShowHorizon
        '
        Me.ShowHorizon.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ShowHorizon.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ShowHorizon.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowHorizon.Appearance.ForeColor = System.Drawing.Color.White
        Me.ShowHorizon.Appearance.Options.UseBackColor = True
        Me.ShowHorizon.Appearance.Options.UseBorderColor = True
        Me.ShowHorizon.Appearance.Options.UseFont = True
        Me.ShowHorizon.Appearance.Options.UseForeColor = True
        Me.ShowHorizon.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShowHorizon.AppearanceHovered.Options.UseBackColor = True
        Me.ShowHorizon.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ShowHorizon.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowHorizon.AppearancePressed.Options.UseBackColor = True
        Me.ShowHorizon.AppearancePressed.Options.UseForeColor = True
        Me.ShowHorizon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowHorizon.Location = New System.Drawing.Point(270, 500)
        Me.ShowHorizon.MaximumSize = New System.Drawing.Size(120, 26)
        Me.ShowHorizon.MinimumSize = New System.Drawing.Size(120, 26)
        Me.ShowHorizon.Name = "ShowHorizon"
        Me.ShowHorizon.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ShowHorizon.Size = New System.Drawing.Size(120, 26)
        Me.ShowHorizon.StyleController = Me.LayoutControl1
        Me.ShowHorizon.TabIndex = 13
        Me.ShowHorizon.Text = "Horizon Contour"
        '
        'ShowElevation
        '
        Me.ShowElevation.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ShowElevation.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ShowElevation.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowElevation.Appearance.ForeColor = System.Drawing.Color.White
        Me.ShowElevation.Appearance.Options.UseBackColor = True
        Me.ShowElevation.Appearance.Options.UseBorderColor = True
        Me.ShowElevation.Appearance.Options.UseFont = True
        Me.ShowElevation.Appearance.Options.UseForeColor = True
        Me.ShowElevation.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShowElevation.AppearanceHovered.Options.UseBackColor = True
        Me.ShowElevation.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ShowElevation.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowElevation.AppearancePressed.Options.UseBackColor = True
        Me.ShowElevation.AppearancePressed.Options.UseForeColor = True
        Me.ShowElevation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowElevation.Location = New System.Drawing.Point(270, 530)
        Me.ShowElevation.MaximumSize = New System.Drawing.Size(120, 26)
        Me.ShowElevation.MinimumSize = New System.Drawing.Size(120, 26)
        Me.ShowElevation.Name = "ShowElevation"
        Me.ShowElevation.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ShowElevation.Size = New System.Drawing.Size(120, 26)
        Me.ShowElevation.StyleController = Me.LayoutControl1
        Me.ShowElevation.TabIndex = 13
        Me.ShowElevation.Text = "Elevation Contour"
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
        Me.CloseButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.CloseButton.ImageOptions.Image = CType(resources.GetObject("CloseButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(643, 500)
        Me.CloseButton.MaximumSize = New System.Drawing.Size(0, 20)
        Me.CloseButton.MinimumSize = New System.Drawing.Size(0, 56)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(62, 56)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "CLOSE"
        '
        'ClearSubtrackButton
        '
        Me.ClearSubtrackButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ClearSubtrackButton.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ClearSubtrackButton.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.ClearSubtrackButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.ClearSubtrackButton.Appearance.Options.UseBackColor = True
        Me.ClearSubtrackButton.Appearance.Options.UseBorderColor = True
        Me.ClearSubtrackButton.Appearance.Options.UseFont = True
        Me.ClearSubtrackButton.Appearance.Options.UseForeColor = True
        Me.ClearSubtrackButton.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.ClearSubtrackButton.AppearanceHovered.Options.UseBackColor = True
        Me.ClearSubtrackButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearSubtrackButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ClearSubtrackButton.ImageOptions.Image = CType(resources.GetObject("ClearSubtrackButton.ImageOptions.Image"), System.Drawing.Image)
        Me.ClearSubtrackButton.Location = New System.Drawing.Point(96, 500)
        Me.ClearSubtrackButton.MaximumSize = New System.Drawing.Size(26, 0)
        Me.ClearSubtrackButton.MinimumSize = New System.Drawing.Size(26, 26)
        Me.ClearSubtrackButton.Name = "ClearSubtrackButton"
        Me.ClearSubtrackButton.Size = New System.Drawing.Size(26, 26)
        Me.ClearSubtrackButton.StyleController = Me.LayoutControl1
        Me.ClearSubtrackButton.TabIndex = 14
        '
        'ShowLink
        '
        Me.ShowLink.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ShowLink.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ShowLink.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowLink.Appearance.ForeColor = System.Drawing.Color.White
        Me.ShowLink.Appearance.Options.UseBackColor = True
        Me.ShowLink.Appearance.Options.UseBorderColor = True
        Me.ShowLink.Appearance.Options.UseFont = True
        Me.ShowLink.Appearance.Options.UseForeColor = True
        Me.ShowLink.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShowLink.AppearanceHovered.Options.UseBackColor = True
        Me.ShowLink.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ShowLink.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowLink.AppearancePressed.Options.UseBackColor = True
        Me.ShowLink.AppearancePressed.Options.UseForeColor = True
        Me.ShowLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowLink.Location = New System.Drawing.Point(2, 530)
        Me.ShowLink.MaximumSize = New System.Drawing.Size(120, 26)
        Me.ShowLink.MinimumSize = New System.Drawing.Size(120, 26)
        Me.ShowLink.Name = "ShowLink"
        Me.ShowLink.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ShowLink.Size = New System.Drawing.Size(120, 26)
        Me.ShowLink.StyleController = Me.LayoutControl1
        Me.ShowLink.TabIndex = 13
        Me.ShowLink.Text = "Links"
        '
        'NextStep
        '
        Me.NextStep.AllowFocus = False
        Me.NextStep.Appearance.BackColor = System.Drawing.Color.DarkGreen
        Me.NextStep.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.NextStep.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextStep.Appearance.ForeColor = System.Drawing.Color.White
        Me.NextStep.Appearance.Options.UseBackColor = True
        Me.NextStep.Appearance.Options.UseBorderColor = True
        Me.NextStep.Appearance.Options.UseFont = True
        Me.NextStep.Appearance.Options.UseForeColor = True
        Me.NextStep.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.NextStep.AppearanceDisabled.BorderColor = System.Drawing.Color.White
        Me.NextStep.AppearanceDisabled.ForeColor = System.Drawing.Color.Gray
        Me.NextStep.AppearanceDisabled.Options.UseBackColor = True
        Me.NextStep.AppearanceDisabled.Options.UseBorderColor = True
        Me.NextStep.AppearanceDisabled.Options.UseForeColor = True
        Me.NextStep.AppearanceHovered.BackColor = System.Drawing.Color.Green
        Me.NextStep.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.NextStep.AppearanceHovered.Options.UseBackColor = True
        Me.NextStep.AppearanceHovered.Options.UseForeColor = True
        Me.NextStep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextStep.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.NextStep.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.NextStep.ImageOptions.ImageUri.Uri = "Forward;Size16x16;GrayScaled"
        Me.NextStep.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.NextStep.Location = New System.Drawing.Point(2, 2)
        Me.NextStep.MaximumSize = New System.Drawing.Size(56, 26)
        Me.NextStep.MinimumSize = New System.Drawing.Size(56, 26)
        Me.NextStep.Name = "NextStep"
        Me.NextStep.Size = New System.Drawing.Size(56, 26)
        Me.NextStep.StyleController = Me.LayoutControl1
        Me.NextStep.TabIndex = 12
        Me.NextStep.Text = "NEXT"
        '
        'SingleStep
        '
        Me.SingleStep.AllowFocus = False
        Me.SingleStep.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.SingleStep.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.SingleStep.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleStep.Appearance.ForeColor = System.Drawing.Color.White
        Me.SingleStep.Appearance.Options.UseBackColor = True
        Me.SingleStep.Appearance.Options.UseBorderColor = True
        Me.SingleStep.Appearance.Options.UseFont = True
        Me.SingleStep.Appearance.Options.UseForeColor = True
        Me.SingleStep.AppearanceHovered.BackColor = System.Drawing.Color.SteelBlue
        Me.SingleStep.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SingleStep.AppearanceHovered.Options.UseBackColor = True
        Me.SingleStep.AppearanceHovered.Options.UseForeColor = True
        Me.SingleStep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SingleStep.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SingleStep.ImageOptions.Image = CType(resources.GetObject("SingleStep.ImageOptions.Image"), System.Drawing.Image)
        Me.SingleStep.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SingleStep.Location = New System.Drawing.Point(62, 2)
        Me.SingleStep.MaximumSize = New System.Drawing.Size(0, 26)
        Me.SingleStep.MinimumSize = New System.Drawing.Size(0, 26)
        Me.SingleStep.Name = "SingleStep"
        Me.SingleStep.Size = New System.Drawing.Size(105, 26)
        Me.SingleStep.StyleController = Me.LayoutControl1
        Me.SingleStep.TabIndex = 12
        Me.SingleStep.Text = "CONTINUOS"
        '
        'LCStatus
        '
        Me.LCStatus.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LCStatus.Appearance.ForeColor = System.Drawing.Color.White
        Me.LCStatus.Appearance.Options.UseFont = True
        Me.LCStatus.Appearance.Options.UseForeColor = True
        Me.LCStatus.Appearance.Options.UseTextOptions = True
        Me.LCStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCStatus.Location = New System.Drawing.Point(171, 2)
        Me.LCStatus.MaximumSize = New System.Drawing.Size(400, 25)
        Me.LCStatus.MinimumSize = New System.Drawing.Size(460, 25)
        Me.LCStatus.Name = "LCStatus"
        Me.LCStatus.Size = New System.Drawing.Size(460, 25)
        Me.LCStatus.StyleController = Me.LayoutControl1
        Me.LCStatus.TabIndex = 4
        Me.LCStatus.Text = "LabelControl1"
        '
        'ShowAFootprint
        '
        Me.ShowAFootprint.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ShowAFootprint.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ShowAFootprint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowAFootprint.Appearance.ForeColor = System.Drawing.Color.White
        Me.ShowAFootprint.Appearance.Options.UseBackColor = True
        Me.ShowAFootprint.Appearance.Options.UseBorderColor = True
        Me.ShowAFootprint.Appearance.Options.UseFont = True
        Me.ShowAFootprint.Appearance.Options.UseForeColor = True
        Me.ShowAFootprint.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShowAFootprint.AppearanceHovered.Options.UseBackColor = True
        Me.ShowAFootprint.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ShowAFootprint.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowAFootprint.AppearancePressed.Options.UseBackColor = True
        Me.ShowAFootprint.AppearancePressed.Options.UseForeColor = True
        Me.ShowAFootprint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowAFootprint.Location = New System.Drawing.Point(438, 500)
        Me.ShowAFootprint.MaximumSize = New System.Drawing.Size(120, 26)
        Me.ShowAFootprint.MinimumSize = New System.Drawing.Size(148, 26)
        Me.ShowAFootprint.Name = "ShowAFootprint"
        Me.ShowAFootprint.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ShowAFootprint.Size = New System.Drawing.Size(148, 26)
        Me.ShowAFootprint.StyleController = Me.LayoutControl1
        Me.ShowAFootprint.TabIndex = 13
        Me.ShowAFootprint.Text = "Antenna Footprint"
        '
        'AKeepTrack
        '
        Me.AKeepTrack.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.AKeepTrack.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AKeepTrack.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.AKeepTrack.Appearance.ForeColor = System.Drawing.Color.White
        Me.AKeepTrack.Appearance.Options.UseBackColor = True
        Me.AKeepTrack.Appearance.Options.UseBorderColor = True
        Me.AKeepTrack.Appearance.Options.UseFont = True
        Me.AKeepTrack.Appearance.Options.UseForeColor = True
        Me.AKeepTrack.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AKeepTrack.AppearanceHovered.Options.UseBackColor = True
        Me.AKeepTrack.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.AKeepTrack.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.AKeepTrack.AppearancePressed.Options.UseBackColor = True
        Me.AKeepTrack.AppearancePressed.Options.UseForeColor = True
        Me.AKeepTrack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AKeepTrack.Location = New System.Drawing.Point(492, 530)
        Me.AKeepTrack.MaximumSize = New System.Drawing.Size(46, 26)
        Me.AKeepTrack.MinimumSize = New System.Drawing.Size(66, 22)
        Me.AKeepTrack.Name = "AKeepTrack"
        Me.AKeepTrack.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AKeepTrack.Size = New System.Drawing.Size(66, 26)
        Me.AKeepTrack.StyleController = Me.LayoutControl1
        Me.AKeepTrack.TabIndex = 13
        Me.AKeepTrack.Text = "Keep Track"
        '
        'AClearFootprint
        '
        Me.AClearFootprint.AllowFocus = False
        Me.AClearFootprint.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.AClearFootprint.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.AClearFootprint.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.AClearFootprint.Appearance.ForeColor = System.Drawing.Color.White
        Me.AClearFootprint.Appearance.Options.UseBackColor = True
        Me.AClearFootprint.Appearance.Options.UseBorderColor = True
        Me.AClearFootprint.Appearance.Options.UseFont = True
        Me.AClearFootprint.Appearance.Options.UseForeColor = True
        Me.AClearFootprint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AClearFootprint.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AClearFootprint.ImageOptions.Image = CType(resources.GetObject("AClearFootprint.ImageOptions.Image"), System.Drawing.Image)
        Me.AClearFootprint.Location = New System.Drawing.Point(562, 530)
        Me.AClearFootprint.MaximumSize = New System.Drawing.Size(22, 0)
        Me.AClearFootprint.MinimumSize = New System.Drawing.Size(24, 26)
        Me.AClearFootprint.Name = "AClearFootprint"
        Me.AClearFootprint.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.AClearFootprint.Size = New System.Drawing.Size(24, 26)
        Me.AClearFootprint.StyleController = Me.LayoutControl1
        Me.AClearFootprint.TabIndex = 14
        '
        'ShowPlayerID
        '
        Me.ShowPlayerID.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ShowPlayerID.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.ShowPlayerID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ShowPlayerID.Appearance.ForeColor = System.Drawing.Color.White
        Me.ShowPlayerID.Appearance.Options.UseBackColor = True
        Me.ShowPlayerID.Appearance.Options.UseBorderColor = True
        Me.ShowPlayerID.Appearance.Options.UseFont = True
        Me.ShowPlayerID.Appearance.Options.UseForeColor = True
        Me.ShowPlayerID.AppearanceHovered.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShowPlayerID.AppearanceHovered.Options.UseBackColor = True
        Me.ShowPlayerID.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.ShowPlayerID.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.ShowPlayerID.AppearancePressed.Options.UseBackColor = True
        Me.ShowPlayerID.AppearancePressed.Options.UseForeColor = True
        Me.ShowPlayerID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowPlayerID.Location = New System.Drawing.Point(136, 500)
        Me.ShowPlayerID.MaximumSize = New System.Drawing.Size(120, 26)
        Me.ShowPlayerID.MinimumSize = New System.Drawing.Size(120, 26)
        Me.ShowPlayerID.Name = "ShowPlayerID"
        Me.ShowPlayerID.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.ShowPlayerID.Size = New System.Drawing.Size(120, 26)
        Me.ShowPlayerID.StyleController = Me.LayoutControl1
        Me.ShowPlayerID.TabIndex = 13
        Me.ShowPlayerID.Text = "ID"
        '
        'Print
        '
        Me.Print.AllowFocus = False
        Me.Print.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Print.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.Appearance.ForeColor = System.Drawing.Color.White
        Me.Print.Appearance.Options.UseBackColor = True
        Me.Print.Appearance.Options.UseBorderColor = True
        Me.Print.Appearance.Options.UseFont = True
        Me.Print.Appearance.Options.UseForeColor = True
        Me.Print.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Print.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Print.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Print.AppearanceHovered.Options.UseBackColor = True
        Me.Print.AppearanceHovered.Options.UseBorderColor = True
        Me.Print.AppearanceHovered.Options.UseForeColor = True
        Me.Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Print.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Print.ImageOptions.Image = CType(resources.GetObject("Print.ImageOptions.Image"), System.Drawing.Image)
        Me.Print.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.Print.Location = New System.Drawing.Point(672, 2)
        Me.Print.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Print.MinimumSize = New System.Drawing.Size(33, 26)
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(33, 26)
        Me.Print.StyleController = Me.LayoutControl1
        Me.Print.TabIndex = 12
        Me.Print.ToolTip = "Print the chart"
        '
        'Image
        '
        Me.Image.AllowFocus = False
        Me.Image.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Image.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Image.Appearance.ForeColor = System.Drawing.Color.White
        Me.Image.Appearance.Options.UseBackColor = True
        Me.Image.Appearance.Options.UseBorderColor = True
        Me.Image.Appearance.Options.UseFont = True
        Me.Image.Appearance.Options.UseForeColor = True
        Me.Image.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Image.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Image.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Image.AppearanceHovered.Options.UseBackColor = True
        Me.Image.AppearanceHovered.Options.UseBorderColor = True
        Me.Image.AppearanceHovered.Options.UseForeColor = True
        Me.Image.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.Image.ImageOptions.Image = CType(resources.GetObject("Image.ImageOptions.Image"), System.Drawing.Image)
        Me.Image.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.Image.Location = New System.Drawing.Point(635, 2)
        Me.Image.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image.MinimumSize = New System.Drawing.Size(33, 26)
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(33, 26)
        Me.Image.StyleController = Me.LayoutControl1
        Me.Image.TabIndex = 12
        Me.Image.ToolTip = "Export the map as a .png file"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LCIStatus, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem5, Me.EmptySpaceItem6, Me.EmptySpaceItem1, Me.LCISingleStep, Me.LayoutControlItem1, Me.LCINext, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.LCGAntennaAngle, Me.LayoutControlItem16, Me.LayoutControlItem4, Me.EmptySpaceItem8, Me.EmptySpaceItem7, Me.LayoutControlItem10, Me.LayoutControlItem8, Me.LCIImage, Me.LCIPrint})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(707, 558)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.MapSubTrack
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 40)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(707, 448)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LCIStatus
        '
        Me.LCIStatus.Control = Me.LCStatus
        Me.LCIStatus.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIStatus.CustomizationFormText = "Simulation Step:"
        Me.LCIStatus.Location = New System.Drawing.Point(169, 0)
        Me.LCIStatus.MaxSize = New System.Drawing.Size(504, 29)
        Me.LCIStatus.MinSize = New System.Drawing.Size(464, 29)
        Me.LCIStatus.Name = "LCIStatus"
        Me.LCIStatus.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIStatus.Size = New System.Drawing.Size(464, 30)
        Me.LCIStatus.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStatus.Text = "Current Status:"
        Me.LCIStatus.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIStatus.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ShowSubTrack
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 498)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(95, 30)
        Me.LayoutControlItem2.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ShowHorizon
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(268, 498)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(124, 30)
        Me.LayoutControlItem3.Text = "LayoutControlItem1"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(392, 498)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(10, 60)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(124, 498)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(10, 60)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 30)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 10)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(110, 10)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(707, 10)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISingleStep
        '
        Me.LCISingleStep.Control = Me.SingleStep
        Me.LCISingleStep.CustomizationFormText = "LCISingleStep"
        Me.LCISingleStep.Location = New System.Drawing.Point(60, 0)
        Me.LCISingleStep.MaxSize = New System.Drawing.Size(0, 30)
        Me.LCISingleStep.MinSize = New System.Drawing.Size(77, 30)
        Me.LCISingleStep.Name = "LCISingleStep"
        Me.LCISingleStep.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISingleStep.Size = New System.Drawing.Size(109, 30)
        Me.LCISingleStep.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISingleStep.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISingleStep.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CloseButton
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(641, 498)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(66, 28)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(66, 60)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem2"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCINext
        '
        Me.LCINext.Control = Me.NextStep
        Me.LCINext.CustomizationFormText = "LayoutControlItem1"
        Me.LCINext.Location = New System.Drawing.Point(0, 0)
        Me.LCINext.MaxSize = New System.Drawing.Size(60, 0)
        Me.LCINext.MinSize = New System.Drawing.Size(60, 30)
        Me.LCINext.Name = "LCINext"
        Me.LCINext.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCINext.Size = New System.Drawing.Size(60, 30)
        Me.LCINext.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCINext.Text = "LayoutControlItem1"
        Me.LCINext.TextSize = New System.Drawing.Size(0, 0)
        Me.LCINext.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 488)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(0, 10)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(110, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(707, 10)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(402, 498)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(34, 60)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(588, 498)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(53, 60)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGAntennaAngle
        '
        Me.LCGAntennaAngle.GroupBordersVisible = False
        Me.LCGAntennaAngle.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem14, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem11})
        Me.LCGAntennaAngle.Location = New System.Drawing.Point(436, 498)
        Me.LCGAntennaAngle.Name = "LCGAntennaAngle"
        Me.LCGAntennaAngle.OptionsItemText.TextToControlDistance = 5
        Me.LCGAntennaAngle.Size = New System.Drawing.Size(152, 60)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.AntennaAngle
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(54, 30)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.AKeepTrack
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(54, 30)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(70, 30)
        Me.LayoutControlItem12.Text = "LayoutControlItem1"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.AClearFootprint
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(124, 30)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(28, 30)
        Me.LayoutControlItem13.Text = "LayoutControlItem7"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.ShowAFootprint
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(152, 30)
        Me.LayoutControlItem11.Text = "LayoutControlItem1"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.ShowPlayerID
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(134, 498)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(124, 30)
        Me.LayoutControlItem16.Text = "LayoutControlItem1"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.ShowElevation
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(268, 528)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(124, 30)
        Me.LayoutControlItem4.Text = "LayoutControlItem1"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(258, 498)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(10, 60)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(134, 528)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(124, 30)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.ShowLink
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 528)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(124, 30)
        Me.LayoutControlItem10.Text = "LayoutControlItem1"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.ClearSubtrackButton
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(95, 498)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 2, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(29, 30)
        Me.LayoutControlItem8.Text = "LayoutControlItem7"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LCIImage
        '
        Me.LCIImage.Control = Me.Image
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(633, 0)
        Me.LCIImage.MaxSize = New System.Drawing.Size(37, 30)
        Me.LCIImage.MinSize = New System.Drawing.Size(37, 30)
        Me.LCIImage.Name = "LCIImage"
        Me.LCIImage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage.Size = New System.Drawing.Size(37, 30)
        Me.LCIImage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage.Text = "LCISingleStep"
        Me.LCIImage.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage.TextVisible = False
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.Print
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(670, 0)
        Me.LCIPrint.MaxSize = New System.Drawing.Size(37, 30)
        Me.LCIPrint.MinSize = New System.Drawing.Size(37, 30)
        Me.LCIPrint.Name = "LCIPrint"
        Me.LCIPrint.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPrint.Size = New System.Drawing.Size(37, 30)
        Me.LCIPrint.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPrint.Text = "LCISingleStep"
        Me.LCIPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPrint.TextVisible = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Nothing
        Me.barDockControlTop.Size = New System.Drawing.Size(707, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 558)
        Me.barDockControlBottom.Manager = Nothing
        Me.barDockControlBottom.Size = New System.Drawing.Size(707, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Nothing
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 558)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(707, 0)
        Me.barDockControlRight.Manager = Nothing
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 558)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Manager = Nothing
        Me.BarDockControl1.Size = New System.Drawing.Size(707, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 558)
        Me.BarDockControl2.Manager = Nothing
        Me.BarDockControl2.Size = New System.Drawing.Size(707, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Manager = Nothing
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 558)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(707, 0)
        Me.BarDockControl4.Manager = Nothing
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 558)
        '
        'MapDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 558)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MapDisplay"
        Me.Text = "Map Display"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.AntennaAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapSubTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISingleStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINext, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGAntennaAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
