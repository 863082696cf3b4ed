Partial Class LinkStatisticsDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LinkStatisticsDisplay))
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SpaceLoss = New DevExpress.XtraEditors.SimpleButton()
        Me.ChooseLink = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Chart = New DevExpress.XtraCharts.ChartControl()
        Me.PrintButton = New DevExpress.XtraEditors.SimpleButton()
        Me.EportTSButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ImageButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ResolutionBox = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelUnderChart = New DevExpress.XtraEditors.LabelControl()
        Me.Elevation = New DevExpress.XtraEditors.SimpleButton()
        Me.CrossAngle = New DevExpress.XtraEditors.SimpleButton()
        Me.CrossGain = New DevExpress.XtraEditors.SimpleButton()
        Me.Position = New DevExpress.XtraEditors.SimpleButton()
        Me.Range = New DevExpress.XtraEditors.SimpleButton()
        Me.Doppler = New DevExpress.XtraEditors.SimpleButton()
        Me.ReceivedPower = New DevExpress.XtraEditors.SimpleButton()
        Me.Fraction = New DevExpress.XtraEditors.SimpleButton()
        Me.PFD = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.BOXReferenceTime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Values = New DevExpress.XtraEditors.SimpleButton()
        Me.CDF = New DevExpress.XtraEditors.SimpleButton()
        Me.Histogram = New DevExpress.XtraEditors.SimpleButton()
        Me.BOXTimeSeriesKind = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.X1 = New DevExpress.XtraEditors.TextEdit()
        Me.X2 = New DevExpress.XtraEditors.TextEdit()
        Me.AutoRangeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Y2 = New DevExpress.XtraEditors.TextEdit()
        Me.Y1 = New DevExpress.XtraEditors.TextEdit()
        Me.TXTButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITop = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGActions = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIXls = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGParameters = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIParameters = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElevation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICrossAngle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICrossGain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPosition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRange = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDoppler = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIReceivedPower = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFraction = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPFD = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISpaceLoss = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem13 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGChartType = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIChartType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem22 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIBoxReferenceTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICDF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIHistogram = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBoxTimeSeriesKind = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCGPlotRange = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIX1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIX2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIY3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIChartType1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGResolution = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIResolution = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResolutionBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BOXReferenceTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BOXTimeSeriesKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIXls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIParameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElevation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICrossAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICrossGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDoppler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIReceivedPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFraction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPFD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISpaceLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGChartType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChartType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBoxReferenceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIHistogram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBoxTimeSeriesKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGPlotRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIChartType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGResolution, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIResolution, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.SpaceLoss)
        Me.LayoutControl1.Controls.Add(Me.ChooseLink)
        Me.LayoutControl1.Controls.Add(Me.Chart)
        Me.LayoutControl1.Controls.Add(Me.PrintButton)
        Me.LayoutControl1.Controls.Add(Me.EportTSButton)
        Me.LayoutControl1.Controls.Add(Me.ImageButton)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.ResolutionBox)
        Me.LayoutControl1.Controls.Add(Me.LabelControl8)
        Me.LayoutControl1.Controls.Add(Me.LabelUnderChart)
        Me.LayoutControl1.Controls.Add(Me.Elevation)
        Me.LayoutControl1.Controls.Add(Me.CrossAngle)
        Me.LayoutControl1.Controls.Add(Me.CrossGain)
        Me.LayoutControl1.Controls.Add(Me.Position)
        Me.LayoutControl1.Controls.Add(Me.Range)
        Me.LayoutControl1.Controls.Add(Me.Doppler)
        Me.LayoutControl1.Controls.Add(Me.ReceivedPower)
        Me.LayoutControl1.Controls.Add(Me.Fraction)
        Me.LayoutControl1.Controls.Add(Me.PFD)
        Me.LayoutControl1.Controls.Add(Me.LabelControl9)
        Me.LayoutControl1.Controls.Add(Me.BOXReferenceTime)
        Me.LayoutControl1.Controls.Add(Me.Values)
        Me.LayoutControl1.Controls.Add(Me.CDF)
        Me.LayoutControl1.Controls.Add(Me.Histogram)
        Me.LayoutControl1.Controls.Add(Me.BOXTimeSeriesKind)
        Me.LayoutControl1.Controls.Add(Me.X1)
        Me.LayoutControl1.Controls.Add(Me.X2)
        Me.LayoutControl1.Controls.Add(Me.AutoRangeBtn)
        Me.LayoutControl1.Controls.Add(Me.Y2)
        Me.LayoutControl1.Controls.Add(Me.Y1)
        Me.LayoutControl1.Controls.Add(Me.TXTButton)
        Me.LayoutControl1.Controls.Add(Me.LabelControl11)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'SpaceLoss
        '
        Me.SpaceLoss.AllowFocus = False
        Me.SpaceLoss.Appearance.BackColor = System.Drawing.Color.White
        Me.SpaceLoss.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.SpaceLoss.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpaceLoss.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.SpaceLoss.Appearance.Options.UseBackColor = True
        Me.SpaceLoss.Appearance.Options.UseBorderColor = True
        Me.SpaceLoss.Appearance.Options.UseFont = True
        Me.SpaceLoss.Appearance.Options.UseForeColor = True
        Me.SpaceLoss.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.SpaceLoss.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.SpaceLoss.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.SpaceLoss.AppearanceHovered.Options.UseBackColor = True
        Me.SpaceLoss.AppearanceHovered.Options.UseBorderColor = True
        Me.SpaceLoss.AppearanceHovered.Options.UseForeColor = True
        Me.SpaceLoss.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpaceLoss.Location = New System.Drawing.Point(61, 231)
        Me.SpaceLoss.MaximumSize = New System.Drawing.Size(100, 25)
        Me.SpaceLoss.MinimumSize = New System.Drawing.Size(114, 25)
        Me.SpaceLoss.Name = "SpaceLoss"
        Me.SpaceLoss.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpaceLoss.Size = New System.Drawing.Size(114, 25)
        Me.SpaceLoss.StyleController = Me.LayoutControl1
        Me.SpaceLoss.TabIndex = 52
        Me.SpaceLoss.Text = "Space Loss"
        '
        'ChooseLink
        '
        Me.ChooseLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseLink.Location = New System.Drawing.Point(356, 2)
        Me.ChooseLink.MaximumSize = New System.Drawing.Size(0, 26)
        Me.ChooseLink.MinimumSize = New System.Drawing.Size(0, 26)
        Me.ChooseLink.Name = "ChooseLink"
        Me.ChooseLink.Properties.AllowFocused = False
        Me.ChooseLink.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.ChooseLink.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ChooseLink.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ChooseLink.Size = New System.Drawing.Size(416, 26)
        Me.ChooseLink.StyleController = Me.LayoutControl1
        Me.ChooseLink.TabIndex = 15
        '
        'Chart
        '
        Me.Chart.IndicatorsPaletteName = "Office"
        Me.Chart.Legend.Name = "Default Legend"
        Me.Chart.Location = New System.Drawing.Point(186, 32)
        Me.Chart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Chart.MaximumSize = New System.Drawing.Size(800, 400)
        Me.Chart.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Chart.Name = "Chart"
        Me.Chart.PaletteName = "Office"
        Me.Chart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.Chart.Size = New System.Drawing.Size(800, 400)
        Me.Chart.TabIndex = 14
        ChartTitle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartTitle1.Text = "LinkStatistics"
        ChartTitle1.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.Chart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'PrintButton
        '
        Me.PrintButton.AllowFocus = False
        Me.PrintButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.PrintButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.PrintButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.PrintButton.Appearance.Options.UseBackColor = True
        Me.PrintButton.Appearance.Options.UseBorderColor = True
        Me.PrintButton.Appearance.Options.UseFont = True
        Me.PrintButton.Appearance.Options.UseForeColor = True
        Me.PrintButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PrintButton.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.PrintButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PrintButton.AppearanceHovered.Options.UseBackColor = True
        Me.PrintButton.AppearanceHovered.Options.UseBorderColor = True
        Me.PrintButton.AppearanceHovered.Options.UseForeColor = True
        Me.PrintButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrintButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.PrintButton.ImageOptions.Image = CType(resources.GetObject("PrintButton.ImageOptions.Image"), System.Drawing.Image)
        Me.PrintButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.PrintButton.Location = New System.Drawing.Point(990, 32)
        Me.PrintButton.MaximumSize = New System.Drawing.Size(26, 26)
        Me.PrintButton.MinimumSize = New System.Drawing.Size(26, 26)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(26, 26)
        Me.PrintButton.StyleController = Me.LayoutControl1
        Me.PrintButton.TabIndex = 12
        Me.PrintButton.ToolTip = "Click it to print the chart"
        '
        'EportTSButton
        '
        Me.EportTSButton.AllowFocus = False
        Me.EportTSButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.EportTSButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.EportTSButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EportTSButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.EportTSButton.Appearance.Options.UseBackColor = True
        Me.EportTSButton.Appearance.Options.UseBorderColor = True
        Me.EportTSButton.Appearance.Options.UseFont = True
        Me.EportTSButton.Appearance.Options.UseForeColor = True
        Me.EportTSButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.EportTSButton.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.EportTSButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.EportTSButton.AppearanceHovered.Options.UseBackColor = True
        Me.EportTSButton.AppearanceHovered.Options.UseBorderColor = True
        Me.EportTSButton.AppearanceHovered.Options.UseForeColor = True
        Me.EportTSButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EportTSButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.EportTSButton.ImageOptions.Image = CType(resources.GetObject("EportTSButton.ImageOptions.Image"), System.Drawing.Image)
        Me.EportTSButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.EportTSButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.EportTSButton.Location = New System.Drawing.Point(776, 2)
        Me.EportTSButton.MaximumSize = New System.Drawing.Size(80, 26)
        Me.EportTSButton.MinimumSize = New System.Drawing.Size(100, 26)
        Me.EportTSButton.Name = "EportTSButton"
        Me.EportTSButton.Size = New System.Drawing.Size(100, 26)
        Me.EportTSButton.StyleController = Me.LayoutControl1
        Me.EportTSButton.TabIndex = 12
        Me.EportTSButton.Text = "EXPORT TS"
        Me.EportTSButton.ToolTip = "Press to generate .txt file with link parameters timeseries of the selected link."
        '
        'ImageButton
        '
        Me.ImageButton.AllowFocus = False
        Me.ImageButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ImageButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.ImageButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.ImageButton.Appearance.Options.UseBackColor = True
        Me.ImageButton.Appearance.Options.UseBorderColor = True
        Me.ImageButton.Appearance.Options.UseFont = True
        Me.ImageButton.Appearance.Options.UseForeColor = True
        Me.ImageButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ImageButton.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.ImageButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ImageButton.AppearanceHovered.Options.UseBackColor = True
        Me.ImageButton.AppearanceHovered.Options.UseBorderColor = True
        Me.ImageButton.AppearanceHovered.Options.UseForeColor = True
        Me.ImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.ImageButton.ImageOptions.Image = CType(resources.GetObject("ImageButton.ImageOptions.Image"), System.Drawing.Image)
        Me.ImageButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ImageButton.Location = New System.Drawing.Point(990, 62)
        Me.ImageButton.MaximumSize = New System.Drawing.Size(26, 26)
        Me.ImageButton.MinimumSize = New System.Drawing.Size(26, 26)
        Me.ImageButton.Name = "ImageButton"
        Me.ImageButton.Size = New System.Drawing.Size(26, 26)
        Me.ImageButton.StyleController = Me.LayoutControl1
        Me.ImageButton.TabIndex = 12
        Me.ImageButton.ToolTip = "Click it to export the chart in a .png file"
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
        Me.LabelControl1.Location = New System.Drawing.Point(59, 386)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(112, 18)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(118, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(118, 18)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "RESOLUTION"
        '
        'ResolutionBox
        '
        Me.ResolutionBox.Location = New System.Drawing.Point(61, 408)
        Me.ResolutionBox.MaximumSize = New System.Drawing.Size(80, 0)
        Me.ResolutionBox.MinimumSize = New System.Drawing.Size(114, 0)
        Me.ResolutionBox.Name = "ResolutionBox"
        Me.ResolutionBox.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ResolutionBox.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ResolutionBox.Properties.Appearance.Options.UseBackColor = True
        Me.ResolutionBox.Properties.Appearance.Options.UseBorderColor = True
        Me.ResolutionBox.Properties.Appearance.Options.UseTextOptions = True
        Me.ResolutionBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ResolutionBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ResolutionBox.Size = New System.Drawing.Size(114, 20)
        Me.ResolutionBox.StyleController = Me.LayoutControl1
        Me.ResolutionBox.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.Location = New System.Drawing.Point(59, 33)
        Me.LabelControl8.MaximumSize = New System.Drawing.Size(112, 18)
        Me.LabelControl8.MinimumSize = New System.Drawing.Size(118, 18)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(118, 18)
        Me.LabelControl8.StyleController = Me.LayoutControl1
        Me.LabelControl8.TabIndex = 47
        Me.LabelControl8.Text = "PARAMETERS"
        '
        'LabelUnderChart
        '
        Me.LabelUnderChart.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelUnderChart.Appearance.BorderColor = System.Drawing.Color.DarkRed
        Me.LabelUnderChart.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelUnderChart.Appearance.Options.UseBackColor = True
        Me.LabelUnderChart.Appearance.Options.UseBorderColor = True
        Me.LabelUnderChart.Appearance.Options.UseForeColor = True
        Me.LabelUnderChart.Appearance.Options.UseTextOptions = True
        Me.LabelUnderChart.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelUnderChart.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelUnderChart.Location = New System.Drawing.Point(184, 434)
        Me.LabelUnderChart.MaximumSize = New System.Drawing.Size(780, 14)
        Me.LabelUnderChart.MinimumSize = New System.Drawing.Size(780, 14)
        Me.LabelUnderChart.Name = "LabelUnderChart"
        Me.LabelUnderChart.Size = New System.Drawing.Size(780, 14)
        Me.LabelUnderChart.StyleController = Me.LayoutControl1
        Me.LabelUnderChart.TabIndex = 50
        Me.LabelUnderChart.Text = "temp"
        '
        'Elevation
        '
        Me.Elevation.AllowFocus = False
        Me.Elevation.Appearance.BackColor = System.Drawing.Color.White
        Me.Elevation.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Elevation.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Elevation.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Elevation.Appearance.Options.UseBackColor = True
        Me.Elevation.Appearance.Options.UseBorderColor = True
        Me.Elevation.Appearance.Options.UseFont = True
        Me.Elevation.Appearance.Options.UseForeColor = True
        Me.Elevation.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Elevation.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Elevation.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Elevation.AppearanceHovered.Options.UseBackColor = True
        Me.Elevation.AppearanceHovered.Options.UseBorderColor = True
        Me.Elevation.AppearanceHovered.Options.UseForeColor = True
        Me.Elevation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Elevation.Location = New System.Drawing.Point(61, 57)
        Me.Elevation.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Elevation.MinimumSize = New System.Drawing.Size(114, 25)
        Me.Elevation.Name = "Elevation"
        Me.Elevation.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Elevation.Size = New System.Drawing.Size(114, 25)
        Me.Elevation.StyleController = Me.LayoutControl1
        Me.Elevation.TabIndex = 45
        Me.Elevation.Text = "Elevation"
        '
        'CrossAngle
        '
        Me.CrossAngle.AllowFocus = False
        Me.CrossAngle.Appearance.BackColor = System.Drawing.Color.White
        Me.CrossAngle.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CrossAngle.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrossAngle.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CrossAngle.Appearance.Options.UseBackColor = True
        Me.CrossAngle.Appearance.Options.UseBorderColor = True
        Me.CrossAngle.Appearance.Options.UseFont = True
        Me.CrossAngle.Appearance.Options.UseForeColor = True
        Me.CrossAngle.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CrossAngle.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CrossAngle.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CrossAngle.AppearanceHovered.Options.UseBackColor = True
        Me.CrossAngle.AppearanceHovered.Options.UseBorderColor = True
        Me.CrossAngle.AppearanceHovered.Options.UseForeColor = True
        Me.CrossAngle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CrossAngle.Location = New System.Drawing.Point(61, 86)
        Me.CrossAngle.MaximumSize = New System.Drawing.Size(100, 25)
        Me.CrossAngle.MinimumSize = New System.Drawing.Size(114, 25)
        Me.CrossAngle.Name = "CrossAngle"
        Me.CrossAngle.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.CrossAngle.Size = New System.Drawing.Size(114, 25)
        Me.CrossAngle.StyleController = Me.LayoutControl1
        Me.CrossAngle.TabIndex = 45
        Me.CrossAngle.Text = "Cross Angle"
        '
        'CrossGain
        '
        Me.CrossGain.AllowFocus = False
        Me.CrossGain.Appearance.BackColor = System.Drawing.Color.White
        Me.CrossGain.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CrossGain.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrossGain.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CrossGain.Appearance.Options.UseBackColor = True
        Me.CrossGain.Appearance.Options.UseBorderColor = True
        Me.CrossGain.Appearance.Options.UseFont = True
        Me.CrossGain.Appearance.Options.UseForeColor = True
        Me.CrossGain.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CrossGain.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CrossGain.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CrossGain.AppearanceHovered.Options.UseBackColor = True
        Me.CrossGain.AppearanceHovered.Options.UseBorderColor = True
        Me.CrossGain.AppearanceHovered.Options.UseForeColor = True
        Me.CrossGain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CrossGain.Location = New System.Drawing.Point(61, 115)
        Me.CrossGain.MaximumSize = New System.Drawing.Size(100, 25)
        Me.CrossGain.MinimumSize = New System.Drawing.Size(114, 25)
        Me.CrossGain.Name = "CrossGain"
        Me.CrossGain.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.CrossGain.Size = New System.Drawing.Size(114, 25)
        Me.CrossGain.StyleController = Me.LayoutControl1
        Me.CrossGain.TabIndex = 45
        Me.CrossGain.Text = "Cross Gain"
        '
        'Position
        '
        Me.Position.AllowFocus = False
        Me.Position.Appearance.BackColor = System.Drawing.Color.White
        Me.Position.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Position.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Position.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Position.Appearance.Options.UseBackColor = True
        Me.Position.Appearance.Options.UseBorderColor = True
        Me.Position.Appearance.Options.UseFont = True
        Me.Position.Appearance.Options.UseForeColor = True
        Me.Position.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Position.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Position.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Position.AppearanceHovered.Options.UseBackColor = True
        Me.Position.AppearanceHovered.Options.UseBorderColor = True
        Me.Position.AppearanceHovered.Options.UseForeColor = True
        Me.Position.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Position.Location = New System.Drawing.Point(61, 144)
        Me.Position.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Position.MinimumSize = New System.Drawing.Size(114, 25)
        Me.Position.Name = "Position"
        Me.Position.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Position.Size = New System.Drawing.Size(114, 25)
        Me.Position.StyleController = Me.LayoutControl1
        Me.Position.TabIndex = 45
        Me.Position.Text = "Position [x,y,z]"
        '
        'Range
        '
        Me.Range.AllowFocus = False
        Me.Range.Appearance.BackColor = System.Drawing.Color.White
        Me.Range.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Range.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Range.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Range.Appearance.Options.UseBackColor = True
        Me.Range.Appearance.Options.UseBorderColor = True
        Me.Range.Appearance.Options.UseFont = True
        Me.Range.Appearance.Options.UseForeColor = True
        Me.Range.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Range.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Range.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Range.AppearanceHovered.Options.UseBackColor = True
        Me.Range.AppearanceHovered.Options.UseBorderColor = True
        Me.Range.AppearanceHovered.Options.UseForeColor = True
        Me.Range.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Range.Location = New System.Drawing.Point(61, 173)
        Me.Range.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Range.MinimumSize = New System.Drawing.Size(114, 25)
        Me.Range.Name = "Range"
        Me.Range.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Range.Size = New System.Drawing.Size(114, 25)
        Me.Range.StyleController = Me.LayoutControl1
        Me.Range.TabIndex = 45
        Me.Range.Text = "Range"
        '
        'Doppler
        '
        Me.Doppler.AllowFocus = False
        Me.Doppler.Appearance.BackColor = System.Drawing.Color.White
        Me.Doppler.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Doppler.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Doppler.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Doppler.Appearance.Options.UseBackColor = True
        Me.Doppler.Appearance.Options.UseBorderColor = True
        Me.Doppler.Appearance.Options.UseFont = True
        Me.Doppler.Appearance.Options.UseForeColor = True
        Me.Doppler.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Doppler.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Doppler.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Doppler.AppearanceHovered.Options.UseBackColor = True
        Me.Doppler.AppearanceHovered.Options.UseBorderColor = True
        Me.Doppler.AppearanceHovered.Options.UseForeColor = True
        Me.Doppler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Doppler.Location = New System.Drawing.Point(61, 202)
        Me.Doppler.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Doppler.MinimumSize = New System.Drawing.Size(114, 25)
        Me.Doppler.Name = "Doppler"
        Me.Doppler.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Doppler.Size = New System.Drawing.Size(114, 25)
        Me.Doppler.StyleController = Me.LayoutControl1
        Me.Doppler.TabIndex = 45
        Me.Doppler.Text = "Doppler"
        '
        'ReceivedPower
        '
        Me.ReceivedPower.AllowFocus = False
        Me.ReceivedPower.Appearance.BackColor = System.Drawing.Color.White
        Me.ReceivedPower.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ReceivedPower.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceivedPower.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ReceivedPower.Appearance.Options.UseBackColor = True
        Me.ReceivedPower.Appearance.Options.UseBorderColor = True
        Me.ReceivedPower.Appearance.Options.UseFont = True
        Me.ReceivedPower.Appearance.Options.UseForeColor = True
        Me.ReceivedPower.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.ReceivedPower.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.ReceivedPower.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.ReceivedPower.AppearanceHovered.Options.UseBackColor = True
        Me.ReceivedPower.AppearanceHovered.Options.UseBorderColor = True
        Me.ReceivedPower.AppearanceHovered.Options.UseForeColor = True
        Me.ReceivedPower.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReceivedPower.Location = New System.Drawing.Point(61, 260)
        Me.ReceivedPower.MaximumSize = New System.Drawing.Size(100, 25)
        Me.ReceivedPower.MinimumSize = New System.Drawing.Size(114, 25)
        Me.ReceivedPower.Name = "ReceivedPower"
        Me.ReceivedPower.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.ReceivedPower.Size = New System.Drawing.Size(114, 25)
        Me.ReceivedPower.StyleController = Me.LayoutControl1
        Me.ReceivedPower.TabIndex = 45
        Me.ReceivedPower.Text = "Received Power"
        '
        'Fraction
        '
        Me.Fraction.AllowFocus = False
        Me.Fraction.Appearance.BackColor = System.Drawing.Color.White
        Me.Fraction.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Fraction.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fraction.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Fraction.Appearance.Options.UseBackColor = True
        Me.Fraction.Appearance.Options.UseBorderColor = True
        Me.Fraction.Appearance.Options.UseFont = True
        Me.Fraction.Appearance.Options.UseForeColor = True
        Me.Fraction.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Fraction.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Fraction.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Fraction.AppearanceHovered.Options.UseBackColor = True
        Me.Fraction.AppearanceHovered.Options.UseBorderColor = True
        Me.Fraction.AppearanceHovered.Options.UseForeColor = True
        Me.Fraction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fraction.Location = New System.Drawing.Point(61, 289)
        Me.Fraction.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Fraction.MinimumSize = New System.Drawing.Size(114, 25)
        Me.Fraction.Name = "Fraction"
        Me.Fraction.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Fraction.Size = New System.Drawing.Size(114, 25)
        Me.Fraction.StyleController = Me.LayoutControl1
        Me.Fraction.TabIndex = 45
        Me.Fraction.Text = "Spectrum Fraction"
        '
        'PFD
        '
        Me.PFD.AllowFocus = False
        Me.PFD.Appearance.BackColor = System.Drawing.Color.White
        Me.PFD.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.PFD.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFD.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.PFD.Appearance.Options.UseBackColor = True
        Me.PFD.Appearance.Options.UseBorderColor = True
        Me.PFD.Appearance.Options.UseFont = True
        Me.PFD.Appearance.Options.UseForeColor = True
        Me.PFD.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.PFD.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.PFD.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PFD.AppearanceHovered.Options.UseBackColor = True
        Me.PFD.AppearanceHovered.Options.UseBorderColor = True
        Me.PFD.AppearanceHovered.Options.UseForeColor = True
        Me.PFD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PFD.Location = New System.Drawing.Point(61, 318)
        Me.PFD.MaximumSize = New System.Drawing.Size(100, 25)
        Me.PFD.MinimumSize = New System.Drawing.Size(114, 25)
        Me.PFD.Name = "PFD"
        Me.PFD.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.PFD.Size = New System.Drawing.Size(114, 25)
        Me.PFD.StyleController = Me.LayoutControl1
        Me.PFD.TabIndex = 45
        Me.PFD.Text = "PFD"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.Location = New System.Drawing.Point(485, 451)
        Me.LabelControl9.MaximumSize = New System.Drawing.Size(312, 18)
        Me.LabelControl9.MinimumSize = New System.Drawing.Size(312, 18)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(312, 18)
        Me.LabelControl9.StyleController = Me.LayoutControl1
        Me.LabelControl9.TabIndex = 48
        Me.LabelControl9.Text = "CHART TYPE"
        '
        'BOXReferenceTime
        '
        Me.BOXReferenceTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BOXReferenceTime.EditValue = "wrt Simulation Time"
        Me.BOXReferenceTime.Location = New System.Drawing.Point(590, 506)
        Me.BOXReferenceTime.MaximumSize = New System.Drawing.Size(204, 25)
        Me.BOXReferenceTime.MinimumSize = New System.Drawing.Size(204, 25)
        Me.BOXReferenceTime.Name = "BOXReferenceTime"
        Me.BOXReferenceTime.Properties.AllowFocused = False
        Me.BOXReferenceTime.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.BOXReferenceTime.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.BOXReferenceTime.Properties.Appearance.Options.UseBackColor = True
        Me.BOXReferenceTime.Properties.Appearance.Options.UseBorderColor = True
        Me.BOXReferenceTime.Properties.Appearance.Options.UseTextOptions = True
        Me.BOXReferenceTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BOXReferenceTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject5.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject5.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject5.Options.UseBackColor = True
        SerializableAppearanceObject5.Options.UseBorderColor = True
        SerializableAppearanceObject5.Options.UseForeColor = True
        Me.BOXReferenceTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.BOXReferenceTime.Properties.DropDownRows = 3
        Me.BOXReferenceTime.Properties.Items.AddRange(New Object() {"wrt Simulation Time", "wrt Contact Time", "Absolute Values"})
        Me.BOXReferenceTime.Properties.ShowPopupShadow = False
        Me.BOXReferenceTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.BOXReferenceTime.Size = New System.Drawing.Size(204, 25)
        Me.BOXReferenceTime.StyleController = Me.LayoutControl1
        Me.BOXReferenceTime.TabIndex = 51
        '
        'Values
        '
        Me.Values.AllowFocus = False
        Me.Values.Appearance.BackColor = System.Drawing.Color.White
        Me.Values.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Values.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Values.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Values.Appearance.Options.UseBackColor = True
        Me.Values.Appearance.Options.UseBorderColor = True
        Me.Values.Appearance.Options.UseFont = True
        Me.Values.Appearance.Options.UseForeColor = True
        Me.Values.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Values.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Values.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Values.AppearanceHovered.Options.UseBackColor = True
        Me.Values.AppearanceHovered.Options.UseBorderColor = True
        Me.Values.AppearanceHovered.Options.UseForeColor = True
        Me.Values.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Values.Location = New System.Drawing.Point(487, 477)
        Me.Values.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Values.MinimumSize = New System.Drawing.Size(100, 25)
        Me.Values.Name = "Values"
        Me.Values.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Values.Size = New System.Drawing.Size(100, 25)
        Me.Values.StyleController = Me.LayoutControl1
        Me.Values.TabIndex = 45
        Me.Values.Text = "TIME SERIES"
        '
        'CDF
        '
        Me.CDF.AllowFocus = False
        Me.CDF.Appearance.BackColor = System.Drawing.Color.White
        Me.CDF.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CDF.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CDF.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CDF.Appearance.Options.UseBackColor = True
        Me.CDF.Appearance.Options.UseBorderColor = True
        Me.CDF.Appearance.Options.UseFont = True
        Me.CDF.Appearance.Options.UseForeColor = True
        Me.CDF.AppearanceDisabled.BorderColor = System.Drawing.Color.LightGray
        Me.CDF.AppearanceDisabled.ForeColor = System.Drawing.Color.LightGray
        Me.CDF.AppearanceDisabled.Options.UseBorderColor = True
        Me.CDF.AppearanceDisabled.Options.UseForeColor = True
        Me.CDF.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.CDF.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.CDF.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CDF.AppearanceHovered.Options.UseBackColor = True
        Me.CDF.AppearanceHovered.Options.UseBorderColor = True
        Me.CDF.AppearanceHovered.Options.UseForeColor = True
        Me.CDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDF.Location = New System.Drawing.Point(590, 477)
        Me.CDF.MaximumSize = New System.Drawing.Size(100, 25)
        Me.CDF.MinimumSize = New System.Drawing.Size(100, 25)
        Me.CDF.Name = "CDF"
        Me.CDF.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.CDF.Size = New System.Drawing.Size(100, 25)
        Me.CDF.StyleController = Me.LayoutControl1
        Me.CDF.TabIndex = 45
        Me.CDF.Text = "CDF"
        '
        'Histogram
        '
        Me.Histogram.AllowFocus = False
        Me.Histogram.Appearance.BackColor = System.Drawing.Color.White
        Me.Histogram.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Histogram.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Histogram.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Histogram.Appearance.Options.UseBackColor = True
        Me.Histogram.Appearance.Options.UseBorderColor = True
        Me.Histogram.Appearance.Options.UseFont = True
        Me.Histogram.Appearance.Options.UseForeColor = True
        Me.Histogram.AppearanceDisabled.BorderColor = System.Drawing.Color.LightGray
        Me.Histogram.AppearanceDisabled.ForeColor = System.Drawing.Color.LightGray
        Me.Histogram.AppearanceDisabled.Options.UseBorderColor = True
        Me.Histogram.AppearanceDisabled.Options.UseForeColor = True
        Me.Histogram.AppearanceHovered.BackColor = System.Drawing.Color.SlateGray
        Me.Histogram.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.Histogram.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.Histogram.AppearanceHovered.Options.UseBackColor = True
        Me.Histogram.AppearanceHovered.Options.UseBorderColor = True
        Me.Histogram.AppearanceHovered.Options.UseForeColor = True
        Me.Histogram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Histogram.Location = New System.Drawing.Point(694, 477)
        Me.Histogram.MaximumSize = New System.Drawing.Size(100, 25)
        Me.Histogram.MinimumSize = New System.Drawing.Size(100, 25)
        Me.Histogram.Name = "Histogram"
        Me.Histogram.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.Histogram.Size = New System.Drawing.Size(100, 25)
        Me.Histogram.StyleController = Me.LayoutControl1
        Me.Histogram.TabIndex = 45
        Me.Histogram.Text = "HISTOGRAM"
        '
        'BOXTimeSeriesKind
        '
        Me.BOXTimeSeriesKind.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BOXTimeSeriesKind.EditValue = "Dot"
        Me.BOXTimeSeriesKind.Location = New System.Drawing.Point(487, 506)
        Me.BOXTimeSeriesKind.MaximumSize = New System.Drawing.Size(100, 25)
        Me.BOXTimeSeriesKind.MinimumSize = New System.Drawing.Size(100, 25)
        Me.BOXTimeSeriesKind.Name = "BOXTimeSeriesKind"
        Me.BOXTimeSeriesKind.Properties.AllowFocused = False
        Me.BOXTimeSeriesKind.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.BOXTimeSeriesKind.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.BOXTimeSeriesKind.Properties.Appearance.Options.UseBackColor = True
        Me.BOXTimeSeriesKind.Properties.Appearance.Options.UseBorderColor = True
        Me.BOXTimeSeriesKind.Properties.Appearance.Options.UseTextOptions = True
        Me.BOXTimeSeriesKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BOXTimeSeriesKind.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject9.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject9.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject9.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject9.Options.UseBackColor = True
        SerializableAppearanceObject9.Options.UseBorderColor = True
        SerializableAppearanceObject9.Options.UseForeColor = True
        Me.BOXTimeSeriesKind.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.BOXTimeSeriesKind.Properties.DropDownRows = 3
        Me.BOXTimeSeriesKind.Properties.Items.AddRange(New Object() {"Dot", "Line"})
        Me.BOXTimeSeriesKind.Properties.ShowPopupShadow = False
        Me.BOXTimeSeriesKind.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.BOXTimeSeriesKind.Size = New System.Drawing.Size(100, 25)
        Me.BOXTimeSeriesKind.StyleController = Me.LayoutControl1
        Me.BOXTimeSeriesKind.TabIndex = 51
        '
        'X1
        '
        Me.X1.Location = New System.Drawing.Point(189, 490)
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
        Me.X2.Location = New System.Drawing.Point(189, 512)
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
        Me.AutoRangeBtn.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.AutoRangeBtn.Location = New System.Drawing.Point(337, 490)
        Me.AutoRangeBtn.MaximumSize = New System.Drawing.Size(60, 18)
        Me.AutoRangeBtn.MinimumSize = New System.Drawing.Size(60, 42)
        Me.AutoRangeBtn.Name = "AutoRangeBtn"
        Me.AutoRangeBtn.Size = New System.Drawing.Size(60, 42)
        Me.AutoRangeBtn.StyleController = Me.LayoutControl1
        Me.AutoRangeBtn.TabIndex = 53
        Me.AutoRangeBtn.Text = "AUTO " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RANGE"
        '
        'Y2
        '
        Me.Y2.Location = New System.Drawing.Point(263, 512)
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
        'Y1
        '
        Me.Y1.Location = New System.Drawing.Point(263, 490)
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
        'TXTButton
        '
        Me.TXTButton.AllowFocus = False
        Me.TXTButton.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.TXTButton.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.TXTButton.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTButton.Appearance.ForeColor = System.Drawing.Color.White
        Me.TXTButton.Appearance.Options.UseBackColor = True
        Me.TXTButton.Appearance.Options.UseBorderColor = True
        Me.TXTButton.Appearance.Options.UseFont = True
        Me.TXTButton.Appearance.Options.UseForeColor = True
        Me.TXTButton.AppearanceHovered.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TXTButton.AppearanceHovered.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.TXTButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.TXTButton.AppearanceHovered.Options.UseBackColor = True
        Me.TXTButton.AppearanceHovered.Options.UseBorderColor = True
        Me.TXTButton.AppearanceHovered.Options.UseForeColor = True
        Me.TXTButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXTButton.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.TXTButton.ImageOptions.Image = CType(resources.GetObject("TXTButton.ImageOptions.Image"), System.Drawing.Image)
        Me.TXTButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.TXTButton.Location = New System.Drawing.Point(990, 92)
        Me.TXTButton.MaximumSize = New System.Drawing.Size(26, 26)
        Me.TXTButton.MinimumSize = New System.Drawing.Size(26, 26)
        Me.TXTButton.Name = "TXTButton"
        Me.TXTButton.Size = New System.Drawing.Size(26, 26)
        Me.TXTButton.StyleController = Me.LayoutControl1
        Me.TXTButton.TabIndex = 12
        Me.TXTButton.ToolTip = "Click it to export the timeseries in a .txt file"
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
        Me.LabelControl11.Location = New System.Drawing.Point(187, 451)
        Me.LabelControl11.MaximumSize = New System.Drawing.Size(84, 18)
        Me.LabelControl11.MinimumSize = New System.Drawing.Size(212, 18)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(212, 18)
        Me.LabelControl11.StyleController = Me.LayoutControl1
        Me.LabelControl11.TabIndex = 48
        Me.LabelControl11.Text = "CHART AXIS"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCITop, Me.EmptySpaceItem4, Me.LCGActions, Me.LCIXls, Me.LCGParameters, Me.EmptySpaceItem5, Me.EmptySpaceItem7, Me.EmptySpaceItem11, Me.EmptySpaceItem13, Me.LCGChartType, Me.EmptySpaceItem1, Me.LCGPlotRange, Me.EmptySpaceItem2, Me.EmptySpaceItem6, Me.EmptySpaceItem8, Me.EmptySpaceItem10, Me.LCILabel, Me.LCGResolution})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1064, 550)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.Chart
        Me.LayoutControlItem1.Location = New System.Drawing.Point(184, 30)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(804, 404)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(804, 404)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(804, 404)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LCITop
        '
        Me.LCITop.Control = Me.ChooseLink
        Me.LCITop.Location = New System.Drawing.Point(184, 0)
        Me.LCITop.MinSize = New System.Drawing.Size(400, 22)
        Me.LCITop.Name = "LCITop"
        Me.LCITop.Padding = New DevExpress.XtraLayout.Utils.Padding(172, 2, 2, 2)
        Me.LCITop.Size = New System.Drawing.Size(590, 30)
        Me.LCITop.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITop.Text = "Chose link"
        Me.LCITop.TextLocation = DevExpress.Utils.Locations.Right
        Me.LCITop.TextSize = New System.Drawing.Size(0, 0)
        Me.LCITop.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(180, 30)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(180, 30)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(180, 30)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGActions
        '
        Me.LCGActions.GroupBordersVisible = False
        Me.LCGActions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIPrint, Me.LCIImage, Me.LCIImage1})
        Me.LCGActions.Location = New System.Drawing.Point(988, 30)
        Me.LCGActions.Name = "LCGActions"
        Me.LCGActions.OptionsItemText.TextToControlDistance = 5
        Me.LCGActions.Size = New System.Drawing.Size(30, 404)
        Me.LCGActions.Text = "Action"
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.PrintButton
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(0, 0)
        Me.LCIPrint.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIPrint.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIPrint.Name = "LCIPrint"
        Me.LCIPrint.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPrint.Size = New System.Drawing.Size(30, 30)
        Me.LCIPrint.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPrint.Text = "LCISingleStep"
        Me.LCIPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPrint.TextVisible = False
        '
        'LCIImage
        '
        Me.LCIImage.Control = Me.ImageButton
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(0, 30)
        Me.LCIImage.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIImage.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIImage.Name = "LCIImage"
        Me.LCIImage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage.Size = New System.Drawing.Size(30, 30)
        Me.LCIImage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage.Text = "LCISingleStep"
        Me.LCIImage.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage.TextVisible = False
        '
        'LCIImage1
        '
        Me.LCIImage1.Control = Me.TXTButton
        Me.LCIImage1.CustomizationFormText = "LCISingleStep"
        Me.LCIImage1.Location = New System.Drawing.Point(0, 60)
        Me.LCIImage1.MaxSize = New System.Drawing.Size(30, 30)
        Me.LCIImage1.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIImage1.Name = "LCIImage1"
        Me.LCIImage1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIImage1.Size = New System.Drawing.Size(30, 344)
        Me.LCIImage1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage1.Text = "LCISingleStep"
        Me.LCIImage1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage1.TextVisible = False
        '
        'LCIXls
        '
        Me.LCIXls.Control = Me.EportTSButton
        Me.LCIXls.CustomizationFormText = "LCISingleStep"
        Me.LCIXls.Location = New System.Drawing.Point(774, 0)
        Me.LCIXls.MaxSize = New System.Drawing.Size(244, 30)
        Me.LCIXls.MinSize = New System.Drawing.Size(30, 30)
        Me.LCIXls.Name = "LCIXls"
        Me.LCIXls.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 142, 2, 2)
        Me.LCIXls.Size = New System.Drawing.Size(244, 30)
        Me.LCIXls.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIXls.Text = "LCISingleStep"
        Me.LCIXls.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIXls.TextVisible = False
        '
        'LCGParameters
        '
        Me.LCGParameters.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGParameters.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGParameters.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIParameters, Me.LCIElevation, Me.LCICrossAngle, Me.LCICrossGain, Me.LCIPosition, Me.LCIRange, Me.LCIDoppler, Me.LCIReceivedPower, Me.LCIFraction, Me.LCIPFD, Me.LCISpaceLoss})
        Me.LCGParameters.Location = New System.Drawing.Point(56, 30)
        Me.LCGParameters.Name = "LCGParameters"
        Me.LCGParameters.OptionsItemText.TextToControlDistance = 5
        Me.LCGParameters.Size = New System.Drawing.Size(124, 318)
        Me.LCGParameters.Text = "Parameters"
        Me.LCGParameters.TextVisible = False
        '
        'LCIParameters
        '
        Me.LCIParameters.Control = Me.LabelControl8
        Me.LCIParameters.CustomizationFormText = "LayoutControlItem8"
        Me.LCIParameters.Location = New System.Drawing.Point(0, 0)
        Me.LCIParameters.MaxSize = New System.Drawing.Size(116, 22)
        Me.LCIParameters.MinSize = New System.Drawing.Size(116, 22)
        Me.LCIParameters.Name = "LCIParameters"
        Me.LCIParameters.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCIParameters.Size = New System.Drawing.Size(118, 22)
        Me.LCIParameters.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIParameters.Text = "LayoutControlItem8"
        Me.LCIParameters.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIParameters.TextVisible = False
        '
        'LCIElevation
        '
        Me.LCIElevation.Control = Me.Elevation
        Me.LCIElevation.CustomizationFormText = "LayoutControlItem2"
        Me.LCIElevation.Location = New System.Drawing.Point(0, 22)
        Me.LCIElevation.Name = "LCIElevation"
        Me.LCIElevation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIElevation.Size = New System.Drawing.Size(118, 29)
        Me.LCIElevation.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIElevation.TextVisible = False
        '
        'LCICrossAngle
        '
        Me.LCICrossAngle.Control = Me.CrossAngle
        Me.LCICrossAngle.CustomizationFormText = "LayoutControlItem2"
        Me.LCICrossAngle.Location = New System.Drawing.Point(0, 51)
        Me.LCICrossAngle.Name = "LCICrossAngle"
        Me.LCICrossAngle.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICrossAngle.Size = New System.Drawing.Size(118, 29)
        Me.LCICrossAngle.Text = "LCIElevation"
        Me.LCICrossAngle.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICrossAngle.TextVisible = False
        '
        'LCICrossGain
        '
        Me.LCICrossGain.Control = Me.CrossGain
        Me.LCICrossGain.CustomizationFormText = "LayoutControlItem2"
        Me.LCICrossGain.Location = New System.Drawing.Point(0, 80)
        Me.LCICrossGain.Name = "LCICrossGain"
        Me.LCICrossGain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICrossGain.Size = New System.Drawing.Size(118, 29)
        Me.LCICrossGain.Text = "LCIElevation"
        Me.LCICrossGain.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICrossGain.TextVisible = False
        '
        'LCIPosition
        '
        Me.LCIPosition.Control = Me.Position
        Me.LCIPosition.CustomizationFormText = "LayoutControlItem2"
        Me.LCIPosition.Location = New System.Drawing.Point(0, 109)
        Me.LCIPosition.Name = "LCIPosition"
        Me.LCIPosition.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPosition.Size = New System.Drawing.Size(118, 29)
        Me.LCIPosition.Text = "LCIElevation"
        Me.LCIPosition.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPosition.TextVisible = False
        '
        'LCIRange
        '
        Me.LCIRange.Control = Me.Range
        Me.LCIRange.CustomizationFormText = "LayoutControlItem2"
        Me.LCIRange.Location = New System.Drawing.Point(0, 138)
        Me.LCIRange.Name = "LCIRange"
        Me.LCIRange.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIRange.Size = New System.Drawing.Size(118, 29)
        Me.LCIRange.Text = "LCIElevation"
        Me.LCIRange.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIRange.TextVisible = False
        '
        'LCIDoppler
        '
        Me.LCIDoppler.Control = Me.Doppler
        Me.LCIDoppler.CustomizationFormText = "LayoutControlItem2"
        Me.LCIDoppler.Location = New System.Drawing.Point(0, 167)
        Me.LCIDoppler.Name = "LCIDoppler"
        Me.LCIDoppler.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDoppler.Size = New System.Drawing.Size(118, 29)
        Me.LCIDoppler.Text = "LCIElevation"
        Me.LCIDoppler.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDoppler.TextVisible = False
        '
        'LCIReceivedPower
        '
        Me.LCIReceivedPower.Control = Me.ReceivedPower
        Me.LCIReceivedPower.CustomizationFormText = "LayoutControlItem2"
        Me.LCIReceivedPower.Location = New System.Drawing.Point(0, 225)
        Me.LCIReceivedPower.Name = "LCIReceivedPower"
        Me.LCIReceivedPower.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIReceivedPower.Size = New System.Drawing.Size(118, 29)
        Me.LCIReceivedPower.Text = "LCIElevation"
        Me.LCIReceivedPower.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIReceivedPower.TextVisible = False
        '
        'LCIFraction
        '
        Me.LCIFraction.Control = Me.Fraction
        Me.LCIFraction.CustomizationFormText = "LayoutControlItem2"
        Me.LCIFraction.Location = New System.Drawing.Point(0, 254)
        Me.LCIFraction.Name = "LCIFraction"
        Me.LCIFraction.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFraction.Size = New System.Drawing.Size(118, 29)
        Me.LCIFraction.Text = "LCIElevation"
        Me.LCIFraction.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIFraction.TextVisible = False
        '
        'LCIPFD
        '
        Me.LCIPFD.Control = Me.PFD
        Me.LCIPFD.CustomizationFormText = "LayoutControlItem2"
        Me.LCIPFD.Location = New System.Drawing.Point(0, 283)
        Me.LCIPFD.Name = "LCIPFD"
        Me.LCIPFD.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIPFD.Size = New System.Drawing.Size(118, 29)
        Me.LCIPFD.Text = "PFD"
        Me.LCIPFD.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPFD.TextVisible = False
        '
        'LCISpaceLoss
        '
        Me.LCISpaceLoss.Control = Me.SpaceLoss
        Me.LCISpaceLoss.Location = New System.Drawing.Point(0, 196)
        Me.LCISpaceLoss.Name = "LCISpaceLoss"
        Me.LCISpaceLoss.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISpaceLoss.Size = New System.Drawing.Size(118, 29)
        Me.LCISpaceLoss.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISpaceLoss.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(1018, 0)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(10, 30)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(46, 537)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 30)
        Me.EmptySpaceItem7.MaxSize = New System.Drawing.Size(56, 0)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(56, 30)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(56, 475)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(56, 348)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(124, 35)
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem13
        '
        Me.EmptySpaceItem13.AllowHotTrack = False
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(56, 433)
        Me.EmptySpaceItem13.MaxSize = New System.Drawing.Size(124, 72)
        Me.EmptySpaceItem13.MinSize = New System.Drawing.Size(124, 72)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(124, 72)
        Me.EmptySpaceItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGChartType
        '
        Me.LCGChartType.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGChartType.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGChartType.CustomizationFormText = "Chart type"
        Me.LCGChartType.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIChartType, Me.EmptySpaceItem22, Me.LCIBoxReferenceTime, Me.LayoutControlItem5, Me.LCICDF, Me.LCIHistogram, Me.LCIBoxTimeSeriesKind})
        Me.LCGChartType.Location = New System.Drawing.Point(482, 448)
        Me.LCGChartType.Name = "LCGChartType"
        Me.LCGChartType.OptionsItemText.TextToControlDistance = 5
        Me.LCGChartType.Size = New System.Drawing.Size(317, 89)
        Me.LCGChartType.Text = "Chart type"
        Me.LCGChartType.TextVisible = False
        '
        'LCIChartType
        '
        Me.LCIChartType.Control = Me.LabelControl9
        Me.LCIChartType.CustomizationFormText = "LayoutControlItem9"
        Me.LCIChartType.Location = New System.Drawing.Point(0, 0)
        Me.LCIChartType.MaxSize = New System.Drawing.Size(234, 22)
        Me.LCIChartType.MinSize = New System.Drawing.Size(200, 22)
        Me.LCIChartType.Name = "LCIChartType"
        Me.LCIChartType.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCIChartType.Size = New System.Drawing.Size(311, 22)
        Me.LCIChartType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChartType.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChartType.TextVisible = False
        '
        'EmptySpaceItem22
        '
        Me.EmptySpaceItem22.AllowHotTrack = False
        Me.EmptySpaceItem22.CustomizationFormText = "EmptySpaceItem22"
        Me.EmptySpaceItem22.Location = New System.Drawing.Point(0, 22)
        Me.EmptySpaceItem22.MaxSize = New System.Drawing.Size(0, 2)
        Me.EmptySpaceItem22.MinSize = New System.Drawing.Size(10, 2)
        Me.EmptySpaceItem22.Name = "EmptySpaceItem22"
        Me.EmptySpaceItem22.Size = New System.Drawing.Size(311, 2)
        Me.EmptySpaceItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem22.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIBoxReferenceTime
        '
        Me.LCIBoxReferenceTime.Control = Me.BOXReferenceTime
        Me.LCIBoxReferenceTime.CustomizationFormText = "LCIBoxReferenceTime"
        Me.LCIBoxReferenceTime.Location = New System.Drawing.Point(103, 53)
        Me.LCIBoxReferenceTime.Name = "LCIBoxReferenceTime"
        Me.LCIBoxReferenceTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIBoxReferenceTime.Size = New System.Drawing.Size(208, 30)
        Me.LCIBoxReferenceTime.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBoxReferenceTime.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.Values
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(103, 29)
        Me.LayoutControlItem5.Text = "LayoutControlItem2"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LCICDF
        '
        Me.LCICDF.Control = Me.CDF
        Me.LCICDF.CustomizationFormText = "LayoutControlItem2"
        Me.LCICDF.Location = New System.Drawing.Point(103, 24)
        Me.LCICDF.Name = "LCICDF"
        Me.LCICDF.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICDF.Size = New System.Drawing.Size(104, 29)
        Me.LCICDF.Text = "LayoutControlItem2"
        Me.LCICDF.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICDF.TextVisible = False
        '
        'LCIHistogram
        '
        Me.LCIHistogram.Control = Me.Histogram
        Me.LCIHistogram.CustomizationFormText = "LayoutControlItem2"
        Me.LCIHistogram.Location = New System.Drawing.Point(207, 24)
        Me.LCIHistogram.Name = "LCIHistogram"
        Me.LCIHistogram.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIHistogram.Size = New System.Drawing.Size(104, 29)
        Me.LCIHistogram.Text = "LayoutControlItem2"
        Me.LCIHistogram.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIHistogram.TextVisible = False
        '
        'LCIBoxTimeSeriesKind
        '
        Me.LCIBoxTimeSeriesKind.Control = Me.BOXTimeSeriesKind
        Me.LCIBoxTimeSeriesKind.CustomizationFormText = "LCIBoxReferenceTime"
        Me.LCIBoxTimeSeriesKind.Location = New System.Drawing.Point(0, 53)
        Me.LCIBoxTimeSeriesKind.Name = "LCIBoxTimeSeriesKind"
        Me.LCIBoxTimeSeriesKind.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LCIBoxTimeSeriesKind.Size = New System.Drawing.Size(103, 30)
        Me.LCIBoxTimeSeriesKind.Text = "LCIBoxReferenceTime"
        Me.LCIBoxTimeSeriesKind.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBoxTimeSeriesKind.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(402, 448)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(80, 88)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(80, 88)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(80, 89)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCGPlotRange
        '
        Me.LCGPlotRange.CustomizationFormText = "LayoutControlGroup2"
        Me.LCGPlotRange.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIX1, Me.LCIX2, Me.LCIY2, Me.LCIY3, Me.LCIChartType1, Me.LayoutControlItem19})
        Me.LCGPlotRange.Location = New System.Drawing.Point(184, 448)
        Me.LCGPlotRange.Name = "LCGPlotRange"
        Me.LCGPlotRange.OptionsItemText.TextToControlDistance = 5
        Me.LCGPlotRange.Size = New System.Drawing.Size(218, 89)
        Me.LCGPlotRange.Text = "LayoutControlGroup2"
        Me.LCGPlotRange.TextVisible = False
        '
        'LCIX1
        '
        Me.LCIX1.Control = Me.X1
        Me.LCIX1.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX1.Location = New System.Drawing.Point(0, 22)
        Me.LCIX1.Name = "LCIX1"
        Me.LCIX1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIX1.Size = New System.Drawing.Size(74, 38)
        Me.LCIX1.Text = "X RANGE"
        Me.LCIX1.TextLocation = DevExpress.Utils.Locations.Right
        Me.LCIX1.TextSize = New System.Drawing.Size(43, 13)
        '
        'LCIX2
        '
        Me.LCIX2.Control = Me.X2
        Me.LCIX2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIX2.Location = New System.Drawing.Point(0, 60)
        Me.LCIX2.Name = "LCIX2"
        Me.LCIX2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIX2.Size = New System.Drawing.Size(74, 23)
        Me.LCIX2.Text = "X"
        Me.LCIX2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIX2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIX2.TextVisible = False
        '
        'LCIY2
        '
        Me.LCIY2.Control = Me.Y2
        Me.LCIY2.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY2.Location = New System.Drawing.Point(74, 60)
        Me.LCIY2.Name = "LCIY2"
        Me.LCIY2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 1, 2)
        Me.LCIY2.Size = New System.Drawing.Size(74, 23)
        Me.LCIY2.Text = "X"
        Me.LCIY2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIY2.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIY2.TextVisible = False
        '
        'LCIY3
        '
        Me.LCIY3.Control = Me.Y1
        Me.LCIY3.CustomizationFormText = "LayoutControlItem3"
        Me.LCIY3.Location = New System.Drawing.Point(74, 22)
        Me.LCIY3.Name = "LCIY3"
        Me.LCIY3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 1)
        Me.LCIY3.Size = New System.Drawing.Size(74, 38)
        Me.LCIY3.Text = "Y RANGE"
        Me.LCIY3.TextLocation = DevExpress.Utils.Locations.Right
        Me.LCIY3.TextSize = New System.Drawing.Size(43, 13)
        '
        'LCIChartType1
        '
        Me.LCIChartType1.Control = Me.LabelControl11
        Me.LCIChartType1.CustomizationFormText = "LCIChartType"
        Me.LCIChartType1.Location = New System.Drawing.Point(0, 0)
        Me.LCIChartType1.MaxSize = New System.Drawing.Size(234, 22)
        Me.LCIChartType1.MinSize = New System.Drawing.Size(40, 22)
        Me.LCIChartType1.Name = "LCIChartType1"
        Me.LCIChartType1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCIChartType1.Size = New System.Drawing.Size(212, 22)
        Me.LCIChartType1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIChartType1.Text = "LCIChartType"
        Me.LCIChartType1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIChartType1.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.AutoRangeBtn
        Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(148, 22)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 17, 2)
        Me.LayoutControlItem19.Size = New System.Drawing.Size(64, 61)
        Me.LayoutControlItem19.Text = " "
        Me.LayoutControlItem19.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(799, 448)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(30, 30)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(219, 89)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 537)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(110, 1)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(1064, 13)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 505)
        Me.EmptySpaceItem8.MinSize = New System.Drawing.Size(110, 30)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(180, 32)
        Me.EmptySpaceItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(180, 0)
        Me.EmptySpaceItem10.MaxSize = New System.Drawing.Size(4, 0)
        Me.EmptySpaceItem10.MinSize = New System.Drawing.Size(4, 30)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(4, 537)
        Me.EmptySpaceItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCILabel
        '
        Me.LCILabel.Control = Me.LabelUnderChart
        Me.LCILabel.CustomizationFormText = "LCILabel"
        Me.LCILabel.Location = New System.Drawing.Point(184, 434)
        Me.LCILabel.Name = "LCILabel"
        Me.LCILabel.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LCILabel.Size = New System.Drawing.Size(834, 14)
        Me.LCILabel.TextSize = New System.Drawing.Size(0, 0)
        Me.LCILabel.TextVisible = False
        '
        'LCGResolution
        '
        Me.LCGResolution.AppearanceGroup.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.LCGResolution.AppearanceGroup.Options.UseBorderColor = True
        Me.LCGResolution.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LCIResolution})
        Me.LCGResolution.Location = New System.Drawing.Point(56, 383)
        Me.LCGResolution.Name = "LCGResolution"
        Me.LCGResolution.OptionsItemText.TextToControlDistance = 5
        Me.LCGResolution.Size = New System.Drawing.Size(124, 50)
        Me.LCGResolution.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ResolutionBox
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(118, 24)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCIResolution
        '
        Me.LCIResolution.Control = Me.LabelControl1
        Me.LCIResolution.CustomizationFormText = "LayoutControlItem2"
        Me.LCIResolution.Location = New System.Drawing.Point(0, 0)
        Me.LCIResolution.Name = "LCIResolution"
        Me.LCIResolution.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LCIResolution.Size = New System.Drawing.Size(118, 20)
        Me.LCIResolution.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIResolution.TextVisible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'LinkStatisticsDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 550)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LinkStatisticsDisplay"
        Me.Text = "LinkStatisticsDisplay"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ChooseLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResolutionBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BOXReferenceTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BOXTimeSeriesKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIXls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElevation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICrossAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICrossGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDoppler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIReceivedPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFraction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPFD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISpaceLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGChartType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChartType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBoxReferenceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIHistogram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBoxTimeSeriesKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGPlotRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIChartType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGResolution, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIResolution, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
