<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpectrumDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpectrumDisplay))
        Dim ImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.AutoRangeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SpectrumChart = New DevExpress.XtraCharts.ChartControl()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.UnfilteredSpectrum = New DevExpress.XtraEditors.CheckButton()
        Me.FilterAttenuation = New DevExpress.XtraEditors.CheckButton()
        Me.ChooseInterferer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CentreFrequency = New DevExpress.XtraEditors.TextEdit()
        Me.Bandwidth = New DevExpress.XtraEditors.TextEdit()
        Me.CFraction = New DevExpress.XtraEditors.TextEdit()
        Me.DFraction = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LCStatus = New DevExpress.XtraEditors.LabelControl()
        Me.Image = New DevExpress.XtraEditors.SimpleButton()
        Me.Print = New DevExpress.XtraEditors.SimpleButton()
        Me.Y = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICarrierFraction = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDataFraction = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBW1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISelectnterferer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIUnfiltered = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIButterworth = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.SpectrumChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChooseInterferer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CentreFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bandwidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CFraction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DFraction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICarrierFraction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDataFraction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBW1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISelectnterferer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIUnfiltered, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIButterworth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.AutoRangeBtn)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.SpectrumChart)
        Me.LayoutControl1.Controls.Add(Me.CloseButton)
        Me.LayoutControl1.Controls.Add(Me.UnfilteredSpectrum)
        Me.LayoutControl1.Controls.Add(Me.FilterAttenuation)
        Me.LayoutControl1.Controls.Add(Me.ChooseInterferer)
        Me.LayoutControl1.Controls.Add(Me.CentreFrequency)
        Me.LayoutControl1.Controls.Add(Me.Bandwidth)
        Me.LayoutControl1.Controls.Add(Me.CFraction)
        Me.LayoutControl1.Controls.Add(Me.DFraction)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.LCStatus)
        Me.LayoutControl1.Controls.Add(Me.Image)
        Me.LayoutControl1.Controls.Add(Me.Print)
        Me.LayoutControl1.Controls.Add(Me.Y)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.LabelControl5)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(730, 451)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Location = New System.Drawing.Point(441, 39)
        Me.LabelControl3.MaximumSize = New System.Drawing.Size(50, 12)
        Me.LabelControl3.MinimumSize = New System.Drawing.Size(50, 20)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 20)
        Me.LabelControl3.StyleController = Me.LayoutControl1
        Me.LabelControl3.TabIndex = 55
        Me.LabelControl3.Text = "Y min"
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
        Me.AutoRangeBtn.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.AutoRangeBtn.Location = New System.Drawing.Point(497, 39)
        Me.AutoRangeBtn.MaximumSize = New System.Drawing.Size(50, 44)
        Me.AutoRangeBtn.MinimumSize = New System.Drawing.Size(50, 44)
        Me.AutoRangeBtn.Name = "AutoRangeBtn"
        Me.AutoRangeBtn.Size = New System.Drawing.Size(50, 44)
        Me.AutoRangeBtn.StyleController = Me.LayoutControl1
        Me.AutoRangeBtn.TabIndex = 54
        Me.AutoRangeBtn.Text = "AUTO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RANGE"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(13, 39)
        Me.LabelControl1.MaximumSize = New System.Drawing.Size(75, 0)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(75, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 20)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 20
        Me.LabelControl1.Text = "Carrier Fraction"
        '
        'SpectrumChart
        '
        Me.SpectrumChart.Legend.Name = "Default Legend"
        Me.SpectrumChart.Location = New System.Drawing.Point(2, 119)
        Me.SpectrumChart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.SpectrumChart.Name = "SpectrumChart"
        Me.SpectrumChart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.SpectrumChart.Size = New System.Drawing.Size(726, 304)
        Me.SpectrumChart.TabIndex = 4
        ChartTitle1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ChartTitle1.Text = "Spectrum chart"
        Me.SpectrumChart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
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
        Me.CloseButton.Location = New System.Drawing.Point(2, 427)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(726, 22)
        Me.CloseButton.StyleController = Me.LayoutControl1
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "CLOSE"
        '
        'UnfilteredSpectrum
        '
        Me.UnfilteredSpectrum.AllowFocus = False
        Me.UnfilteredSpectrum.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.UnfilteredSpectrum.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.UnfilteredSpectrum.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.UnfilteredSpectrum.Appearance.ForeColor = System.Drawing.Color.White
        Me.UnfilteredSpectrum.Appearance.Options.UseBackColor = True
        Me.UnfilteredSpectrum.Appearance.Options.UseBorderColor = True
        Me.UnfilteredSpectrum.Appearance.Options.UseFont = True
        Me.UnfilteredSpectrum.Appearance.Options.UseForeColor = True
        Me.UnfilteredSpectrum.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.UnfilteredSpectrum.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.UnfilteredSpectrum.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.UnfilteredSpectrum.AppearanceHovered.Options.UseBackColor = True
        Me.UnfilteredSpectrum.AppearanceHovered.Options.UseBorderColor = True
        Me.UnfilteredSpectrum.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.UnfilteredSpectrum.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.UnfilteredSpectrum.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnfilteredSpectrum.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.UnfilteredSpectrum.AppearancePressed.Options.UseBackColor = True
        Me.UnfilteredSpectrum.AppearancePressed.Options.UseBorderColor = True
        Me.UnfilteredSpectrum.AppearancePressed.Options.UseFont = True
        Me.UnfilteredSpectrum.AppearancePressed.Options.UseForeColor = True
        Me.UnfilteredSpectrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UnfilteredSpectrum.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.UnfilteredSpectrum.Location = New System.Drawing.Point(2, 95)
        Me.UnfilteredSpectrum.MaximumSize = New System.Drawing.Size(361, 0)
        Me.UnfilteredSpectrum.MinimumSize = New System.Drawing.Size(269, 20)
        Me.UnfilteredSpectrum.Name = "UnfilteredSpectrum"
        Me.UnfilteredSpectrum.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.UnfilteredSpectrum.Size = New System.Drawing.Size(361, 20)
        Me.UnfilteredSpectrum.StyleController = Me.LayoutControl1
        Me.UnfilteredSpectrum.TabIndex = 19
        Me.UnfilteredSpectrum.Text = "UNFILTERED SPECTRUM"
        '
        'FilterAttenuation
        '
        Me.FilterAttenuation.AllowFocus = False
        Me.FilterAttenuation.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.FilterAttenuation.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.FilterAttenuation.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FilterAttenuation.Appearance.ForeColor = System.Drawing.Color.White
        Me.FilterAttenuation.Appearance.Options.UseBackColor = True
        Me.FilterAttenuation.Appearance.Options.UseBorderColor = True
        Me.FilterAttenuation.Appearance.Options.UseFont = True
        Me.FilterAttenuation.Appearance.Options.UseForeColor = True
        Me.FilterAttenuation.AppearanceHovered.BackColor = System.Drawing.Color.Maroon
        Me.FilterAttenuation.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.FilterAttenuation.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.FilterAttenuation.AppearanceHovered.Options.UseBackColor = True
        Me.FilterAttenuation.AppearanceHovered.Options.UseBorderColor = True
        Me.FilterAttenuation.AppearancePressed.BackColor = System.Drawing.Color.DarkGreen
        Me.FilterAttenuation.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.FilterAttenuation.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterAttenuation.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.FilterAttenuation.AppearancePressed.Options.UseBackColor = True
        Me.FilterAttenuation.AppearancePressed.Options.UseBorderColor = True
        Me.FilterAttenuation.AppearancePressed.Options.UseFont = True
        Me.FilterAttenuation.AppearancePressed.Options.UseForeColor = True
        Me.FilterAttenuation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FilterAttenuation.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.FilterAttenuation.Location = New System.Drawing.Point(367, 95)
        Me.FilterAttenuation.MaximumSize = New System.Drawing.Size(361, 0)
        Me.FilterAttenuation.MinimumSize = New System.Drawing.Size(269, 20)
        Me.FilterAttenuation.Name = "FilterAttenuation"
        Me.FilterAttenuation.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilterAttenuation.Size = New System.Drawing.Size(361, 20)
        Me.FilterAttenuation.StyleController = Me.LayoutControl1
        Me.FilterAttenuation.TabIndex = 19
        Me.FilterAttenuation.Text = "FILTER ATTENUATION"
        '
        'ChooseInterferer
        '
        Me.ChooseInterferer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChooseInterferer.Location = New System.Drawing.Point(551, 63)
        Me.ChooseInterferer.MaximumSize = New System.Drawing.Size(170, 0)
        Me.ChooseInterferer.MinimumSize = New System.Drawing.Size(174, 0)
        Me.ChooseInterferer.Name = "ChooseInterferer"
        Me.ChooseInterferer.Properties.AllowDropDownWhenReadOnly = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChooseInterferer.Properties.AllowFocused = False
        Me.ChooseInterferer.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.Appearance.Options.UseBorderColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.Appearance.Options.UseTextOptions = True
        Me.ChooseInterferer.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseInterferer.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ChooseInterferer.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.SlateGray
        Me.ChooseInterferer.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ChooseInterferer.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.ChooseInterferer.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.ChooseInterferer.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChooseInterferer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.BorderColor = System.Drawing.Color.White
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.SlateGray
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseBorderColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.ChooseInterferer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, ImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ChooseInterferer.Size = New System.Drawing.Size(174, 20)
        Me.ChooseInterferer.StyleController = Me.LayoutControl1
        Me.ChooseInterferer.TabIndex = 18
        '
        'CentreFrequency
        '
        Me.CentreFrequency.Location = New System.Drawing.Point(235, 63)
        Me.CentreFrequency.MaximumSize = New System.Drawing.Size(120, 20)
        Me.CentreFrequency.MinimumSize = New System.Drawing.Size(100, 20)
        Me.CentreFrequency.Name = "CentreFrequency"
        Me.CentreFrequency.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.CentreFrequency.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.CentreFrequency.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CentreFrequency.Properties.Appearance.Options.UseBorderColor = True
        Me.CentreFrequency.Properties.Appearance.Options.UseFont = True
        Me.CentreFrequency.Properties.Appearance.Options.UseForeColor = True
        Me.CentreFrequency.Properties.Appearance.Options.UseTextOptions = True
        Me.CentreFrequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CentreFrequency.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CentreFrequency.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CentreFrequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CentreFrequency.Size = New System.Drawing.Size(100, 20)
        Me.CentreFrequency.StyleController = Me.LayoutControl1
        Me.CentreFrequency.TabIndex = 16
        '
        'Bandwidth
        '
        Me.Bandwidth.Location = New System.Drawing.Point(339, 63)
        Me.Bandwidth.MaximumSize = New System.Drawing.Size(100, 20)
        Me.Bandwidth.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Bandwidth.Name = "Bandwidth"
        Me.Bandwidth.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Bandwidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Bandwidth.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Bandwidth.Properties.Appearance.Options.UseBorderColor = True
        Me.Bandwidth.Properties.Appearance.Options.UseFont = True
        Me.Bandwidth.Properties.Appearance.Options.UseForeColor = True
        Me.Bandwidth.Properties.Appearance.Options.UseTextOptions = True
        Me.Bandwidth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Bandwidth.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Bandwidth.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Bandwidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Bandwidth.Size = New System.Drawing.Size(100, 20)
        Me.Bandwidth.StyleController = Me.LayoutControl1
        Me.Bandwidth.TabIndex = 16
        '
        'CFraction
        '
        Me.CFraction.Enabled = False
        Me.CFraction.Location = New System.Drawing.Point(95, 39)
        Me.CFraction.MaximumSize = New System.Drawing.Size(70, 20)
        Me.CFraction.MinimumSize = New System.Drawing.Size(70, 20)
        Me.CFraction.Name = "CFraction"
        Me.CFraction.Properties.AllowFocused = False
        Me.CFraction.Properties.Appearance.BorderColor = System.Drawing.Color.Snow
        Me.CFraction.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.CFraction.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.CFraction.Properties.Appearance.Options.UseBorderColor = True
        Me.CFraction.Properties.Appearance.Options.UseFont = True
        Me.CFraction.Properties.Appearance.Options.UseForeColor = True
        Me.CFraction.Properties.Appearance.Options.UseTextOptions = True
        Me.CFraction.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CFraction.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.CFraction.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.SlateGray
        Me.CFraction.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.CFraction.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.CFraction.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CFraction.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CFraction.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CFraction.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.CFraction.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.CFraction.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.CFraction.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CFraction.Properties.ReadOnly = True
        Me.CFraction.Size = New System.Drawing.Size(70, 20)
        Me.CFraction.StyleController = Me.LayoutControl1
        Me.CFraction.TabIndex = 16
        '
        'DFraction
        '
        Me.DFraction.Enabled = False
        Me.DFraction.Location = New System.Drawing.Point(95, 63)
        Me.DFraction.MaximumSize = New System.Drawing.Size(70, 20)
        Me.DFraction.MinimumSize = New System.Drawing.Size(70, 20)
        Me.DFraction.Name = "DFraction"
        Me.DFraction.Properties.AllowFocused = False
        Me.DFraction.Properties.Appearance.BorderColor = System.Drawing.Color.Snow
        Me.DFraction.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.DFraction.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.DFraction.Properties.Appearance.Options.UseBorderColor = True
        Me.DFraction.Properties.Appearance.Options.UseFont = True
        Me.DFraction.Properties.Appearance.Options.UseForeColor = True
        Me.DFraction.Properties.Appearance.Options.UseTextOptions = True
        Me.DFraction.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DFraction.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.DFraction.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.SlateGray
        Me.DFraction.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.DFraction.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.DFraction.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DFraction.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DFraction.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DFraction.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.DFraction.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.DFraction.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.DFraction.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DFraction.Properties.ReadOnly = True
        Me.DFraction.Size = New System.Drawing.Size(70, 20)
        Me.DFraction.StyleController = Me.LayoutControl1
        Me.DFraction.TabIndex = 16
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(13, 63)
        Me.LabelControl2.MaximumSize = New System.Drawing.Size(75, 0)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(75, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(75, 20)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "Data  Fraction"
        '
        'LCStatus
        '
        Me.LCStatus.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LCStatus.Appearance.ForeColor = System.Drawing.Color.White
        Me.LCStatus.Appearance.Options.UseFont = True
        Me.LCStatus.Appearance.Options.UseForeColor = True
        Me.LCStatus.Appearance.Options.UseTextOptions = True
        Me.LCStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCStatus.Location = New System.Drawing.Point(2, 2)
        Me.LCStatus.MaximumSize = New System.Drawing.Size(400, 25)
        Me.LCStatus.MinimumSize = New System.Drawing.Size(726, 25)
        Me.LCStatus.Name = "LCStatus"
        Me.LCStatus.Size = New System.Drawing.Size(726, 25)
        Me.LCStatus.StyleController = Me.LayoutControl1
        Me.LCStatus.TabIndex = 4
        Me.LCStatus.Text = "LabelControl1"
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
        Me.Image.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.Image.Location = New System.Drawing.Point(169, 39)
        Me.Image.MaximumSize = New System.Drawing.Size(30, 26)
        Me.Image.MinimumSize = New System.Drawing.Size(30, 44)
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(30, 44)
        Me.Image.StyleController = Me.LayoutControl1
        Me.Image.TabIndex = 12
        Me.Image.ToolTip = "Click it to export the chart in a .png file"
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
        Me.Print.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.Print.Location = New System.Drawing.Point(201, 39)
        Me.Print.MaximumSize = New System.Drawing.Size(30, 26)
        Me.Print.MinimumSize = New System.Drawing.Size(30, 44)
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(30, 44)
        Me.Print.StyleController = Me.LayoutControl1
        Me.Print.TabIndex = 12
        Me.Print.ToolTip = "Click it to print the chart"
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(443, 63)
        Me.Y.MaximumSize = New System.Drawing.Size(50, 20)
        Me.Y.MinimumSize = New System.Drawing.Size(50, 20)
        Me.Y.Name = "Y"
        Me.Y.Properties.Appearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Y.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.25!)
        Me.Y.Properties.Appearance.ForeColor = System.Drawing.Color.SlateGray
        Me.Y.Properties.Appearance.Options.UseBorderColor = True
        Me.Y.Properties.Appearance.Options.UseFont = True
        Me.Y.Properties.Appearance.Options.UseForeColor = True
        Me.Y.Properties.Appearance.Options.UseTextOptions = True
        Me.Y.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Y.Properties.AppearanceFocused.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Y.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Y.Size = New System.Drawing.Size(50, 20)
        Me.Y.StyleController = Me.LayoutControl1
        Me.Y.TabIndex = 16
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.Location = New System.Drawing.Point(337, 39)
        Me.LabelControl4.MaximumSize = New System.Drawing.Size(50, 12)
        Me.LabelControl4.MinimumSize = New System.Drawing.Size(104, 20)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(104, 20)
        Me.LabelControl4.StyleController = Me.LayoutControl1
        Me.LabelControl4.TabIndex = 55
        Me.LabelControl4.Text = "Display BW [kHz]"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.Location = New System.Drawing.Point(233, 39)
        Me.LabelControl5.MaximumSize = New System.Drawing.Size(50, 12)
        Me.LabelControl5.MinimumSize = New System.Drawing.Size(104, 20)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(104, 20)
        Me.LabelControl5.StyleController = Me.LayoutControl1
        Me.LabelControl5.TabIndex = 55
        Me.LabelControl5.Text = "Central Freq. [GHz]"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.White
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LCIStatus, Me.EmptySpaceItem4, Me.LayoutControlGroup2, Me.EmptySpaceItem5, Me.LCIUnfiltered, Me.LCIButterworth})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(730, 451)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.SpectrumChart
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 117)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(730, 308)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CloseButton
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 425)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(730, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCIStatus
        '
        Me.LCIStatus.Control = Me.LCStatus
        Me.LCIStatus.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCIStatus.CustomizationFormText = "Simulation Step:"
        Me.LCIStatus.Location = New System.Drawing.Point(0, 0)
        Me.LCIStatus.MaxSize = New System.Drawing.Size(730, 29)
        Me.LCIStatus.MinSize = New System.Drawing.Size(730, 29)
        Me.LCIStatus.Name = "LCIStatus"
        Me.LCIStatus.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIStatus.Size = New System.Drawing.Size(730, 29)
        Me.LCIStatus.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIStatus.Text = "Current Status:"
        Me.LCIStatus.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIStatus.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 29)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(730, 5)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(730, 5)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(730, 5)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.BorderColor = System.Drawing.Color.SlateGray
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem3, Me.LCICarrierFraction, Me.LCIDataFraction, Me.LCIImage, Me.LCIPrint, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem5, Me.EmptySpaceItem6, Me.LCIFrequency, Me.LCIBW, Me.LCIBW1, Me.LCISelectnterferer})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(730, 54)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl2
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 5, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem4.Text = "LayoutControlItem3"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LabelControl1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 5, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(90, 24)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCICarrierFraction
        '
        Me.LCICarrierFraction.Control = Me.CFraction
        Me.LCICarrierFraction.CustomizationFormText = "LayoutControlItem14"
        Me.LCICarrierFraction.Location = New System.Drawing.Point(90, 0)
        Me.LCICarrierFraction.MinSize = New System.Drawing.Size(74, 24)
        Me.LCICarrierFraction.Name = "LCICarrierFraction"
        Me.LCICarrierFraction.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCICarrierFraction.Size = New System.Drawing.Size(74, 24)
        Me.LCICarrierFraction.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICarrierFraction.Text = "Carrier Fraction"
        Me.LCICarrierFraction.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCICarrierFraction.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICarrierFraction.TextVisible = False
        '
        'LCIDataFraction
        '
        Me.LCIDataFraction.Control = Me.DFraction
        Me.LCIDataFraction.CustomizationFormText = "LayoutControlItem14"
        Me.LCIDataFraction.Location = New System.Drawing.Point(90, 24)
        Me.LCIDataFraction.MaxSize = New System.Drawing.Size(74, 0)
        Me.LCIDataFraction.MinSize = New System.Drawing.Size(74, 24)
        Me.LCIDataFraction.Name = "LCIDataFraction"
        Me.LCIDataFraction.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIDataFraction.Size = New System.Drawing.Size(74, 24)
        Me.LCIDataFraction.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDataFraction.Text = "Carrier Fraction"
        Me.LCIDataFraction.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIDataFraction.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDataFraction.TextVisible = False
        '
        'LCIImage
        '
        Me.LCIImage.Control = Me.Image
        Me.LCIImage.CustomizationFormText = "LCISingleStep"
        Me.LCIImage.Location = New System.Drawing.Point(164, 0)
        Me.LCIImage.MaxSize = New System.Drawing.Size(33, 30)
        Me.LCIImage.MinSize = New System.Drawing.Size(33, 30)
        Me.LCIImage.Name = "LCIImage"
        Me.LCIImage.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 2)
        Me.LCIImage.Size = New System.Drawing.Size(33, 48)
        Me.LCIImage.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIImage.Text = "LCISingleStep"
        Me.LCIImage.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIImage.TextVisible = False
        '
        'LCIPrint
        '
        Me.LCIPrint.Control = Me.Print
        Me.LCIPrint.CustomizationFormText = "LCISingleStep"
        Me.LCIPrint.Location = New System.Drawing.Point(197, 0)
        Me.LCIPrint.MaxSize = New System.Drawing.Size(33, 30)
        Me.LCIPrint.MinSize = New System.Drawing.Size(33, 30)
        Me.LCIPrint.Name = "LCIPrint"
        Me.LCIPrint.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 2, 2, 2)
        Me.LCIPrint.Size = New System.Drawing.Size(33, 48)
        Me.LCIPrint.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIPrint.Text = "LCISingleStep"
        Me.LCIPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIPrint.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.LabelControl3
        Me.LayoutControlItem6.Location = New System.Drawing.Point(438, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.LabelControl4
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(334, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem7.Text = "LayoutControlItem6"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.LabelControl5
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(230, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem8.Text = "LayoutControlItem6"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.AutoRangeBtn
        Me.LayoutControlItem5.Location = New System.Drawing.Point(492, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(54, 48)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(546, 0)
        Me.EmptySpaceItem6.MaxSize = New System.Drawing.Size(7, 0)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(6, 10)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(178, 24)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIFrequency
        '
        Me.LCIFrequency.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCIFrequency.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LCIFrequency.Control = Me.CentreFrequency
        Me.LCIFrequency.CustomizationFormText = "LayoutControlItem14"
        Me.LCIFrequency.Location = New System.Drawing.Point(230, 24)
        Me.LCIFrequency.Name = "LCIFrequency"
        Me.LCIFrequency.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIFrequency.Size = New System.Drawing.Size(104, 24)
        Me.LCIFrequency.Text = "Central Freq. [GHz]"
        Me.LCIFrequency.TextLocation = DevExpress.Utils.Locations.Right
        Me.LCIFrequency.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIFrequency.TextVisible = False
        '
        'LCIBW
        '
        Me.LCIBW.Control = Me.Bandwidth
        Me.LCIBW.CustomizationFormText = "LayoutControlItem14"
        Me.LCIBW.Location = New System.Drawing.Point(334, 24)
        Me.LCIBW.Name = "LCIBW"
        Me.LCIBW.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIBW.Size = New System.Drawing.Size(104, 24)
        Me.LCIBW.Text = "Display BW [kHz]"
        Me.LCIBW.TextLocation = DevExpress.Utils.Locations.Right
        Me.LCIBW.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBW.TextVisible = False
        '
        'LCIBW1
        '
        Me.LCIBW1.Control = Me.Y
        Me.LCIBW1.CustomizationFormText = "LayoutControlItem14"
        Me.LCIBW1.Location = New System.Drawing.Point(438, 24)
        Me.LCIBW1.Name = "LCIBW1"
        Me.LCIBW1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIBW1.Size = New System.Drawing.Size(54, 24)
        Me.LCIBW1.Text = "Y min"
        Me.LCIBW1.TextLocation = DevExpress.Utils.Locations.Right
        Me.LCIBW1.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIBW1.TextVisible = False
        '
        'LCISelectnterferer
        '
        Me.LCISelectnterferer.Control = Me.ChooseInterferer
        Me.LCISelectnterferer.CustomizationFormText = "LayoutControlItem3"
        Me.LCISelectnterferer.Location = New System.Drawing.Point(546, 24)
        Me.LCISelectnterferer.Name = "LCISelectnterferer"
        Me.LCISelectnterferer.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCISelectnterferer.Size = New System.Drawing.Size(178, 24)
        Me.LCISelectnterferer.Text = "LayoutControlItem3"
        Me.LCISelectnterferer.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISelectnterferer.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 88)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(0, 5)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(110, 5)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(730, 5)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIUnfiltered
        '
        Me.LCIUnfiltered.Control = Me.UnfilteredSpectrum
        Me.LCIUnfiltered.CustomizationFormText = "LCINoFiltering"
        Me.LCIUnfiltered.Location = New System.Drawing.Point(0, 93)
        Me.LCIUnfiltered.MaxSize = New System.Drawing.Size(365, 0)
        Me.LCIUnfiltered.MinSize = New System.Drawing.Size(273, 24)
        Me.LCIUnfiltered.Name = "LCIUnfiltered"
        Me.LCIUnfiltered.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIUnfiltered.Size = New System.Drawing.Size(365, 24)
        Me.LCIUnfiltered.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIUnfiltered.Text = "LCINoFiltering"
        Me.LCIUnfiltered.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIUnfiltered.TextVisible = False
        '
        'LCIButterworth
        '
        Me.LCIButterworth.Control = Me.FilterAttenuation
        Me.LCIButterworth.CustomizationFormText = "LCINoFiltering"
        Me.LCIButterworth.Location = New System.Drawing.Point(365, 93)
        Me.LCIButterworth.MaxSize = New System.Drawing.Size(365, 24)
        Me.LCIButterworth.MinSize = New System.Drawing.Size(273, 24)
        Me.LCIButterworth.Name = "LCIButterworth"
        Me.LCIButterworth.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LCIButterworth.Size = New System.Drawing.Size(365, 24)
        Me.LCIButterworth.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIButterworth.Text = "LCINoFiltering"
        Me.LCIButterworth.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIButterworth.TextVisible = False
        '
        'SpectrumDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 451)
        Me.ControlBox = False
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "SpectrumDisplay"
        Me.Text = "Spectrum Display"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.SpectrumChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChooseInterferer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CentreFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bandwidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CFraction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DFraction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICarrierFraction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDataFraction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBW1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISelectnterferer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIUnfiltered, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIButterworth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SpectrumChart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents UnfilteredSpectrum As DevExpress.XtraEditors.CheckButton
    Friend WithEvents FilterAttenuation As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIUnfiltered As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIButterworth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ChooseInterferer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCISelectnterferer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CentreFrequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Bandwidth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CFraction As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCICarrierFraction As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DFraction As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIDataFraction As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AutoRangeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents Image As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Print As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIImage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Y As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIBW1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
End Class
