<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AntennaPatternDisplay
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
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AntennaPatternDisplay))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.AntennaPattern = New DevExpress.XtraCharts.ChartControl()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.X1 = New DevExpress.XtraEditors.TextEdit()
        Me.X2 = New DevExpress.XtraEditors.TextEdit()
        Me.AutoRangeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Y1 = New DevExpress.XtraEditors.TextEdit()
        Me.Y2 = New DevExpress.XtraEditors.TextEdit()
        Me.Print = New DevExpress.XtraEditors.SimpleButton()
        Me.Image = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGRange = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIX1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.AntennaPattern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.AntennaPattern)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Controls.Add(Me.X1)
        Me.LayoutControl1.Controls.Add(Me.X2)
        Me.LayoutControl1.Controls.Add(Me.AutoRangeBtn)
        Me.LayoutControl1.Controls.Add(Me.Y1)
        Me.LayoutControl1.Controls.Add(Me.Y2)
        Me.LayoutControl1.Controls.Add(Me.Print)
        Me.LayoutControl1.Controls.Add(Me.Image)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(581, 347)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'AntennaPattern
        '
        Me.AntennaPattern.AnimationStartMode = DevExpress.XtraCharts.ChartAnimationMode.OnDataChanged
        Me.AntennaPattern.BackColor = System.Drawing.Color.White
        Me.AntennaPattern.BorderOptions.Color = System.Drawing.Color.SlateGray
        Me.AntennaPattern.IndicatorsPaletteName = "Urban"
        Me.AntennaPattern.Legend.Name = "Default Legend"
        Me.AntennaPattern.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.AntennaPattern.Location = New System.Drawing.Point(2, 2)
        Me.AntennaPattern.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.AntennaPattern.Name = "AntennaPattern"
        Me.AntennaPattern.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.AntennaPattern.Size = New System.Drawing.Size(497, 317)
        Me.AntennaPattern.TabIndex = 4
        ChartTitle1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ChartTitle1.Text = "Antenna Pattern"
        Me.AntennaPattern.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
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
        Me.CloseButton.Location = New System.Drawing.Point(2, 323)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(577, 22)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "CLOSE"
        '
        'X1
        '
        Me.X1.Location = New System.Drawing.Point(506, 21)
        Me.X1.MaximumSize = New System.Drawing.Size(70, 20)
        Me.X1.MinimumSize = New System.Drawing.Size(70, 20)
        Me.X1.Name = "X1"
        Me.X1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.X1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X1.Properties.Appearance.Options.UseBackColor = True
        Me.X1.Properties.Appearance.Options.UseBorderColor = True
        Me.X1.Properties.Appearance.Options.UseTextOptions = True
        Me.X1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X1.Size = New System.Drawing.Size(70, 20)
        Me.X1.StyleController = Me.LayoutControl1
        Me.X1.TabIndex = 15
        '
        'X2
        '
        Me.X2.Location = New System.Drawing.Point(506, 43)
        Me.X2.MaximumSize = New System.Drawing.Size(70, 20)
        Me.X2.MinimumSize = New System.Drawing.Size(70, 20)
        Me.X2.Name = "X2"
        Me.X2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.X2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.X2.Properties.Appearance.Options.UseBackColor = True
        Me.X2.Properties.Appearance.Options.UseBorderColor = True
        Me.X2.Properties.Appearance.Options.UseTextOptions = True
        Me.X2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.X2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.X2.Size = New System.Drawing.Size(70, 20)
        Me.X2.StyleController = Me.LayoutControl1
        Me.X2.TabIndex = 15
        '
        'AutoRangeBtn
        '
        Me.AutoRangeBtn.AllowFocus = False
        Me.AutoRangeBtn.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.AutoRangeBtn.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.AutoRangeBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoRangeBtn.Appearance.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.Appearance.Options.UseBackColor = True
        Me.AutoRangeBtn.Appearance.Options.UseBorderColor = True
        Me.AutoRangeBtn.Appearance.Options.UseFont = True
        Me.AutoRangeBtn.Appearance.Options.UseForeColor = True
        Me.AutoRangeBtn.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.AutoRangeBtn.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.AutoRangeBtn.AppearanceHovered.Options.UseBackColor = True
        Me.AutoRangeBtn.AppearanceHovered.Options.UseForeColor = True
        Me.AutoRangeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoRangeBtn.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.AutoRangeBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.AutoRangeBtn.Location = New System.Drawing.Point(506, 129)
        Me.AutoRangeBtn.MaximumSize = New System.Drawing.Size(70, 30)
        Me.AutoRangeBtn.MinimumSize = New System.Drawing.Size(70, 30)
        Me.AutoRangeBtn.Name = "AutoRangeBtn"
        Me.AutoRangeBtn.Size = New System.Drawing.Size(70, 30)
        Me.AutoRangeBtn.StyleController = Me.LayoutControl1
        Me.AutoRangeBtn.TabIndex = 53
        Me.AutoRangeBtn.Text = "AUTO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RANGE"
        '
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(506, 83)
        Me.Y1.MaximumSize = New System.Drawing.Size(70, 20)
        Me.Y1.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Y1.Name = "Y1"
        Me.Y1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Y1.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y1.Properties.Appearance.Options.UseBackColor = True
        Me.Y1.Properties.Appearance.Options.UseBorderColor = True
        Me.Y1.Properties.Appearance.Options.UseTextOptions = True
        Me.Y1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y1.Size = New System.Drawing.Size(70, 20)
        Me.Y1.StyleController = Me.LayoutControl1
        Me.Y1.TabIndex = 15
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(506, 105)
        Me.Y2.MaximumSize = New System.Drawing.Size(70, 20)
        Me.Y2.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Y2.Name = "Y2"
        Me.Y2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Y2.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y2.Properties.Appearance.Options.UseBackColor = True
        Me.Y2.Properties.Appearance.Options.UseBorderColor = True
        Me.Y2.Properties.Appearance.Options.UseTextOptions = True
        Me.Y2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y2.Size = New System.Drawing.Size(70, 20)
        Me.Y2.StyleController = Me.LayoutControl1
        Me.Y2.TabIndex = 15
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
        Me.Print.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.Print.Location = New System.Drawing.Point(543, 169)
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
        Me.Image.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.Image.Location = New System.Drawing.Point(506, 169)
        Me.Image.MaximumSize = New System.Drawing.Size(26, 26)
        Me.Image.MinimumSize = New System.Drawing.Size(33, 26)
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(33, 26)
        Me.Image.StyleController = Me.LayoutControl1
        Me.Image.TabIndex = 12
        Me.Image.ToolTip = "Export the chart as a .png file"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.LCGRange, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(581, 347)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.AntennaPattern
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(501, 321)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CloseButton
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 321)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(581, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(501, 200)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(80, 121)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGRange
        '
        Me.LCGRange.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LCGRange.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGRange.AppearanceGroup.Options.UseTextOptions = True
        Me.LCGRange.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCGRange.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGRange.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIX1, Me.LCIX2, Me.LayoutControlItem17, Me.LCIY1, Me.LCIY2})
        Me.LCGRange.Location = New System.Drawing.Point(501, 0)
        Me.LCGRange.Name = "LCGRange"
        Me.LCGRange.OptionsItemText.TextToControlDistance = 5
        Me.LCGRange.Size = New System.Drawing.Size(80, 164)
        Me.LCGRange.Text = "LayoutControlGroup2"
        Me.LCGRange.TextVisible = False
        '
        'LCIX1
        '
        Me.LCIX1.Control = Me.X1
        Me.LCIX1.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX1.Location = New System.Drawing.Point(0, 0)
        Me.LCIX1.Name = "LCIX1"
        Me.LCIX1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIX1.Size = New System.Drawing.Size(74, 39)
        Me.LCIX1.Text = "X RANGE"
        Me.LCIX1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIX1.TextSize = New System.Drawing.Size(43, 13)
        '
        'LCIX2
        '
        Me.LCIX2.Control = Me.X2
        Me.LCIX2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX2.Location = New System.Drawing.Point(0, 39)
        Me.LCIX2.Name = "LCIX2"
        Me.LCIX2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIX2.Size = New System.Drawing.Size(74, 23)
        Me.LCIX2.Text = "X"
        Me.LCIX2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIX2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIX2.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.AutoRangeBtn
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 124)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(74, 34)
        Me.LayoutControlItem17.Text = " "
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LCIY1
        '
        Me.LCIY1.Control = Me.Y1
        Me.LCIY1.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY1.Location = New System.Drawing.Point(0, 62)
        Me.LCIY1.Name = "LCIY1"
        Me.LCIY1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIY1.Size = New System.Drawing.Size(74, 39)
        Me.LCIY1.Text = "Y RANGE"
        Me.LCIY1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIY1.TextSize = New System.Drawing.Size(43, 13)
        '
        'LCIY2
        '
        Me.LCIY2.Control = Me.Y2
        Me.LCIY2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY2.Location = New System.Drawing.Point(0, 101)
        Me.LCIY2.Name = "LCIY2"
        Me.LCIY2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIY2.Size = New System.Drawing.Size(74, 23)
        Me.LCIY2.Text = "X"
        Me.LCIY2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIY2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIY2.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIPrint, Me.LCIImage})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(501, 164)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(80, 36)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.Print
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(37, 0)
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
        'LCIImage
        '
        Me.LCIImage.Control = Me.Image
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(0, 0)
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
        'AntennaPatternDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 347)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "AntennaPatternDisplay"
        Me.Text = "Antenna Pattern Display"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.AntennaPattern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents AntennaPattern As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents X1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents X2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AutoRangeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Y1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Y2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCGRange As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIX1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIX2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIY2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Print As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIImage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPrint As DevExpress.XtraLayout.LayoutControlItem
End Class
